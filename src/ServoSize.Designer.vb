<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ServoSize
    Inherits System.Windows.Forms.Form

    Public FrictionButton As StructuresModule.FrictionButtonStruct
    Private LabelledSeriesName As String
    Private _Listener As System.Net.Sockets.TcpListener
    Private _ConnectionMonitor As Task
    Private RegenText As String
    Private FlipAxis As Boolean
    Private TemperatureControl As LinearTempUserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series6 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series7 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series8 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series9 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series10 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series11 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series12 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend3 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series13 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series14 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim ChartArea5 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend4 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series15 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series16 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series17 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series18 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series19 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RecentFilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportCSVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnitsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportProfileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShownCriteriaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MotorPowerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RatedTorqueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PeakTorqueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RatedSpeedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PeakSpeedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InertiaRatioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GettingStartedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpFilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripNew = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripOpen = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSave = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripPDF = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripHelp = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ConnectionCountLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TabControlMain = New System.Windows.Forms.TabControl()
        Me.tpIntro = New System.Windows.Forms.TabPage()
        Me.tlpInfoPage = New System.Windows.Forms.TableLayoutPanel()
        Me.lblUser = New System.Windows.Forms.Label()
        Me.lblCustomer = New System.Windows.Forms.Label()
        Me.lblCompany = New System.Windows.Forms.Label()
        Me.tbCompany = New System.Windows.Forms.TextBox()
        Me.lblCCompany = New System.Windows.Forms.Label()
        Me.tbCCompany = New System.Windows.Forms.TextBox()
        Me.lblName = New System.Windows.Forms.Label()
        Me.tbName = New System.Windows.Forms.TextBox()
        Me.lblCName = New System.Windows.Forms.Label()
        Me.tbCustomer = New System.Windows.Forms.TextBox()
        Me.lblAddress = New System.Windows.Forms.Label()
        Me.tbAddress = New System.Windows.Forms.TextBox()
        Me.lblCAddress = New System.Windows.Forms.Label()
        Me.tbCAddress = New System.Windows.Forms.TextBox()
        Me.lblTelephone = New System.Windows.Forms.Label()
        Me.tbTelephone = New System.Windows.Forms.TextBox()
        Me.lblCTelephone = New System.Windows.Forms.Label()
        Me.tbCTelephone = New System.Windows.Forms.TextBox()
        Me.lblEmail = New System.Windows.Forms.Label()
        Me.tbEmail = New System.Windows.Forms.TextBox()
        Me.lblCEmail = New System.Windows.Forms.Label()
        Me.tbCEmail = New System.Windows.Forms.TextBox()
        Me.lblProject = New System.Windows.Forms.Label()
        Me.tbProject = New System.Windows.Forms.TextBox()
        Me.lblNotes = New System.Windows.Forms.Label()
        Me.tbNotes = New System.Windows.Forms.TextBox()
        Me.tpLoad = New System.Windows.Forms.TabPage()
        Me.LoadPanel = New System.Windows.Forms.Panel()
        Me.SplitContainerLoadMain = New System.Windows.Forms.SplitContainer()
        Me.pbMechanism = New System.Windows.Forms.PictureBox()
        Me.tlpMechButtons = New System.Windows.Forms.TableLayoutPanel()
        Me.lblLoadMech = New System.Windows.Forms.Label()
        Me.cbMechanism = New System.Windows.Forms.ComboBox()
        Me.btnMech0 = New System.Windows.Forms.Button()
        Me.btnMech1 = New System.Windows.Forms.Button()
        Me.btnMech2 = New System.Windows.Forms.Button()
        Me.btnMech3 = New System.Windows.Forms.Button()
        Me.btnMech4 = New System.Windows.Forms.Button()
        Me.btnMech5 = New System.Windows.Forms.Button()
        Me.btnMech6 = New System.Windows.Forms.Button()
        Me.btnMech7 = New System.Windows.Forms.Button()
        Me.SplitContainerLoadBottom = New System.Windows.Forms.SplitContainer()
        Me.SplitContainerLoadCounter = New System.Windows.Forms.SplitContainer()
        Me.tlpLoad = New System.Windows.Forms.TableLayoutPanel()
        Me.lblLoadProp = New System.Windows.Forms.Label()
        Me.lblLoad1 = New System.Windows.Forms.Label()
        Me.tbLoad1 = New FensaTra.CustomTextBox()
        Me.cbLoad1 = New System.Windows.Forms.ComboBox()
        Me.btnInertia1 = New System.Windows.Forms.Button()
        Me.lblLoad2 = New System.Windows.Forms.Label()
        Me.tbLoad2 = New FensaTra.CustomTextBox()
        Me.cbLoad2 = New System.Windows.Forms.ComboBox()
        Me.lblLoad3a = New System.Windows.Forms.Label()
        Me.tbLoad3a = New FensaTra.CustomTextBox()
        Me.btnFriction = New System.Windows.Forms.Button()
        Me.lblLoad3b = New System.Windows.Forms.Label()
        Me.tbLoad3b = New FensaTra.CustomTextBox()
        Me.cbLoad3 = New System.Windows.Forms.ComboBox()
        Me.lblLoad4 = New System.Windows.Forms.Label()
        Me.tbLoad4 = New FensaTra.CustomTextBox()
        Me.cbLoad4 = New System.Windows.Forms.ComboBox()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblCounterProp = New System.Windows.Forms.Label()
        Me.lblCounter1 = New System.Windows.Forms.Label()
        Me.tbCounter1 = New FensaTra.CustomTextBox()
        Me.cbCounter1 = New System.Windows.Forms.ComboBox()
        Me.lblCounter2 = New System.Windows.Forms.Label()
        Me.tbCounter2 = New FensaTra.CustomTextBox()
        Me.cbCounter2 = New System.Windows.Forms.ComboBox()
        Me.lblCounter3 = New System.Windows.Forms.Label()
        Me.tbCounter3 = New FensaTra.CustomTextBox()
        Me.cbCounter3 = New System.Windows.Forms.ComboBox()
        Me.SplitContainerMechTran = New System.Windows.Forms.SplitContainer()
        Me.tlpMechanism = New System.Windows.Forms.TableLayoutPanel()
        Me.lblMechProp = New System.Windows.Forms.Label()
        Me.btnEffInfo = New System.Windows.Forms.Button()
        Me.lblLoad5 = New System.Windows.Forms.Label()
        Me.tbLoad5 = New FensaTra.CustomTextBox()
        Me.cbLoad5 = New System.Windows.Forms.ComboBox()
        Me.btnForceMarginInfo = New System.Windows.Forms.Button()
        Me.lblLoad6 = New System.Windows.Forms.Label()
        Me.tbLoad6 = New FensaTra.CustomTextBox()
        Me.cbLoad6 = New System.Windows.Forms.ComboBox()
        Me.btnInertia4 = New System.Windows.Forms.Button()
        Me.lblLoad7 = New System.Windows.Forms.Label()
        Me.tbLoad7 = New FensaTra.CustomTextBox()
        Me.cbLoad7 = New System.Windows.Forms.ComboBox()
        Me.btnInertia2 = New System.Windows.Forms.Button()
        Me.lblLoad8 = New System.Windows.Forms.Label()
        Me.tbLoad8 = New FensaTra.CustomTextBox()
        Me.tlpTransmission = New System.Windows.Forms.TableLayoutPanel()
        Me.lblTranProp = New System.Windows.Forms.Label()
        Me.btnTranCalc = New System.Windows.Forms.Button()
        Me.lblLoad9 = New System.Windows.Forms.Label()
        Me.tbLoad9 = New FensaTra.CustomTextBox()
        Me.lblLoad10 = New System.Windows.Forms.Label()
        Me.tbLoad10 = New FensaTra.CustomTextBox()
        Me.cbLoad10 = New System.Windows.Forms.ComboBox()
        Me.btnInertia3 = New System.Windows.Forms.Button()
        Me.lblLoad11 = New System.Windows.Forms.Label()
        Me.tbLoad11 = New FensaTra.CustomTextBox()
        Me.cbLoad11 = New System.Windows.Forms.ComboBox()
        Me.lblLoad12 = New System.Windows.Forms.Label()
        Me.tbLoad12 = New FensaTra.CustomTextBox()
        Me.tpProfile = New System.Windows.Forms.TabPage()
        Me.ProfileSplitContainer = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer()
        Me.ProfileTable = New FensaTra.ProfileTable()
        Me.GraphGroupBox = New System.Windows.Forms.GroupBox()
        Me.ProfileChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.GraphButtonPos = New System.Windows.Forms.Button()
        Me.GraphButtonVel = New System.Windows.Forms.Button()
        Me.GraphButtonAcc = New System.Windows.Forms.Button()
        Me.GraphButtonJerk = New System.Windows.Forms.Button()
        Me.GraphButtonTor = New System.Windows.Forms.Button()
        Me.GraphButtonMSpeed = New System.Windows.Forms.Button()
        Me.gbProfileUnits = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.cbProfileLength = New System.Windows.Forms.ComboBox()
        Me.cbProfileTorque = New System.Windows.Forms.ComboBox()
        Me.cbProfileTime = New System.Windows.Forms.ComboBox()
        Me.TabControl3 = New System.Windows.Forms.TabControl()
        Me.tpCSV = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel16 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblCSVFile = New System.Windows.Forms.Label()
        Me.tbCSVFile = New System.Windows.Forms.TextBox()
        Me.btnFindCSV = New System.Windows.Forms.Button()
        Me.btnUseCSV = New System.Windows.Forms.Button()
        Me.btnRemoveCSV = New System.Windows.Forms.Button()
        Me.tpResult = New System.Windows.Forms.TabPage()
        Me.MotorResultDataTable = New System.Windows.Forms.DataGridView()
        Me.noMotorLabel = New System.Windows.Forms.Label()
        Me.tlpResultsFilters = New System.Windows.Forms.TableLayoutPanel()
        Me.gbSeries = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.ckS7 = New System.Windows.Forms.CheckBox()
        Me.ckS7GB = New System.Windows.Forms.CheckBox()
        Me.ckSV = New System.Windows.Forms.CheckBox()
        Me.ckSIII = New System.Windows.Forms.CheckBox()
        Me.ckSII = New System.Windows.Forms.CheckBox()
        Me.ckSI = New System.Windows.Forms.CheckBox()
        Me.ckSJ = New System.Windows.Forms.CheckBox()
        Me.ckDD = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cbNameFilter = New System.Windows.Forms.ComboBox()
        Me.ckVoltage = New System.Windows.Forms.CheckBox()
        Me.cbVolFilter = New System.Windows.Forms.ComboBox()
        Me.btnShowAllMotors = New System.Windows.Forms.Button()
        Me.ckFOSFilter = New System.Windows.Forms.CheckBox()
        Me.tbRTFilterMin = New System.Windows.Forms.TextBox()
        Me.tbRTFilterMax = New System.Windows.Forms.TextBox()
        Me.ckBrake = New System.Windows.Forms.CheckBox()
        Me.ResultsRefreshButton = New System.Windows.Forms.Button()
        Me.ckIRatioFilter = New System.Windows.Forms.CheckBox()
        Me.tbIRatioFilter = New System.Windows.Forms.TextBox()
        Me.ckSpeedFilter = New System.Windows.Forms.CheckBox()
        Me.ckSeal = New System.Windows.Forms.CheckBox()
        Me.ckFOS = New System.Windows.Forms.CheckBox()
        Me.ckAppData = New System.Windows.Forms.CheckBox()
        Me.lblGearMotorDisclaimer = New System.Windows.Forms.Label()
        Me.tpDetail = New System.Windows.Forms.TabPage()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DetailsMotorComboBox = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DetailsDriveComboBox = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.DetailsOption4ComboBox = New System.Windows.Forms.ComboBox()
        Me.gbSelectedMotor = New System.Windows.Forms.GroupBox()
        Me.tlpDetails = New System.Windows.Forms.TableLayoutPanel()
        Me.lblMotorTitle = New System.Windows.Forms.Label()
        Me.lblApplicationTitle = New System.Windows.Forms.Label()
        Me.lblMotorTitlePartNo = New System.Windows.Forms.Label()
        Me.lblMotorVal1 = New System.Windows.Forms.Label()
        Me.lblMotorTitleVoltage = New System.Windows.Forms.Label()
        Me.lblMotorVal3 = New System.Windows.Forms.Label()
        Me.lblMotorTitleIP = New System.Windows.Forms.Label()
        Me.lblMotorVal4 = New System.Windows.Forms.Label()
        Me.lblMotorTitlePower = New System.Windows.Forms.Label()
        Me.lblMotorVal5 = New System.Windows.Forms.Label()
        Me.lblMotorTitleRatT = New System.Windows.Forms.Label()
        Me.lblMotorVal6 = New System.Windows.Forms.Label()
        Me.lblAppVal6 = New System.Windows.Forms.Label()
        Me.lblMotorTitleMaxT = New System.Windows.Forms.Label()
        Me.lblMotorVal7 = New System.Windows.Forms.Label()
        Me.lblAppVal7 = New System.Windows.Forms.Label()
        Me.lblMotorTitleRatI = New System.Windows.Forms.Label()
        Me.lblMotorVal8 = New System.Windows.Forms.Label()
        Me.lblMotorTitleMaxI = New System.Windows.Forms.Label()
        Me.lblMotorVal9 = New System.Windows.Forms.Label()
        Me.lblMotorTitleRatV = New System.Windows.Forms.Label()
        Me.lblMotorVal10 = New System.Windows.Forms.Label()
        Me.lblAppVal10 = New System.Windows.Forms.Label()
        Me.lblMotorTitleMaxV = New System.Windows.Forms.Label()
        Me.lblMotorVal11 = New System.Windows.Forms.Label()
        Me.lblAppVal11 = New System.Windows.Forms.Label()
        Me.lblMotorTitleTorC = New System.Windows.Forms.Label()
        Me.lblMotorVal12 = New System.Windows.Forms.Label()
        Me.lblMotorTitleJRot = New System.Windows.Forms.Label()
        Me.lblMotorVal13 = New System.Windows.Forms.Label()
        Me.lblMotorTitlePRate = New System.Windows.Forms.Label()
        Me.lblMotorVal14 = New System.Windows.Forms.Label()
        Me.lblMotorTitleAccel = New System.Windows.Forms.Label()
        Me.lblMotorVal15 = New System.Windows.Forms.Label()
        Me.lblMotorTitleRatJRot = New System.Windows.Forms.Label()
        Me.lblMotorVal16 = New System.Windows.Forms.Label()
        Me.lblAppVal16 = New System.Windows.Forms.Label()
        Me.lblMotorTitleInertia = New System.Windows.Forms.Label()
        Me.lblAppVal17 = New System.Windows.Forms.Label()
        Me.SplitContainer12 = New System.Windows.Forms.SplitContainer()
        Me.TorqueSpeedChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.lblNoTData = New System.Windows.Forms.Label()
        Me.btnAxisSwap = New System.Windows.Forms.Button()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.TorqueProfileChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.tbTBreakdown = New System.Windows.Forms.RichTextBox()
        Me.tpReg = New System.Windows.Forms.TabPage()
        Me.SplitContainerRegen = New System.Windows.Forms.SplitContainer()
        Me.tlpRegen = New System.Windows.Forms.TableLayoutPanel()
        Me.lblRegenDrive = New System.Windows.Forms.Label()
        Me.lblInputVoltage = New System.Windows.Forms.Label()
        Me.tbInputVoltage = New FensaTra.CustomTextBox()
        Me.rbRegNC = New System.Windows.Forms.RadioButton()
        Me.rbRegFC = New System.Windows.Forms.RadioButton()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.lblRegenAllow = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.lblRegenReq = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.lblRegenResReq = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.lblRegenCapReq = New System.Windows.Forms.Label()
        Me.lblRequired = New System.Windows.Forms.Label()
        Me.lblWarning = New System.Windows.Forms.Label()
        Me.ckResistor = New System.Windows.Forms.CheckBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.lblResPartNo = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.lblResRes = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.lblResCap = New System.Windows.Forms.Label()
        Me.btnRegenHelp = New System.Windows.Forms.Button()
        Me.TabControl4 = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.RegenChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.tbRegenEQ = New System.Windows.Forms.RichTextBox()
        Me.tpCam = New System.Windows.Forms.TabPage()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.TableLayoutPanel15 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnCamtoolConnect = New System.Windows.Forms.Button()
        Me.btnCamtoolDisconnect = New System.Windows.Forms.Button()
        Me.PartnoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PowerColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TrmsratColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TrmsreqColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TrmsfosColumn = New FensaTra.DataGridViewRedGreenColumn()
        Me.TmaxratColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TmaxreqColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TmaxfosColumn = New FensaTra.DataGridViewRedGreenColumn()
        Me.VrmsratColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VrmsreqColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VrmsfosColumn = New FensaTra.DataGridViewYellowGreenColumn()
        Me.VmaxratColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VmaxreqColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VmaxfosColumn = New FensaTra.DataGridViewYellowGreenColumn()
        Me.IratioratColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IratioreqColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IratiofosColumn = New FensaTra.DataGridViewYellowGreenColumn()
        Me.costfactorColumn = New FensaTra.DataGridViewCostColumn()
        Me.motorcostColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mincostColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MotorspidColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.motorid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingUnitLoad1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingUnitLoad2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingUnitLoad3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingUnitLoad4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingUnitCounter1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingUnitCounter2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingUnitCounter3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingUnitLoad5 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingUnitLoad6 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingUnitLoad7 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingUnitLoad10 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingUnitLoad11 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingUnitProfile2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingUnitProfile1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingUnitProfile3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DisplayTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceVoltageFilter = New System.Windows.Forms.BindingSource(Me.components)
        Me.SelectedMotorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DriveBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DriveBindingSourceVoltage = New System.Windows.Forms.BindingSource(Me.components)
        Me.DriveBindingSourceControl = New System.Windows.Forms.BindingSource(Me.components)
        Me.MotorBindingSourceOption = New System.Windows.Forms.BindingSource(Me.components)
        Me.MotorBindingSourceShaft = New System.Windows.Forms.BindingSource(Me.components)
        Me.MotorBindingSourceEncoder = New System.Windows.Forms.BindingSource(Me.components)
        Me.ServoSizeDBDataSet = New FensaTra.ServoSizeDBDataSet()
        Me.UnitTableAdapter = New FensaTra.ServoSizeDBDataSetTableAdapters.unitTableAdapter()
        Me.Torque_dataTableAdapter = New FensaTra.ServoSizeDBDataSetTableAdapters.torque_dataTableAdapter()
        Me.Resistor_stockTableAdapter = New FensaTra.ServoSizeDBDataSetTableAdapters.resistor_stockTableAdapter()
        Me.PowerTableAdapter = New FensaTra.ServoSizeDBDataSetTableAdapters.powerTableAdapter()
        Me.MotorspecTableAdapter = New FensaTra.ServoSizeDBDataSetTableAdapters.motorspecTableAdapter()
        Me.Motor_voltageTableAdapter = New FensaTra.ServoSizeDBDataSetTableAdapters.motor_voltageTableAdapter()
        Me.Motor_stockTableAdapter = New FensaTra.ServoSizeDBDataSetTableAdapters.motor_stockTableAdapter()
        Me.Motor_shaftinfoTableAdapter = New FensaTra.ServoSizeDBDataSetTableAdapters.motor_shaftinfoTableAdapter()
        Me.Motor_shaftTableAdapter = New FensaTra.ServoSizeDBDataSetTableAdapters.motor_shaftTableAdapter()
        Me.Motor_optioninfoTableAdapter = New FensaTra.ServoSizeDBDataSetTableAdapters.motor_optioninfoTableAdapter()
        Me.Motor_optionTableAdapter = New FensaTra.ServoSizeDBDataSetTableAdapters.motor_optionTableAdapter()
        Me.Motor_linearTableAdapter = New FensaTra.ServoSizeDBDataSetTableAdapters.motor_linearTableAdapter()
        Me.Motor_irr_optionsTableAdapter = New FensaTra.ServoSizeDBDataSetTableAdapters.motor_irr_optionsTableAdapter()
        Me.Motor_encoderinfoTableAdapter = New FensaTra.ServoSizeDBDataSetTableAdapters.motor_encoderinfoTableAdapter()
        Me.Motor_encoderTableAdapter = New FensaTra.ServoSizeDBDataSetTableAdapters.motor_encoderTableAdapter()
        Me.MotorTableAdapter = New FensaTra.ServoSizeDBDataSetTableAdapters.motorTableAdapter()
        Me.ModelspecTableAdapter = New FensaTra.ServoSizeDBDataSetTableAdapters.modelspecTableAdapter()
        Me.ModelMotorTableAdapter = New FensaTra.ServoSizeDBDataSetTableAdapters.ModelMotorTableAdapter()
        Me.Model_voltageTableAdapter = New FensaTra.ServoSizeDBDataSetTableAdapters.model_voltageTableAdapter()
        Me.Model_resistorTableAdapter = New FensaTra.ServoSizeDBDataSetTableAdapters.model_resistorTableAdapter()
        Me.Model_optioninfoTableAdapter = New FensaTra.ServoSizeDBDataSetTableAdapters.model_optioninfoTableAdapter()
        Me.Model_optionTableAdapter = New FensaTra.ServoSizeDBDataSetTableAdapters.model_optionTableAdapter()
        Me.Model_ifinfoTableAdapter = New FensaTra.ServoSizeDBDataSetTableAdapters.model_ifinfoTableAdapter()
        Me.Model_ifTableAdapter = New FensaTra.ServoSizeDBDataSetTableAdapters.model_ifTableAdapter()
        Me.ModelTableAdapter = New FensaTra.ServoSizeDBDataSetTableAdapters.modelTableAdapter()
        Me.MaterialTableAdapter = New FensaTra.ServoSizeDBDataSetTableAdapters.materialTableAdapter()
        Me.IpcodeTableAdapter = New FensaTra.ServoSizeDBDataSetTableAdapters.ipcodeTableAdapter()
        Me.Friction_valuesTableAdapter = New FensaTra.ServoSizeDBDataSetTableAdapters.friction_valuesTableAdapter()
        Me.Friction_materialsTableAdapter = New FensaTra.ServoSizeDBDataSetTableAdapters.friction_materialsTableAdapter()
        Me.ThermalFunctionTableAdapter = New FensaTra.ServoSizeDBDataSetTableAdapters.ThermalFunctionTableAdapter()
        Me.CurrentFunctionTableAdapter = New FensaTra.ServoSizeDBDataSetTableAdapters.CurrentFunctionTableAdapter()
        Me.WindingRiseTableAdapter = New FensaTra.ServoSizeDBDataSetTableAdapters.WindingRiseTableAdapter()
        Me.Model_busTableAdapter = New FensaTra.ServoSizeDBDataSetTableAdapters.model_busTableAdapter()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.TabControlMain.SuspendLayout()
        Me.tpIntro.SuspendLayout()
        Me.tlpInfoPage.SuspendLayout()
        Me.tpLoad.SuspendLayout()
        Me.LoadPanel.SuspendLayout()
        CType(Me.SplitContainerLoadMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerLoadMain.Panel1.SuspendLayout()
        Me.SplitContainerLoadMain.Panel2.SuspendLayout()
        Me.SplitContainerLoadMain.SuspendLayout()
        CType(Me.pbMechanism, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tlpMechButtons.SuspendLayout()
        CType(Me.SplitContainerLoadBottom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerLoadBottom.Panel1.SuspendLayout()
        Me.SplitContainerLoadBottom.Panel2.SuspendLayout()
        Me.SplitContainerLoadBottom.SuspendLayout()
        CType(Me.SplitContainerLoadCounter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerLoadCounter.Panel1.SuspendLayout()
        Me.SplitContainerLoadCounter.Panel2.SuspendLayout()
        Me.SplitContainerLoadCounter.SuspendLayout()
        Me.tlpLoad.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.SplitContainerMechTran, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerMechTran.Panel1.SuspendLayout()
        Me.SplitContainerMechTran.Panel2.SuspendLayout()
        Me.SplitContainerMechTran.SuspendLayout()
        Me.tlpMechanism.SuspendLayout()
        Me.tlpTransmission.SuspendLayout()
        Me.tpProfile.SuspendLayout()
        CType(Me.ProfileSplitContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProfileSplitContainer.Panel1.SuspendLayout()
        Me.ProfileSplitContainer.Panel2.SuspendLayout()
        Me.ProfileSplitContainer.SuspendLayout()
        CType(Me.SplitContainer4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        Me.GraphGroupBox.SuspendLayout()
        CType(Me.ProfileChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.gbProfileUnits.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.tpCSV.SuspendLayout()
        Me.TableLayoutPanel16.SuspendLayout()
        Me.tpResult.SuspendLayout()
        CType(Me.MotorResultDataTable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tlpResultsFilters.SuspendLayout()
        Me.gbSeries.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.tpDetail.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.gbSelectedMotor.SuspendLayout()
        Me.tlpDetails.SuspendLayout()
        CType(Me.SplitContainer12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer12.Panel1.SuspendLayout()
        Me.SplitContainer12.Panel2.SuspendLayout()
        Me.SplitContainer12.SuspendLayout()
        CType(Me.TorqueSpeedChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        CType(Me.TorqueProfileChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpReg.SuspendLayout()
        CType(Me.SplitContainerRegen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerRegen.Panel1.SuspendLayout()
        Me.SplitContainerRegen.Panel2.SuspendLayout()
        Me.SplitContainerRegen.SuspendLayout()
        Me.tlpRegen.SuspendLayout()
        Me.TabControl4.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.RegenChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.tpCam.SuspendLayout()
        Me.TableLayoutPanel15.SuspendLayout()
        CType(Me.BindingUnitLoad1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingUnitLoad2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingUnitLoad3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingUnitLoad4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingUnitCounter1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingUnitCounter2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingUnitCounter3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingUnitLoad5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingUnitLoad6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingUnitLoad7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingUnitLoad10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingUnitLoad11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingUnitProfile2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingUnitProfile1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingUnitProfile3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DisplayTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceVoltageFilter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelectedMotorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DriveBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DriveBindingSourceVoltage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DriveBindingSourceControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MotorBindingSourceOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MotorBindingSourceShaft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MotorBindingSourceEncoder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ServoSizeDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1200, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem, Me.SaveAsToolStripMenuItem, Me.RecentFilesToolStripMenuItem, Me.ExportCSVToolStripMenuItem, Me.CloseToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.NewToolStripMenuItem.Text = "&New"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.OpenToolStripMenuItem.Text = "&Open..."
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SaveToolStripMenuItem.Text = "&Save"
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SaveAsToolStripMenuItem.Text = "Save &As..."
        '
        'RecentFilesToolStripMenuItem
        '
        Me.RecentFilesToolStripMenuItem.Name = "RecentFilesToolStripMenuItem"
        Me.RecentFilesToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.RecentFilesToolStripMenuItem.Text = "&Recent Files"
        '
        'ExportCSVToolStripMenuItem
        '
        Me.ExportCSVToolStripMenuItem.Name = "ExportCSVToolStripMenuItem"
        Me.ExportCSVToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ExportCSVToolStripMenuItem.Text = "&Export CSV..."
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.CloseToolStripMenuItem.Text = "&Close"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UnitsToolStripMenuItem, Me.ImportProfileToolStripMenuItem, Me.ShownCriteriaToolStripMenuItem1})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.OptionsToolStripMenuItem.Text = "&Options"
        '
        'UnitsToolStripMenuItem
        '
        Me.UnitsToolStripMenuItem.Name = "UnitsToolStripMenuItem"
        Me.UnitsToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.UnitsToolStripMenuItem.Text = "&Units..."
        '
        'ImportProfileToolStripMenuItem
        '
        Me.ImportProfileToolStripMenuItem.Name = "ImportProfileToolStripMenuItem"
        Me.ImportProfileToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ImportProfileToolStripMenuItem.Text = "&Import Profile"
        '
        'ShownCriteriaToolStripMenuItem1
        '
        Me.ShownCriteriaToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MotorPowerToolStripMenuItem, Me.RatedTorqueToolStripMenuItem, Me.PeakTorqueToolStripMenuItem, Me.RatedSpeedToolStripMenuItem, Me.PeakSpeedToolStripMenuItem, Me.InertiaRatioToolStripMenuItem})
        Me.ShownCriteriaToolStripMenuItem1.Name = "ShownCriteriaToolStripMenuItem1"
        Me.ShownCriteriaToolStripMenuItem1.Size = New System.Drawing.Size(180, 22)
        Me.ShownCriteriaToolStripMenuItem1.Text = "&Shown Criteria"
        '
        'MotorPowerToolStripMenuItem
        '
        Me.MotorPowerToolStripMenuItem.CheckOnClick = True
        Me.MotorPowerToolStripMenuItem.Name = "MotorPowerToolStripMenuItem"
        Me.MotorPowerToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.MotorPowerToolStripMenuItem.Text = "Motor Power"
        '
        'RatedTorqueToolStripMenuItem
        '
        Me.RatedTorqueToolStripMenuItem.CheckOnClick = True
        Me.RatedTorqueToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.RatedTorqueToolStripMenuItem.Checked = True
        Me.RatedTorqueToolStripMenuItem.Name = "RatedTorqueToolStripMenuItem"
        Me.RatedTorqueToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.RatedTorqueToolStripMenuItem.Text = "Rated Torque"
        '
        'PeakTorqueToolStripMenuItem
        '
        Me.PeakTorqueToolStripMenuItem.CheckOnClick = True
        Me.PeakTorqueToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PeakTorqueToolStripMenuItem.Checked = True
        Me.PeakTorqueToolStripMenuItem.Name = "PeakTorqueToolStripMenuItem"
        Me.PeakTorqueToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.PeakTorqueToolStripMenuItem.Text = "Peak Torque"
        '
        'RatedSpeedToolStripMenuItem
        '
        Me.RatedSpeedToolStripMenuItem.CheckOnClick = True
        Me.RatedSpeedToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.RatedSpeedToolStripMenuItem.Checked = True
        Me.RatedSpeedToolStripMenuItem.Name = "RatedSpeedToolStripMenuItem"
        Me.RatedSpeedToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.RatedSpeedToolStripMenuItem.Text = "Rated Speed"
        '
        'PeakSpeedToolStripMenuItem
        '
        Me.PeakSpeedToolStripMenuItem.CheckOnClick = True
        Me.PeakSpeedToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PeakSpeedToolStripMenuItem.Checked = True
        Me.PeakSpeedToolStripMenuItem.Name = "PeakSpeedToolStripMenuItem"
        Me.PeakSpeedToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.PeakSpeedToolStripMenuItem.Text = "Peak Speed"
        '
        'InertiaRatioToolStripMenuItem
        '
        Me.InertiaRatioToolStripMenuItem.CheckOnClick = True
        Me.InertiaRatioToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.InertiaRatioToolStripMenuItem.Checked = True
        Me.InertiaRatioToolStripMenuItem.Name = "InertiaRatioToolStripMenuItem"
        Me.InertiaRatioToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.InertiaRatioToolStripMenuItem.Text = "Inertia Ratio"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GettingStartedToolStripMenuItem, Me.HelpFilesToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'GettingStartedToolStripMenuItem
        '
        Me.GettingStartedToolStripMenuItem.Name = "GettingStartedToolStripMenuItem"
        Me.GettingStartedToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.GettingStartedToolStripMenuItem.Text = "&Getting Started"
        '
        'HelpFilesToolStripMenuItem
        '
        Me.HelpFilesToolStripMenuItem.Name = "HelpFilesToolStripMenuItem"
        Me.HelpFilesToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.HelpFilesToolStripMenuItem.Text = "&Help Files"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.AboutToolStripMenuItem.Text = "&About"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripNew, Me.ToolStripOpen, Me.ToolStripSave, Me.ToolStripPDF, Me.ToolStripHelp})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1200, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripNew
        '
        Me.ToolStripNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripNew.Name = "ToolStripNew"
        Me.ToolStripNew.Size = New System.Drawing.Size(40, 22)
        Me.ToolStripNew.Text = "New"
        '
        'ToolStripOpen
        '
        Me.ToolStripOpen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripOpen.Name = "ToolStripOpen"
        Me.ToolStripOpen.Size = New System.Drawing.Size(40, 22)
        Me.ToolStripOpen.Text = "Open"
        '
        'ToolStripSave
        '
        Me.ToolStripSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSave.Name = "ToolStripSave"
        Me.ToolStripSave.Size = New System.Drawing.Size(40, 22)
        Me.ToolStripSave.Text = "Save"
        '
        'ToolStripPDF
        '
        Me.ToolStripPDF.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripPDF.Name = "ToolStripPDF"
        Me.ToolStripPDF.Size = New System.Drawing.Size(40, 22)
        Me.ToolStripPDF.Text = "PDF"
        '
        'ToolStripHelp
        '
        Me.ToolStripHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripHelp.Name = "ToolStripHelp"
        Me.ToolStripHelp.Size = New System.Drawing.Size(40, 22)
        Me.ToolStripHelp.Text = "Help"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConnectionCountLabel})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 778)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1200, 22)
        Me.StatusStrip1.TabIndex = 3
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ConnectionCountLabel
        '
        Me.ConnectionCountLabel.Name = "ConnectionCountLabel"
        Me.ConnectionCountLabel.Size = New System.Drawing.Size(90, 17)
        Me.ConnectionCountLabel.Text = "0 Connections"
        '
        'TabControlMain
        '
        Me.TabControlMain.Controls.Add(Me.tpIntro)
        Me.TabControlMain.Controls.Add(Me.tpLoad)
        Me.TabControlMain.Controls.Add(Me.tpProfile)
        Me.TabControlMain.Controls.Add(Me.tpResult)
        Me.TabControlMain.Controls.Add(Me.tpDetail)
        Me.TabControlMain.Controls.Add(Me.tpReg)
        Me.TabControlMain.Controls.Add(Me.tpCam)
        Me.TabControlMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlMain.Location = New System.Drawing.Point(3, 3)
        Me.TabControlMain.Name = "TabControlMain"
        Me.TabControlMain.SelectedIndex = 0
        Me.TabControlMain.Size = New System.Drawing.Size(200, 100)
        Me.TabControlMain.TabIndex = 2
        '
        'tpIntro
        '
        Me.tpIntro.Controls.Add(Me.tlpInfoPage)
        Me.tpIntro.Location = New System.Drawing.Point(3, 3)
        Me.tpIntro.Name = "tpIntro"
        Me.tpIntro.Padding = New System.Windows.Forms.Padding(3)
        Me.tpIntro.Size = New System.Drawing.Size(200, 100)
        Me.tpIntro.TabIndex = 0
        Me.tpIntro.Text = "Project"
        Me.tpIntro.UseVisualStyleBackColor = True
        '
        'tlpInfoPage
        '
        Me.tlpInfoPage.ColumnCount = 4
        Me.tlpInfoPage.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpInfoPage.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.tlpInfoPage.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpInfoPage.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.tlpInfoPage.Controls.Add(Me.lblUser, 0, 0)
        Me.tlpInfoPage.Controls.Add(Me.lblCustomer, 2, 0)
        Me.tlpInfoPage.Controls.Add(Me.lblCompany, 0, 1)
        Me.tlpInfoPage.Controls.Add(Me.tbCompany, 1, 1)
        Me.tlpInfoPage.Controls.Add(Me.lblCCompany, 2, 1)
        Me.tlpInfoPage.Controls.Add(Me.tbCCompany, 3, 1)
        Me.tlpInfoPage.Controls.Add(Me.lblName, 0, 2)
        Me.tlpInfoPage.Controls.Add(Me.tbName, 1, 2)
        Me.tlpInfoPage.Controls.Add(Me.lblCName, 2, 2)
        Me.tlpInfoPage.Controls.Add(Me.tbCustomer, 3, 2)
        Me.tlpInfoPage.Controls.Add(Me.lblAddress, 0, 3)
        Me.tlpInfoPage.Controls.Add(Me.tbAddress, 1, 3)
        Me.tlpInfoPage.Controls.Add(Me.lblCAddress, 2, 3)
        Me.tlpInfoPage.Controls.Add(Me.tbCAddress, 3, 3)
        Me.tlpInfoPage.Controls.Add(Me.lblTelephone, 0, 4)
        Me.tlpInfoPage.Controls.Add(Me.tbTelephone, 1, 4)
        Me.tlpInfoPage.Controls.Add(Me.lblCTelephone, 2, 4)
        Me.tlpInfoPage.Controls.Add(Me.tbCTelephone, 3, 4)
        Me.tlpInfoPage.Controls.Add(Me.lblEmail, 0, 5)
        Me.tlpInfoPage.Controls.Add(Me.tbEmail, 1, 5)
        Me.tlpInfoPage.Controls.Add(Me.lblCEmail, 2, 5)
        Me.tlpInfoPage.Controls.Add(Me.tbCEmail, 3, 5)
        Me.tlpInfoPage.Controls.Add(Me.lblProject, 0, 6)
        Me.tlpInfoPage.Controls.Add(Me.tbProject, 1, 6)
        Me.tlpInfoPage.Controls.Add(Me.lblNotes, 0, 7)
        Me.tlpInfoPage.Controls.Add(Me.tbNotes, 1, 7)
        Me.tlpInfoPage.SetColumnSpan(Me.tbNotes, 3)
        Me.tlpInfoPage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpInfoPage.Location = New System.Drawing.Point(3, 3)
        Me.tlpInfoPage.Name = "tlpInfoPage"
        Me.tlpInfoPage.RowCount = 8
        Me.tlpInfoPage.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpInfoPage.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpInfoPage.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpInfoPage.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpInfoPage.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpInfoPage.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpInfoPage.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpInfoPage.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpInfoPage.Size = New System.Drawing.Size(200, 100)
        Me.tlpInfoPage.TabIndex = 0
        '
        'lblUser
        '
        Me.lblUser.AutoSize = True
        Me.lblUser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblUser.Location = New System.Drawing.Point(3, 3)
        Me.lblUser.Name = "lblUser"
        Me.lblUser.Size = New System.Drawing.Size(100, 20)
        Me.lblUser.TabIndex = 0
        Me.lblUser.Text = "User"
        Me.lblUser.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCustomer
        '
        Me.lblCustomer.AutoSize = True
        Me.lblCustomer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCustomer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblCustomer.Location = New System.Drawing.Point(3, 3)
        Me.lblCustomer.Name = "lblCustomer"
        Me.lblCustomer.Size = New System.Drawing.Size(100, 20)
        Me.lblCustomer.TabIndex = 1
        Me.lblCustomer.Text = "Customer"
        Me.lblCustomer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCompany
        '
        Me.lblCompany.AutoSize = True
        Me.lblCompany.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCompany.Location = New System.Drawing.Point(3, 3)
        Me.lblCompany.Name = "lblCompany"
        Me.lblCompany.Size = New System.Drawing.Size(100, 20)
        Me.lblCompany.TabIndex = 2
        Me.lblCompany.Text = "Company"
        Me.lblCompany.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbCompany
        '
        Me.tbCompany.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbCompany.Location = New System.Drawing.Point(3, 3)
        Me.tbCompany.Name = "tbCompany"
        Me.tbCompany.Size = New System.Drawing.Size(100, 20)
        Me.tbCompany.TabIndex = 3
        '
        'lblCCompany
        '
        Me.lblCCompany.AutoSize = True
        Me.lblCCompany.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCCompany.Location = New System.Drawing.Point(3, 3)
        Me.lblCCompany.Name = "lblCCompany"
        Me.lblCCompany.Size = New System.Drawing.Size(100, 20)
        Me.lblCCompany.TabIndex = 4
        Me.lblCCompany.Text = "Company"
        Me.lblCCompany.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbCCompany
        '
        Me.tbCCompany.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbCCompany.Location = New System.Drawing.Point(3, 3)
        Me.tbCCompany.Name = "tbCCompany"
        Me.tbCCompany.Size = New System.Drawing.Size(100, 20)
        Me.tbCCompany.TabIndex = 5
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName.Location = New System.Drawing.Point(3, 3)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(100, 20)
        Me.lblName.TabIndex = 6
        Me.lblName.Text = "Name"
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbName
        '
        Me.tbName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbName.Location = New System.Drawing.Point(3, 3)
        Me.tbName.Name = "tbName"
        Me.tbName.Size = New System.Drawing.Size(100, 20)
        Me.tbName.TabIndex = 7
        '
        'lblCName
        '
        Me.lblCName.AutoSize = True
        Me.lblCName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCName.Location = New System.Drawing.Point(3, 3)
        Me.lblCName.Name = "lblCName"
        Me.lblCName.Size = New System.Drawing.Size(100, 20)
        Me.lblCName.TabIndex = 8
        Me.lblCName.Text = "Name"
        Me.lblCName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbCustomer
        '
        Me.tbCustomer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbCustomer.Location = New System.Drawing.Point(3, 3)
        Me.tbCustomer.Name = "tbCustomer"
        Me.tbCustomer.Size = New System.Drawing.Size(100, 20)
        Me.tbCustomer.TabIndex = 9
        '
        'lblAddress
        '
        Me.lblAddress.AutoSize = True
        Me.lblAddress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAddress.Location = New System.Drawing.Point(3, 3)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Size = New System.Drawing.Size(100, 20)
        Me.lblAddress.TabIndex = 10
        Me.lblAddress.Text = "Address"
        Me.lblAddress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbAddress
        '
        Me.tbAddress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbAddress.Location = New System.Drawing.Point(3, 3)
        Me.tbAddress.Name = "tbAddress"
        Me.tbAddress.Size = New System.Drawing.Size(100, 20)
        Me.tbAddress.TabIndex = 11
        '
        'lblCAddress
        '
        Me.lblCAddress.AutoSize = True
        Me.lblCAddress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCAddress.Location = New System.Drawing.Point(3, 3)
        Me.lblCAddress.Name = "lblCAddress"
        Me.lblCAddress.Size = New System.Drawing.Size(100, 20)
        Me.lblCAddress.TabIndex = 12
        Me.lblCAddress.Text = "Address"
        Me.lblCAddress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbCAddress
        '
        Me.tbCAddress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbCAddress.Location = New System.Drawing.Point(3, 3)
        Me.tbCAddress.Name = "tbCAddress"
        Me.tbCAddress.Size = New System.Drawing.Size(100, 20)
        Me.tbCAddress.TabIndex = 13
        '
        'lblTelephone
        '
        Me.lblTelephone.AutoSize = True
        Me.lblTelephone.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTelephone.Location = New System.Drawing.Point(3, 3)
        Me.lblTelephone.Name = "lblTelephone"
        Me.lblTelephone.Size = New System.Drawing.Size(100, 20)
        Me.lblTelephone.TabIndex = 14
        Me.lblTelephone.Text = "Telephone"
        Me.lblTelephone.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTelephone
        '
        Me.tbTelephone.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbTelephone.Location = New System.Drawing.Point(3, 3)
        Me.tbTelephone.Name = "tbTelephone"
        Me.tbTelephone.Size = New System.Drawing.Size(100, 20)
        Me.tbTelephone.TabIndex = 15
        '
        'lblCTelephone
        '
        Me.lblCTelephone.AutoSize = True
        Me.lblCTelephone.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCTelephone.Location = New System.Drawing.Point(3, 3)
        Me.lblCTelephone.Name = "lblCTelephone"
        Me.lblCTelephone.Size = New System.Drawing.Size(100, 20)
        Me.lblCTelephone.TabIndex = 16
        Me.lblCTelephone.Text = "Telephone"
        Me.lblCTelephone.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbCTelephone
        '
        Me.tbCTelephone.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbCTelephone.Location = New System.Drawing.Point(3, 3)
        Me.tbCTelephone.Name = "tbCTelephone"
        Me.tbCTelephone.Size = New System.Drawing.Size(100, 20)
        Me.tbCTelephone.TabIndex = 17
        '
        'lblEmail
        '
        Me.lblEmail.AutoSize = True
        Me.lblEmail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEmail.Location = New System.Drawing.Point(3, 3)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(100, 20)
        Me.lblEmail.TabIndex = 18
        Me.lblEmail.Text = "E-mail"
        Me.lblEmail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbEmail
        '
        Me.tbEmail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbEmail.Location = New System.Drawing.Point(3, 3)
        Me.tbEmail.Name = "tbEmail"
        Me.tbEmail.Size = New System.Drawing.Size(100, 20)
        Me.tbEmail.TabIndex = 19
        '
        'lblCEmail
        '
        Me.lblCEmail.AutoSize = True
        Me.lblCEmail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCEmail.Location = New System.Drawing.Point(3, 3)
        Me.lblCEmail.Name = "lblCEmail"
        Me.lblCEmail.Size = New System.Drawing.Size(100, 20)
        Me.lblCEmail.TabIndex = 20
        Me.lblCEmail.Text = "E-mail"
        Me.lblCEmail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbCEmail
        '
        Me.tbCEmail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbCEmail.Location = New System.Drawing.Point(3, 3)
        Me.tbCEmail.Name = "tbCEmail"
        Me.tbCEmail.Size = New System.Drawing.Size(100, 20)
        Me.tbCEmail.TabIndex = 21
        '
        'lblProject
        '
        Me.lblProject.AutoSize = True
        Me.lblProject.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProject.Location = New System.Drawing.Point(3, 3)
        Me.lblProject.Name = "lblProject"
        Me.lblProject.Size = New System.Drawing.Size(100, 20)
        Me.lblProject.TabIndex = 22
        Me.lblProject.Text = "Project"
        Me.lblProject.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbProject
        '
        Me.tbProject.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbProject.Location = New System.Drawing.Point(3, 3)
        Me.tbProject.Name = "tbProject"
        Me.tbProject.Size = New System.Drawing.Size(100, 20)
        Me.tbProject.TabIndex = 23
        '
        'lblNotes
        '
        Me.lblNotes.AutoSize = True
        Me.lblNotes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNotes.Location = New System.Drawing.Point(3, 3)
        Me.lblNotes.Name = "lblNotes"
        Me.lblNotes.Size = New System.Drawing.Size(100, 20)
        Me.lblNotes.TabIndex = 24
        Me.lblNotes.Text = "Notes"
        Me.lblNotes.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'tbNotes
        '
        Me.tbNotes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbNotes.Location = New System.Drawing.Point(3, 3)
        Me.tbNotes.Multiline = True
        Me.tbNotes.Name = "tbNotes"
        Me.tbNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tbNotes.Size = New System.Drawing.Size(100, 20)
        Me.tbNotes.TabIndex = 25
        '
        'tpLoad
        '
        Me.tpLoad.Controls.Add(Me.LoadPanel)
        Me.tpLoad.Location = New System.Drawing.Point(3, 3)
        Me.tpLoad.Name = "tpLoad"
        Me.tpLoad.Padding = New System.Windows.Forms.Padding(3)
        Me.tpLoad.Size = New System.Drawing.Size(200, 100)
        Me.tpLoad.TabIndex = 1
        Me.tpLoad.Text = "Load"
        Me.tpLoad.UseVisualStyleBackColor = True
        '
        'LoadPanel
        '
        Me.LoadPanel.Controls.Add(Me.SplitContainerLoadMain)
        Me.LoadPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LoadPanel.Location = New System.Drawing.Point(3, 3)
        Me.LoadPanel.Name = "LoadPanel"
        Me.LoadPanel.Size = New System.Drawing.Size(200, 100)
        Me.LoadPanel.TabIndex = 0
        '
        'SplitContainerLoadMain
        '
        Me.SplitContainerLoadMain.Panel1.Controls.Add(Me.pbMechanism)
        Me.SplitContainerLoadMain.Panel1.Controls.Add(Me.tlpMechButtons)
        Me.SplitContainerLoadMain.Panel2.Controls.Add(Me.SplitContainerLoadBottom)
        Me.SplitContainerLoadMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerLoadMain.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainerLoadMain.Name = "SplitContainerLoadMain"
        Me.SplitContainerLoadMain.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainerLoadMain.Size = New System.Drawing.Size(1184, 700)
        Me.SplitContainerLoadMain.SplitterDistance = 250
        Me.SplitContainerLoadMain.TabIndex = 0
        '
        'pbMechanism
        '
        Me.pbMechanism.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbMechanism.Image = Global.FensaTra.My.Resources.Resources.Ballsrew_Diagram
        Me.pbMechanism.Location = New System.Drawing.Point(3, 3)
        Me.pbMechanism.Name = "pbMechanism"
        Me.pbMechanism.Size = New System.Drawing.Size(200, 100)
        Me.pbMechanism.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbMechanism.TabIndex = 0
        Me.pbMechanism.TabStop = False
        '
        'tlpMechButtons
        '
        Me.tlpMechButtons.ColumnCount = 2
        Me.tlpMechButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpMechButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpMechButtons.Controls.Add(Me.lblLoadMech, 0, 0)
        Me.tlpMechButtons.Controls.Add(Me.cbMechanism, 1, 0)
        Me.tlpMechButtons.Controls.Add(Me.btnMech0, 0, 1)
        Me.tlpMechButtons.Controls.Add(Me.btnMech1, 1, 1)
        Me.tlpMechButtons.Controls.Add(Me.btnMech2, 0, 2)
        Me.tlpMechButtons.Controls.Add(Me.btnMech3, 1, 2)
        Me.tlpMechButtons.Controls.Add(Me.btnMech4, 0, 3)
        Me.tlpMechButtons.Controls.Add(Me.btnMech5, 1, 3)
        Me.tlpMechButtons.Controls.Add(Me.btnMech6, 0, 4)
        Me.tlpMechButtons.Controls.Add(Me.btnMech7, 1, 4)
        Me.tlpMechButtons.Dock = System.Windows.Forms.DockStyle.Left
        Me.tlpMechButtons.Location = New System.Drawing.Point(3, 3)
        Me.tlpMechButtons.Name = "tlpMechButtons"
        Me.tlpMechButtons.RowCount = 5
        Me.tlpMechButtons.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpMechButtons.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpMechButtons.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpMechButtons.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpMechButtons.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpMechButtons.Size = New System.Drawing.Size(360, 250)
        Me.tlpMechButtons.TabIndex = 1
        '
        'lblLoadMech
        '
        Me.lblLoadMech.AutoSize = True
        Me.lblLoadMech.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLoadMech.Location = New System.Drawing.Point(3, 3)
        Me.lblLoadMech.Name = "lblLoadMech"
        Me.lblLoadMech.Size = New System.Drawing.Size(100, 20)
        Me.lblLoadMech.TabIndex = 0
        Me.lblLoadMech.Text = "Mechanism"
        Me.lblLoadMech.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbMechanism
        '
        Me.cbMechanism.Items.AddRange(New Object() {"Ball Screw", "Belt", "Chain", "Rack and Pinion", "Roll Feed", "Linear Motor", "Rotary Table", "Crank"})
        Me.cbMechanism.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbMechanism.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMechanism.FormattingEnabled = True
        Me.cbMechanism.Location = New System.Drawing.Point(3, 3)
        Me.cbMechanism.Name = "cbMechanism"
        Me.cbMechanism.Size = New System.Drawing.Size(121, 21)
        Me.cbMechanism.TabIndex = 1
        '
        'btnMech0
        '
        Me.btnMech0.BackgroundImage = Global.FensaTra.My.Resources.Resources.Ballsrew_Diagram
        Me.btnMech0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnMech0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMech0.Location = New System.Drawing.Point(3, 3)
        Me.btnMech0.Name = "btnMech0"
        Me.btnMech0.Size = New System.Drawing.Size(75, 23)
        Me.btnMech0.TabIndex = 2
        Me.btnMech0.Text = "Ball Screw"
        Me.btnMech0.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnMech0.UseVisualStyleBackColor = True
        '
        'btnMech1
        '
        Me.btnMech1.BackgroundImage = Global.FensaTra.My.Resources.Resources.Belt_Diagram2
        Me.btnMech1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnMech1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMech1.Location = New System.Drawing.Point(3, 3)
        Me.btnMech1.Name = "btnMech1"
        Me.btnMech1.Size = New System.Drawing.Size(75, 23)
        Me.btnMech1.TabIndex = 3
        Me.btnMech1.Text = "Belt"
        Me.btnMech1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnMech1.UseVisualStyleBackColor = True
        '
        'btnMech2
        '
        Me.btnMech2.BackgroundImage = Global.FensaTra.My.Resources.Resources.Chain_Belt_Diagram
        Me.btnMech2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnMech2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMech2.Location = New System.Drawing.Point(3, 3)
        Me.btnMech2.Name = "btnMech2"
        Me.btnMech2.Size = New System.Drawing.Size(75, 23)
        Me.btnMech2.TabIndex = 4
        Me.btnMech2.Text = "Chain"
        Me.btnMech2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnMech2.UseVisualStyleBackColor = True
        '
        'btnMech3
        '
        Me.btnMech3.BackgroundImage = Global.FensaTra.My.Resources.Resources.Rack_Pinion_Diagram2
        Me.btnMech3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnMech3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMech3.Location = New System.Drawing.Point(3, 3)
        Me.btnMech3.Name = "btnMech3"
        Me.btnMech3.Size = New System.Drawing.Size(75, 23)
        Me.btnMech3.TabIndex = 5
        Me.btnMech3.Text = "Rack and Pinion"
        Me.btnMech3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnMech3.UseVisualStyleBackColor = True
        '
        'btnMech4
        '
        Me.btnMech4.BackgroundImage = Global.FensaTra.My.Resources.Resources.Roll_Feed_Diagram2
        Me.btnMech4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnMech4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMech4.Location = New System.Drawing.Point(3, 3)
        Me.btnMech4.Name = "btnMech4"
        Me.btnMech4.Size = New System.Drawing.Size(75, 23)
        Me.btnMech4.TabIndex = 6
        Me.btnMech4.Text = "Roll Feed"
        Me.btnMech4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnMech4.UseVisualStyleBackColor = True
        '
        'btnMech5
        '
        Me.btnMech5.BackgroundImage = Global.FensaTra.My.Resources.Resources.Linear_Motor_Diagram2
        Me.btnMech5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnMech5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMech5.Location = New System.Drawing.Point(3, 3)
        Me.btnMech5.Name = "btnMech5"
        Me.btnMech5.Size = New System.Drawing.Size(75, 23)
        Me.btnMech5.TabIndex = 7
        Me.btnMech5.Text = "Linear Motor"
        Me.btnMech5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnMech5.UseVisualStyleBackColor = True
        '
        'btnMech6
        '
        Me.btnMech6.BackgroundImage = Global.FensaTra.My.Resources.Resources.Disk_Diagram2
        Me.btnMech6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnMech6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMech6.Location = New System.Drawing.Point(3, 3)
        Me.btnMech6.Name = "btnMech6"
        Me.btnMech6.Size = New System.Drawing.Size(75, 23)
        Me.btnMech6.TabIndex = 8
        Me.btnMech6.Text = "Rotary Table"
        Me.btnMech6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnMech6.UseVisualStyleBackColor = True
        '
        'btnMech7
        '
        Me.btnMech7.BackgroundImage = Global.FensaTra.My.Resources.Resources.Crank_Diagram2
        Me.btnMech7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnMech7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMech7.Location = New System.Drawing.Point(3, 3)
        Me.btnMech7.Name = "btnMech7"
        Me.btnMech7.Size = New System.Drawing.Size(75, 23)
        Me.btnMech7.TabIndex = 9
        Me.btnMech7.Text = "Crank"
        Me.btnMech7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnMech7.UseVisualStyleBackColor = True
        '
        'SplitContainerLoadBottom
        '
        Me.SplitContainerLoadBottom.Panel1.Controls.Add(Me.SplitContainerLoadCounter)
        Me.SplitContainerLoadBottom.Panel2.Controls.Add(Me.SplitContainerMechTran)
        Me.SplitContainerLoadBottom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerLoadBottom.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainerLoadBottom.Name = "SplitContainerLoadBottom"
        Me.SplitContainerLoadBottom.Size = New System.Drawing.Size(1184, 300)
        Me.SplitContainerLoadBottom.SplitterDistance = 400
        Me.SplitContainerLoadBottom.TabIndex = 2
        '
        'SplitContainerLoadCounter
        '
        Me.SplitContainerLoadCounter.Panel1.Controls.Add(Me.tlpLoad)
        Me.SplitContainerLoadCounter.Panel2.Controls.Add(Me.TableLayoutPanel4)
        Me.SplitContainerLoadCounter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerLoadCounter.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainerLoadCounter.Name = "SplitContainerLoadCounter"
        Me.SplitContainerLoadCounter.Panel2Collapsed = True
        Me.SplitContainerLoadCounter.Size = New System.Drawing.Size(400, 300)
        Me.SplitContainerLoadCounter.SplitterDistance = 200
        Me.SplitContainerLoadCounter.TabIndex = 0
        '
        'tlpLoad
        '
        Me.tlpLoad.ColumnCount = 4
        Me.tlpLoad.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.tlpLoad.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.tlpLoad.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.tlpLoad.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpLoad.Controls.Add(Me.lblLoadProp, 0, 0)
        Me.tlpLoad.Controls.Add(Me.lblLoad1, 0, 1)
        Me.tlpLoad.Controls.Add(Me.tbLoad1, 1, 1)
        Me.tlpLoad.Controls.Add(Me.cbLoad1, 2, 1)
        Me.tlpLoad.Controls.Add(Me.btnInertia1, 3, 1)
        Me.tlpLoad.Controls.Add(Me.lblLoad2, 0, 2)
        Me.tlpLoad.Controls.Add(Me.tbLoad2, 1, 2)
        Me.tlpLoad.Controls.Add(Me.cbLoad2, 2, 2)
        Me.tlpLoad.Controls.Add(Me.lblLoad3a, 0, 3)
        Me.tlpLoad.Controls.Add(Me.tbLoad3a, 1, 3)
        Me.tlpLoad.Controls.Add(Me.btnFriction, 3, 3)
        Me.tlpLoad.Controls.Add(Me.lblLoad3b, 0, 4)
        Me.tlpLoad.Controls.Add(Me.tbLoad3b, 1, 4)
        Me.tlpLoad.Controls.Add(Me.cbLoad3, 2, 4)
        Me.tlpLoad.Controls.Add(Me.lblLoad4, 0, 5)
        Me.tlpLoad.Controls.Add(Me.tbLoad4, 1, 5)
        Me.tlpLoad.Controls.Add(Me.cbLoad4, 2, 5)
        Me.tlpLoad.SetColumnSpan(Me.lblLoadProp, 4)
        Me.tlpLoad.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpLoad.Location = New System.Drawing.Point(3, 3)
        Me.tlpLoad.Name = "tlpLoad"
        Me.tlpLoad.RowCount = 7
        Me.tlpLoad.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpLoad.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpLoad.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpLoad.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpLoad.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpLoad.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpLoad.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpLoad.Size = New System.Drawing.Size(200, 100)
        Me.tlpLoad.TabIndex = 0
        '
        'lblLoadProp
        '
        Me.lblLoadProp.AutoSize = True
        Me.lblLoadProp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLoadProp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblLoadProp.Location = New System.Drawing.Point(3, 3)
        Me.lblLoadProp.Name = "lblLoadProp"
        Me.lblLoadProp.Size = New System.Drawing.Size(100, 20)
        Me.lblLoadProp.TabIndex = 0
        Me.lblLoadProp.Text = "Load"
        Me.lblLoadProp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLoad1
        '
        Me.lblLoad1.AutoSize = True
        Me.lblLoad1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLoad1.Location = New System.Drawing.Point(3, 3)
        Me.lblLoad1.Name = "lblLoad1"
        Me.lblLoad1.Size = New System.Drawing.Size(100, 20)
        Me.lblLoad1.TabIndex = 1
        Me.lblLoad1.Text = "Load Mass"
        Me.lblLoad1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbLoad1
        '
        Me.tbLoad1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbLoad1.Location = New System.Drawing.Point(3, 3)
        Me.tbLoad1.MinimumValue = 0
        Me.tbLoad1.Name = "tbLoad1"
        Me.tbLoad1.Size = New System.Drawing.Size(100, 20)
        Me.tbLoad1.TabIndex = 2
        Me.tbLoad1.Text = "0"
        '
        'cbLoad1
        '
        Me.cbLoad1.DataSource = Me.BindingUnitLoad1
        Me.cbLoad1.DisplayMember = "unit_name"
        Me.cbLoad1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbLoad1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbLoad1.FormattingEnabled = True
        Me.cbLoad1.Location = New System.Drawing.Point(3, 3)
        Me.cbLoad1.Name = "cbLoad1"
        Me.cbLoad1.Size = New System.Drawing.Size(121, 21)
        Me.cbLoad1.TabIndex = 3
        Me.cbLoad1.ValueMember = "conversion"
        '
        'btnInertia1
        '
        Me.btnInertia1.AutoSize = True
        Me.btnInertia1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnInertia1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnInertia1.Location = New System.Drawing.Point(3, 3)
        Me.btnInertia1.Name = "btnInertia1"
        Me.btnInertia1.Size = New System.Drawing.Size(75, 23)
        Me.btnInertia1.TabIndex = 4
        Me.btnInertia1.Text = "..."
        Me.btnInertia1.UseVisualStyleBackColor = True
        Me.btnInertia1.Visible = False
        '
        'lblLoad2
        '
        Me.lblLoad2.AutoSize = True
        Me.lblLoad2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLoad2.Location = New System.Drawing.Point(3, 3)
        Me.lblLoad2.Name = "lblLoad2"
        Me.lblLoad2.Size = New System.Drawing.Size(100, 20)
        Me.lblLoad2.TabIndex = 5
        Me.lblLoad2.Text = "External Force"
        Me.lblLoad2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbLoad2
        '
        Me.tbLoad2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbLoad2.Location = New System.Drawing.Point(3, 3)
        Me.tbLoad2.Name = "tbLoad2"
        Me.tbLoad2.Size = New System.Drawing.Size(100, 20)
        Me.tbLoad2.TabIndex = 6
        Me.tbLoad2.Text = "0"
        '
        'cbLoad2
        '
        Me.cbLoad2.DataSource = Me.BindingUnitLoad2
        Me.cbLoad2.DisplayMember = "unit_name"
        Me.cbLoad2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbLoad2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbLoad2.FormattingEnabled = True
        Me.cbLoad2.Location = New System.Drawing.Point(3, 3)
        Me.cbLoad2.Name = "cbLoad2"
        Me.cbLoad2.Size = New System.Drawing.Size(121, 21)
        Me.cbLoad2.TabIndex = 7
        Me.cbLoad2.ValueMember = "conversion"
        '
        'lblLoad3a
        '
        Me.lblLoad3a.AutoSize = True
        Me.lblLoad3a.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLoad3a.Location = New System.Drawing.Point(3, 3)
        Me.lblLoad3a.Name = "lblLoad3a"
        Me.lblLoad3a.Size = New System.Drawing.Size(100, 20)
        Me.lblLoad3a.TabIndex = 8
        Me.lblLoad3a.Text = "Friction Coefficient"
        Me.lblLoad3a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbLoad3a
        '
        Me.tbLoad3a.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbLoad3a.Location = New System.Drawing.Point(3, 3)
        Me.tbLoad3a.MinimumValue = 0
        Me.tbLoad3a.Name = "tbLoad3a"
        Me.tbLoad3a.Size = New System.Drawing.Size(100, 20)
        Me.tbLoad3a.TabIndex = 9
        Me.tbLoad3a.Text = "0"
        '
        'btnFriction
        '
        Me.btnFriction.AutoSize = True
        Me.btnFriction.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnFriction.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnFriction.Location = New System.Drawing.Point(3, 3)
        Me.btnFriction.Name = "btnFriction"
        Me.btnFriction.Size = New System.Drawing.Size(75, 23)
        Me.btnFriction.TabIndex = 10
        Me.btnFriction.Text = "..."
        Me.btnFriction.UseVisualStyleBackColor = True
        '
        'lblLoad3b
        '
        Me.lblLoad3b.AutoSize = True
        Me.lblLoad3b.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLoad3b.Location = New System.Drawing.Point(3, 3)
        Me.lblLoad3b.Name = "lblLoad3b"
        Me.lblLoad3b.Size = New System.Drawing.Size(100, 20)
        Me.lblLoad3b.TabIndex = 11
        Me.lblLoad3b.Text = "Friction Force"
        Me.lblLoad3b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbLoad3b
        '
        Me.tbLoad3b.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbLoad3b.Location = New System.Drawing.Point(3, 3)
        Me.tbLoad3b.Name = "tbLoad3b"
        Me.tbLoad3b.Size = New System.Drawing.Size(100, 20)
        Me.tbLoad3b.TabIndex = 12
        Me.tbLoad3b.Text = "0"
        '
        'cbLoad3
        '
        Me.cbLoad3.DataSource = Me.BindingUnitLoad3
        Me.cbLoad3.DisplayMember = "unit_name"
        Me.cbLoad3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbLoad3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbLoad3.FormattingEnabled = True
        Me.cbLoad3.Location = New System.Drawing.Point(3, 3)
        Me.cbLoad3.Name = "cbLoad3"
        Me.cbLoad3.Size = New System.Drawing.Size(121, 21)
        Me.cbLoad3.TabIndex = 13
        Me.cbLoad3.ValueMember = "conversion"
        '
        'lblLoad4
        '
        Me.lblLoad4.AutoSize = True
        Me.lblLoad4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLoad4.Location = New System.Drawing.Point(3, 3)
        Me.lblLoad4.Name = "lblLoad4"
        Me.lblLoad4.Size = New System.Drawing.Size(100, 20)
        Me.lblLoad4.TabIndex = 14
        Me.lblLoad4.Text = "Incline"
        Me.lblLoad4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbLoad4
        '
        Me.tbLoad4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbLoad4.Location = New System.Drawing.Point(3, 3)
        Me.tbLoad4.MaximumValue = 90
        Me.tbLoad4.MinimumValue = -90
        Me.tbLoad4.Name = "tbLoad4"
        Me.tbLoad4.Size = New System.Drawing.Size(100, 20)
        Me.tbLoad4.TabIndex = 15
        Me.tbLoad4.Text = "0"
        '
        'cbLoad4
        '
        Me.cbLoad4.DataSource = Me.BindingUnitLoad4
        Me.cbLoad4.DisplayMember = "unit_name"
        Me.cbLoad4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbLoad4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbLoad4.FormattingEnabled = True
        Me.cbLoad4.Location = New System.Drawing.Point(3, 3)
        Me.cbLoad4.Name = "cbLoad4"
        Me.cbLoad4.Size = New System.Drawing.Size(121, 21)
        Me.cbLoad4.TabIndex = 16
        Me.cbLoad4.ValueMember = "conversion"
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 3
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.lblCounterProp, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.lblCounter1, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.tbCounter1, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.cbCounter1, 2, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.lblCounter2, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.tbCounter2, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.cbCounter2, 2, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.lblCounter3, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.tbCounter3, 1, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.cbCounter3, 2, 3)
        Me.TableLayoutPanel4.SetColumnSpan(Me.lblCounterProp, 3)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 5
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel4.TabIndex = 1
        '
        'lblCounterProp
        '
        Me.lblCounterProp.AutoSize = True
        Me.lblCounterProp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCounterProp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblCounterProp.Location = New System.Drawing.Point(3, 3)
        Me.lblCounterProp.Name = "lblCounterProp"
        Me.lblCounterProp.Size = New System.Drawing.Size(100, 20)
        Me.lblCounterProp.TabIndex = 0
        Me.lblCounterProp.Text = "Counterweight"
        Me.lblCounterProp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCounter1
        '
        Me.lblCounter1.AutoSize = True
        Me.lblCounter1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCounter1.Location = New System.Drawing.Point(3, 3)
        Me.lblCounter1.Name = "lblCounter1"
        Me.lblCounter1.Size = New System.Drawing.Size(100, 20)
        Me.lblCounter1.TabIndex = 1
        Me.lblCounter1.Text = "Counterweight Mass"
        Me.lblCounter1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbCounter1
        '
        Me.tbCounter1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbCounter1.Location = New System.Drawing.Point(3, 3)
        Me.tbCounter1.Name = "tbCounter1"
        Me.tbCounter1.Size = New System.Drawing.Size(100, 20)
        Me.tbCounter1.TabIndex = 2
        Me.tbCounter1.Text = "0"
        '
        'cbCounter1
        '
        Me.cbCounter1.DataSource = Me.BindingUnitCounter1
        Me.cbCounter1.DisplayMember = "unit_name"
        Me.cbCounter1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbCounter1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCounter1.FormattingEnabled = True
        Me.cbCounter1.Location = New System.Drawing.Point(3, 3)
        Me.cbCounter1.Name = "cbCounter1"
        Me.cbCounter1.Size = New System.Drawing.Size(121, 21)
        Me.cbCounter1.TabIndex = 3
        Me.cbCounter1.ValueMember = "conversion"
        '
        'lblCounter2
        '
        Me.lblCounter2.AutoSize = True
        Me.lblCounter2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCounter2.Location = New System.Drawing.Point(3, 3)
        Me.lblCounter2.Name = "lblCounter2"
        Me.lblCounter2.Size = New System.Drawing.Size(100, 20)
        Me.lblCounter2.TabIndex = 4
        Me.lblCounter2.Text = "Ascending Force"
        Me.lblCounter2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbCounter2
        '
        Me.tbCounter2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbCounter2.Location = New System.Drawing.Point(3, 3)
        Me.tbCounter2.Name = "tbCounter2"
        Me.tbCounter2.Size = New System.Drawing.Size(100, 20)
        Me.tbCounter2.TabIndex = 5
        Me.tbCounter2.Text = "0"
        '
        'cbCounter2
        '
        Me.cbCounter2.DataSource = Me.BindingUnitCounter2
        Me.cbCounter2.DisplayMember = "unit_name"
        Me.cbCounter2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbCounter2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCounter2.FormattingEnabled = True
        Me.cbCounter2.Location = New System.Drawing.Point(3, 3)
        Me.cbCounter2.Name = "cbCounter2"
        Me.cbCounter2.Size = New System.Drawing.Size(121, 21)
        Me.cbCounter2.TabIndex = 6
        Me.cbCounter2.ValueMember = "conversion"
        '
        'lblCounter3
        '
        Me.lblCounter3.AutoSize = True
        Me.lblCounter3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCounter3.Location = New System.Drawing.Point(3, 3)
        Me.lblCounter3.Name = "lblCounter3"
        Me.lblCounter3.Size = New System.Drawing.Size(100, 20)
        Me.lblCounter3.TabIndex = 7
        Me.lblCounter3.Text = "Descending Force"
        Me.lblCounter3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbCounter3
        '
        Me.tbCounter3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbCounter3.Location = New System.Drawing.Point(3, 3)
        Me.tbCounter3.Name = "tbCounter3"
        Me.tbCounter3.Size = New System.Drawing.Size(100, 20)
        Me.tbCounter3.TabIndex = 8
        Me.tbCounter3.Text = "0"
        '
        'cbCounter3
        '
        Me.cbCounter3.DataSource = Me.BindingUnitCounter3
        Me.cbCounter3.DisplayMember = "unit_name"
        Me.cbCounter3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbCounter3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCounter3.FormattingEnabled = True
        Me.cbCounter3.Location = New System.Drawing.Point(3, 3)
        Me.cbCounter3.Name = "cbCounter3"
        Me.cbCounter3.Size = New System.Drawing.Size(121, 21)
        Me.cbCounter3.TabIndex = 9
        Me.cbCounter3.ValueMember = "conversion"
        '
        'SplitContainerMechTran
        '
        Me.SplitContainerMechTran.Panel1.Controls.Add(Me.tlpMechanism)
        Me.SplitContainerMechTran.Panel2.Controls.Add(Me.tlpTransmission)
        Me.SplitContainerMechTran.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerMechTran.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainerMechTran.Name = "SplitContainerMechTran"
        Me.SplitContainerMechTran.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainerMechTran.Size = New System.Drawing.Size(780, 300)
        Me.SplitContainerMechTran.SplitterDistance = 150
        Me.SplitContainerMechTran.TabIndex = 1
        '
        'tlpMechanism
        '
        Me.tlpMechanism.ColumnCount = 4
        Me.tlpMechanism.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.tlpMechanism.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.tlpMechanism.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMechanism.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpMechanism.Controls.Add(Me.lblMechProp, 0, 0)
        Me.tlpMechanism.Controls.Add(Me.btnEffInfo, 3, 0)
        Me.tlpMechanism.Controls.Add(Me.lblLoad5, 0, 1)
        Me.tlpMechanism.Controls.Add(Me.tbLoad5, 1, 1)
        Me.tlpMechanism.Controls.Add(Me.cbLoad5, 2, 1)
        Me.tlpMechanism.Controls.Add(Me.btnForceMarginInfo, 3, 1)
        Me.tlpMechanism.Controls.Add(Me.lblLoad6, 0, 2)
        Me.tlpMechanism.Controls.Add(Me.tbLoad6, 1, 2)
        Me.tlpMechanism.Controls.Add(Me.cbLoad6, 2, 2)
        Me.tlpMechanism.Controls.Add(Me.btnInertia4, 3, 2)
        Me.tlpMechanism.Controls.Add(Me.lblLoad7, 0, 3)
        Me.tlpMechanism.Controls.Add(Me.tbLoad7, 1, 3)
        Me.tlpMechanism.Controls.Add(Me.cbLoad7, 2, 3)
        Me.tlpMechanism.Controls.Add(Me.btnInertia2, 3, 3)
        Me.tlpMechanism.Controls.Add(Me.lblLoad8, 0, 4)
        Me.tlpMechanism.Controls.Add(Me.tbLoad8, 1, 4)
        Me.tlpMechanism.SetColumnSpan(Me.lblMechProp, 3)
        Me.tlpMechanism.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpMechanism.Location = New System.Drawing.Point(3, 3)
        Me.tlpMechanism.Name = "tlpMechanism"
        Me.tlpMechanism.RowCount = 6
        Me.tlpMechanism.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpMechanism.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpMechanism.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpMechanism.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpMechanism.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpMechanism.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpMechanism.Size = New System.Drawing.Size(200, 100)
        Me.tlpMechanism.TabIndex = 0
        '
        'lblMechProp
        '
        Me.lblMechProp.AutoSize = True
        Me.lblMechProp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMechProp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblMechProp.Location = New System.Drawing.Point(3, 3)
        Me.lblMechProp.Name = "lblMechProp"
        Me.lblMechProp.Size = New System.Drawing.Size(100, 20)
        Me.lblMechProp.TabIndex = 0
        Me.lblMechProp.Text = "Mechanism"
        Me.lblMechProp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnEffInfo
        '
        Me.btnEffInfo.AutoSize = True
        Me.btnEffInfo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnEffInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnEffInfo.Location = New System.Drawing.Point(3, 3)
        Me.btnEffInfo.Name = "btnEffInfo"
        Me.btnEffInfo.Size = New System.Drawing.Size(75, 23)
        Me.btnEffInfo.TabIndex = 1
        Me.btnEffInfo.Text = "?"
        Me.btnEffInfo.UseVisualStyleBackColor = True
        '
        'lblLoad5
        '
        Me.lblLoad5.AutoSize = True
        Me.lblLoad5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLoad5.Location = New System.Drawing.Point(3, 3)
        Me.lblLoad5.Name = "lblLoad5"
        Me.lblLoad5.Size = New System.Drawing.Size(100, 20)
        Me.lblLoad5.TabIndex = 2
        Me.lblLoad5.Text = "Lead (unit/rev)"
        Me.lblLoad5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbLoad5
        '
        Me.tbLoad5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbLoad5.Location = New System.Drawing.Point(3, 3)
        Me.tbLoad5.MinimumValue = Double.Epsilon
        Me.tbLoad5.Name = "tbLoad5"
        Me.tbLoad5.Size = New System.Drawing.Size(100, 20)
        Me.tbLoad5.TabIndex = 3
        Me.tbLoad5.Text = "0"
        '
        'cbLoad5
        '
        Me.cbLoad5.DataSource = Me.BindingUnitLoad5
        Me.cbLoad5.DisplayMember = "unit_name"
        Me.cbLoad5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbLoad5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbLoad5.FormattingEnabled = True
        Me.cbLoad5.Location = New System.Drawing.Point(3, 3)
        Me.cbLoad5.Name = "cbLoad5"
        Me.cbLoad5.Size = New System.Drawing.Size(121, 21)
        Me.cbLoad5.TabIndex = 4
        Me.cbLoad5.ValueMember = "conversion"
        '
        'btnForceMarginInfo
        '
        Me.btnForceMarginInfo.AutoSize = True
        Me.btnForceMarginInfo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnForceMarginInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnForceMarginInfo.Location = New System.Drawing.Point(3, 3)
        Me.btnForceMarginInfo.Name = "btnForceMarginInfo"
        Me.btnForceMarginInfo.Size = New System.Drawing.Size(75, 23)
        Me.btnForceMarginInfo.TabIndex = 5
        Me.btnForceMarginInfo.Text = "?"
        Me.btnForceMarginInfo.UseVisualStyleBackColor = True
        Me.btnForceMarginInfo.Visible = False
        '
        'lblLoad6
        '
        Me.lblLoad6.AutoSize = True
        Me.lblLoad6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLoad6.Location = New System.Drawing.Point(3, 3)
        Me.lblLoad6.Name = "lblLoad6"
        Me.lblLoad6.Size = New System.Drawing.Size(100, 20)
        Me.lblLoad6.TabIndex = 6
        Me.lblLoad6.Text = "Slide Mass"
        Me.lblLoad6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbLoad6
        '
        Me.tbLoad6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbLoad6.Location = New System.Drawing.Point(3, 3)
        Me.tbLoad6.MinimumValue = 0
        Me.tbLoad6.Name = "tbLoad6"
        Me.tbLoad6.Size = New System.Drawing.Size(100, 20)
        Me.tbLoad6.TabIndex = 7
        Me.tbLoad6.Text = "0"
        '
        'cbLoad6
        '
        Me.cbLoad6.DataSource = Me.BindingUnitLoad6
        Me.cbLoad6.DisplayMember = "unit_name"
        Me.cbLoad6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbLoad6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbLoad6.FormattingEnabled = True
        Me.cbLoad6.Location = New System.Drawing.Point(3, 3)
        Me.cbLoad6.Name = "cbLoad6"
        Me.cbLoad6.Size = New System.Drawing.Size(121, 21)
        Me.cbLoad6.TabIndex = 8
        Me.cbLoad6.ValueMember = "conversion"
        '
        'btnInertia4
        '
        Me.btnInertia4.AutoSize = True
        Me.btnInertia4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnInertia4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnInertia4.Location = New System.Drawing.Point(3, 3)
        Me.btnInertia4.Name = "btnInertia4"
        Me.btnInertia4.Size = New System.Drawing.Size(75, 23)
        Me.btnInertia4.TabIndex = 9
        Me.btnInertia4.Text = "..."
        Me.btnInertia4.UseVisualStyleBackColor = True
        Me.btnInertia4.Visible = False
        '
        'lblLoad7
        '
        Me.lblLoad7.AutoSize = True
        Me.lblLoad7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLoad7.Location = New System.Drawing.Point(3, 3)
        Me.lblLoad7.Name = "lblLoad7"
        Me.lblLoad7.Size = New System.Drawing.Size(100, 20)
        Me.lblLoad7.TabIndex = 10
        Me.lblLoad7.Text = "Ball Screw Inertia"
        Me.lblLoad7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbLoad7
        '
        Me.tbLoad7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbLoad7.Location = New System.Drawing.Point(3, 3)
        Me.tbLoad7.MinimumValue = 0
        Me.tbLoad7.Name = "tbLoad7"
        Me.tbLoad7.Size = New System.Drawing.Size(100, 20)
        Me.tbLoad7.TabIndex = 11
        Me.tbLoad7.Text = "0"
        '
        'cbLoad7
        '
        Me.cbLoad7.DataSource = Me.BindingUnitLoad7
        Me.cbLoad7.DisplayMember = "unit_name"
        Me.cbLoad7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbLoad7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbLoad7.FormattingEnabled = True
        Me.cbLoad7.Location = New System.Drawing.Point(3, 3)
        Me.cbLoad7.Name = "cbLoad7"
        Me.cbLoad7.Size = New System.Drawing.Size(121, 21)
        Me.cbLoad7.TabIndex = 12
        Me.cbLoad7.ValueMember = "conversion"
        '
        'btnInertia2
        '
        Me.btnInertia2.AutoSize = True
        Me.btnInertia2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnInertia2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnInertia2.Location = New System.Drawing.Point(3, 3)
        Me.btnInertia2.Name = "btnInertia2"
        Me.btnInertia2.Size = New System.Drawing.Size(75, 23)
        Me.btnInertia2.TabIndex = 13
        Me.btnInertia2.Text = "..."
        Me.btnInertia2.UseVisualStyleBackColor = True
        '
        'lblLoad8
        '
        Me.lblLoad8.AutoSize = True
        Me.lblLoad8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLoad8.Location = New System.Drawing.Point(3, 3)
        Me.lblLoad8.Name = "lblLoad8"
        Me.lblLoad8.Size = New System.Drawing.Size(100, 20)
        Me.lblLoad8.TabIndex = 14
        Me.lblLoad8.Text = "Efficiency"
        Me.lblLoad8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbLoad8
        '
        Me.tbLoad8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbLoad8.Location = New System.Drawing.Point(3, 3)
        Me.tbLoad8.MaximumValue = 1
        Me.tbLoad8.MinimumValue = Double.Epsilon
        Me.tbLoad8.Name = "tbLoad8"
        Me.tbLoad8.Size = New System.Drawing.Size(100, 20)
        Me.tbLoad8.TabIndex = 15
        Me.tbLoad8.Text = "1"
        '
        'tlpTransmission
        '
        Me.tlpTransmission.ColumnCount = 4
        Me.tlpTransmission.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.tlpTransmission.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.tlpTransmission.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpTransmission.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpTransmission.Controls.Add(Me.lblTranProp, 0, 0)
        Me.tlpTransmission.Controls.Add(Me.btnTranCalc, 3, 0)
        Me.tlpTransmission.Controls.Add(Me.lblLoad9, 0, 1)
        Me.tlpTransmission.Controls.Add(Me.tbLoad9, 1, 1)
        Me.tlpTransmission.Controls.Add(Me.lblLoad10, 0, 2)
        Me.tlpTransmission.Controls.Add(Me.tbLoad10, 1, 2)
        Me.tlpTransmission.Controls.Add(Me.cbLoad10, 2, 2)
        Me.tlpTransmission.Controls.Add(Me.btnInertia3, 3, 2)
        Me.tlpTransmission.Controls.Add(Me.lblLoad11, 0, 3)
        Me.tlpTransmission.Controls.Add(Me.tbLoad11, 1, 3)
        Me.tlpTransmission.Controls.Add(Me.cbLoad11, 2, 3)
        Me.tlpTransmission.Controls.Add(Me.lblLoad12, 0, 4)
        Me.tlpTransmission.Controls.Add(Me.tbLoad12, 1, 4)
        Me.tlpTransmission.SetColumnSpan(Me.lblTranProp, 3)
        Me.tlpTransmission.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpTransmission.Location = New System.Drawing.Point(3, 3)
        Me.tlpTransmission.Name = "tlpTransmission"
        Me.tlpTransmission.RowCount = 6
        Me.tlpTransmission.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpTransmission.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpTransmission.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpTransmission.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpTransmission.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpTransmission.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpTransmission.Size = New System.Drawing.Size(200, 100)
        Me.tlpTransmission.TabIndex = 1
        '
        'lblTranProp
        '
        Me.lblTranProp.AutoSize = True
        Me.lblTranProp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTranProp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblTranProp.Location = New System.Drawing.Point(3, 3)
        Me.lblTranProp.Name = "lblTranProp"
        Me.lblTranProp.Size = New System.Drawing.Size(100, 20)
        Me.lblTranProp.TabIndex = 0
        Me.lblTranProp.Text = "Transmission"
        Me.lblTranProp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnTranCalc
        '
        Me.btnTranCalc.AutoSize = True
        Me.btnTranCalc.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnTranCalc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnTranCalc.Location = New System.Drawing.Point(3, 3)
        Me.btnTranCalc.Name = "btnTranCalc"
        Me.btnTranCalc.Size = New System.Drawing.Size(75, 23)
        Me.btnTranCalc.TabIndex = 1
        Me.btnTranCalc.Text = "..."
        Me.btnTranCalc.UseVisualStyleBackColor = True
        '
        'lblLoad9
        '
        Me.lblLoad9.AutoSize = True
        Me.lblLoad9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLoad9.Location = New System.Drawing.Point(3, 3)
        Me.lblLoad9.Name = "lblLoad9"
        Me.lblLoad9.Size = New System.Drawing.Size(100, 20)
        Me.lblLoad9.TabIndex = 2
        Me.lblLoad9.Text = "Gear Ratio"
        Me.lblLoad9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbLoad9
        '
        Me.tbLoad9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbLoad9.Location = New System.Drawing.Point(3, 3)
        Me.tbLoad9.MinimumValue = Double.Epsilon
        Me.tbLoad9.Name = "tbLoad9"
        Me.tbLoad9.Size = New System.Drawing.Size(100, 20)
        Me.tbLoad9.TabIndex = 3
        Me.tbLoad9.Text = "1"
        '
        'lblLoad10
        '
        Me.lblLoad10.AutoSize = True
        Me.lblLoad10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLoad10.Location = New System.Drawing.Point(3, 3)
        Me.lblLoad10.Name = "lblLoad10"
        Me.lblLoad10.Size = New System.Drawing.Size(100, 20)
        Me.lblLoad10.TabIndex = 4
        Me.lblLoad10.Text = "Transmission Inertia"
        Me.lblLoad10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbLoad10
        '
        Me.tbLoad10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbLoad10.Location = New System.Drawing.Point(3, 3)
        Me.tbLoad10.MinimumValue = 0
        Me.tbLoad10.Name = "tbLoad10"
        Me.tbLoad10.Size = New System.Drawing.Size(100, 20)
        Me.tbLoad10.TabIndex = 5
        Me.tbLoad10.Text = "0"
        '
        'cbLoad10
        '
        Me.cbLoad10.DataSource = Me.BindingUnitLoad10
        Me.cbLoad10.DisplayMember = "unit_name"
        Me.cbLoad10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbLoad10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbLoad10.FormattingEnabled = True
        Me.cbLoad10.Location = New System.Drawing.Point(3, 3)
        Me.cbLoad10.Name = "cbLoad10"
        Me.cbLoad10.Size = New System.Drawing.Size(121, 21)
        Me.cbLoad10.TabIndex = 6
        Me.cbLoad10.ValueMember = "conversion"
        '
        'btnInertia3
        '
        Me.btnInertia3.AutoSize = True
        Me.btnInertia3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnInertia3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnInertia3.Location = New System.Drawing.Point(3, 3)
        Me.btnInertia3.Name = "btnInertia3"
        Me.btnInertia3.Size = New System.Drawing.Size(75, 23)
        Me.btnInertia3.TabIndex = 7
        Me.btnInertia3.Text = "..."
        Me.btnInertia3.UseVisualStyleBackColor = True
        '
        'lblLoad11
        '
        Me.lblLoad11.AutoSize = True
        Me.lblLoad11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLoad11.Location = New System.Drawing.Point(3, 3)
        Me.lblLoad11.Name = "lblLoad11"
        Me.lblLoad11.Size = New System.Drawing.Size(100, 20)
        Me.lblLoad11.TabIndex = 8
        Me.lblLoad11.Text = "Added Torque"
        Me.lblLoad11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbLoad11
        '
        Me.tbLoad11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbLoad11.Location = New System.Drawing.Point(3, 3)
        Me.tbLoad11.Name = "tbLoad11"
        Me.tbLoad11.Size = New System.Drawing.Size(100, 20)
        Me.tbLoad11.TabIndex = 9
        Me.tbLoad11.Text = "0"
        '
        'cbLoad11
        '
        Me.cbLoad11.DataSource = Me.BindingUnitLoad11
        Me.cbLoad11.DisplayMember = "unit_name"
        Me.cbLoad11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbLoad11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbLoad11.FormattingEnabled = True
        Me.cbLoad11.Location = New System.Drawing.Point(3, 3)
        Me.cbLoad11.Name = "cbLoad11"
        Me.cbLoad11.Size = New System.Drawing.Size(121, 21)
        Me.cbLoad11.TabIndex = 10
        Me.cbLoad11.ValueMember = "conversion"
        '
        'lblLoad12
        '
        Me.lblLoad12.AutoSize = True
        Me.lblLoad12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLoad12.Location = New System.Drawing.Point(3, 3)
        Me.lblLoad12.Name = "lblLoad12"
        Me.lblLoad12.Size = New System.Drawing.Size(100, 20)
        Me.lblLoad12.TabIndex = 11
        Me.lblLoad12.Text = "Efficiency"
        Me.lblLoad12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbLoad12
        '
        Me.tbLoad12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbLoad12.Location = New System.Drawing.Point(3, 3)
        Me.tbLoad12.MaximumValue = 1
        Me.tbLoad12.MinimumValue = Double.Epsilon
        Me.tbLoad12.Name = "tbLoad12"
        Me.tbLoad12.Size = New System.Drawing.Size(100, 20)
        Me.tbLoad12.TabIndex = 12
        Me.tbLoad12.Text = "1"
        '
        'tpProfile
        '
        Me.tpProfile.Controls.Add(Me.ProfileSplitContainer)
        Me.tpProfile.Location = New System.Drawing.Point(3, 3)
        Me.tpProfile.Name = "tpProfile"
        Me.tpProfile.Padding = New System.Windows.Forms.Padding(3)
        Me.tpProfile.Size = New System.Drawing.Size(200, 100)
        Me.tpProfile.TabIndex = 2
        Me.tpProfile.Text = "Profile"
        Me.tpProfile.UseVisualStyleBackColor = True
        '
        'ProfileSplitContainer
        '
        Me.ProfileSplitContainer.Panel1.Controls.Add(Me.SplitContainer4)
        Me.ProfileSplitContainer.Panel2.Controls.Add(Me.TabControl3)
        Me.ProfileSplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProfileSplitContainer.Location = New System.Drawing.Point(3, 3)
        Me.ProfileSplitContainer.Name = "ProfileSplitContainer"
        Me.ProfileSplitContainer.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.ProfileSplitContainer.Panel2Collapsed = True
        Me.ProfileSplitContainer.Panel2MinSize = 70
        Me.ProfileSplitContainer.Size = New System.Drawing.Size(1184, 720)
        Me.ProfileSplitContainer.SplitterDistance = 640
        Me.ProfileSplitContainer.TabIndex = 0
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Panel1.Controls.Add(Me.ProfileTable)
        Me.SplitContainer4.Panel2.Controls.Add(Me.GraphGroupBox)
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer4.Name = "SplitContainer4"
        Me.SplitContainer4.Size = New System.Drawing.Size(1184, 640)
        Me.SplitContainer4.SplitterDistance = 560
        Me.SplitContainer4.TabIndex = 0
        '
        'ProfileTable
        '
        Me.ProfileTable.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProfileTable.Location = New System.Drawing.Point(3, 3)
        Me.ProfileTable.Name = "ProfileTable"
        Me.ProfileTable.Size = New System.Drawing.Size(200, 100)
        Me.ProfileTable.TabIndex = 0
        '
        'GraphGroupBox
        '
        Me.GraphGroupBox.Controls.Add(Me.ProfileChart)
        Me.GraphGroupBox.Controls.Add(Me.TableLayoutPanel3)
        Me.GraphGroupBox.Controls.Add(Me.gbProfileUnits)
        Me.GraphGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GraphGroupBox.Location = New System.Drawing.Point(3, 3)
        Me.GraphGroupBox.Name = "GraphGroupBox"
        Me.GraphGroupBox.Size = New System.Drawing.Size(200, 100)
        Me.GraphGroupBox.TabIndex = 1
        Me.GraphGroupBox.Text = "Profile"
        '
        'ProfileChart
        '
        ChartArea1.AxisX.Title = "Time (s)"
        ChartArea1.AxisY.Title = "Position (mm)"
        ChartArea1.AxisY2.Title = "Estimated Torque (Nm)"
        ChartArea1.Name = "ChartArea1"
        Me.ProfileChart.ChartAreas.Add(ChartArea1)
        Legend1.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Legend1.Name = "Legend1"
        Me.ProfileChart.Legends.Add(Legend1)
        Me.ProfileChart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProfileChart.Location = New System.Drawing.Point(3, 3)
        Me.ProfileChart.Name = "ProfileChart"
        Series1.BorderWidth = 2
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series1.Legend = "Legend1"
        Series1.Name = "Position"
        Me.ProfileChart.Series.Add(Series1)
        Series2.BorderWidth = 2
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series2.Legend = "Legend1"
        Series2.Name = "Velocity"
        Me.ProfileChart.Series.Add(Series2)
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series3.Enabled = False
        Series3.Legend = "Legend1"
        Series3.Name = "Acceleration"
        Me.ProfileChart.Series.Add(Series3)
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series4.Enabled = False
        Series4.Legend = "Legend1"
        Series4.Name = "Jerk"
        Me.ProfileChart.Series.Add(Series4)
        Series5.BorderWidth = 2
        Series5.ChartArea = "ChartArea1"
        Series5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series5.Legend = "Legend1"
        Series5.Name = "Torque"
        Series5.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.ProfileChart.Series.Add(Series5)
        Series6.ChartArea = "ChartArea1"
        Series6.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series6.Enabled = False
        Series6.Legend = "Legend1"
        Series6.Name = "Motor Speed"
        Me.ProfileChart.Series.Add(Series6)
        Me.ProfileChart.Size = New System.Drawing.Size(200, 100)
        Me.ProfileChart.TabIndex = 0
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 6
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66!))
        Me.TableLayoutPanel3.Controls.Add(Me.GraphButtonPos, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.GraphButtonVel, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.GraphButtonAcc, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.GraphButtonJerk, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.GraphButtonTor, 4, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.GraphButtonMSpeed, 5, 0)
        Me.TableLayoutPanel3.AutoSize = True
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel3.TabIndex = 1
        '
        'GraphButtonPos
        '
        Me.GraphButtonPos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GraphButtonPos.Image = Global.FensaTra.My.Resources.Resources.btnDown
        Me.GraphButtonPos.Location = New System.Drawing.Point(3, 3)
        Me.GraphButtonPos.Name = "GraphButtonPos"
        Me.GraphButtonPos.Size = New System.Drawing.Size(75, 23)
        Me.GraphButtonPos.TabIndex = 0
        Me.GraphButtonPos.Text = "Position"
        Me.GraphButtonPos.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.GraphButtonPos.UseVisualStyleBackColor = True
        '
        'GraphButtonVel
        '
        Me.GraphButtonVel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GraphButtonVel.Image = Global.FensaTra.My.Resources.Resources.btnDown
        Me.GraphButtonVel.Location = New System.Drawing.Point(3, 3)
        Me.GraphButtonVel.Name = "GraphButtonVel"
        Me.GraphButtonVel.Size = New System.Drawing.Size(75, 23)
        Me.GraphButtonVel.TabIndex = 1
        Me.GraphButtonVel.Text = "Velocity"
        Me.GraphButtonVel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.GraphButtonVel.UseVisualStyleBackColor = True
        '
        'GraphButtonAcc
        '
        Me.GraphButtonAcc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GraphButtonAcc.Image = Global.FensaTra.My.Resources.Resources.btnUp
        Me.GraphButtonAcc.Location = New System.Drawing.Point(3, 3)
        Me.GraphButtonAcc.Name = "GraphButtonAcc"
        Me.GraphButtonAcc.Size = New System.Drawing.Size(75, 23)
        Me.GraphButtonAcc.TabIndex = 2
        Me.GraphButtonAcc.Text = "Acceleration"
        Me.GraphButtonAcc.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.GraphButtonAcc.UseVisualStyleBackColor = True
        '
        'GraphButtonJerk
        '
        Me.GraphButtonJerk.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GraphButtonJerk.Image = Global.FensaTra.My.Resources.Resources.btnUp
        Me.GraphButtonJerk.Location = New System.Drawing.Point(3, 3)
        Me.GraphButtonJerk.Name = "GraphButtonJerk"
        Me.GraphButtonJerk.Size = New System.Drawing.Size(75, 23)
        Me.GraphButtonJerk.TabIndex = 3
        Me.GraphButtonJerk.Text = "Jerk"
        Me.GraphButtonJerk.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.GraphButtonJerk.UseVisualStyleBackColor = True
        '
        'GraphButtonTor
        '
        Me.GraphButtonTor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GraphButtonTor.Image = Global.FensaTra.My.Resources.Resources.btnDown
        Me.GraphButtonTor.Location = New System.Drawing.Point(3, 3)
        Me.GraphButtonTor.Name = "GraphButtonTor"
        Me.GraphButtonTor.Size = New System.Drawing.Size(75, 23)
        Me.GraphButtonTor.TabIndex = 4
        Me.GraphButtonTor.Text = "Est. Torque"
        Me.GraphButtonTor.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.GraphButtonTor.UseVisualStyleBackColor = True
        '
        'GraphButtonMSpeed
        '
        Me.GraphButtonMSpeed.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GraphButtonMSpeed.Image = Global.FensaTra.My.Resources.Resources.btnUp
        Me.GraphButtonMSpeed.Location = New System.Drawing.Point(3, 3)
        Me.GraphButtonMSpeed.Name = "GraphButtonMSpeed"
        Me.GraphButtonMSpeed.Size = New System.Drawing.Size(75, 23)
        Me.GraphButtonMSpeed.TabIndex = 5
        Me.GraphButtonMSpeed.Text = "Motor Speed"
        Me.GraphButtonMSpeed.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.GraphButtonMSpeed.UseVisualStyleBackColor = True
        '
        'gbProfileUnits
        '
        Me.gbProfileUnits.Controls.Add(Me.TableLayoutPanel5)
        Me.gbProfileUnits.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.gbProfileUnits.Location = New System.Drawing.Point(3, 3)
        Me.gbProfileUnits.Name = "gbProfileUnits"
        Me.gbProfileUnits.Size = New System.Drawing.Size(500, 50)
        Me.gbProfileUnits.TabIndex = 2
        Me.gbProfileUnits.Text = "Units"
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 3
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel5.Controls.Add(Me.cbProfileLength, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.cbProfileTorque, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.cbProfileTime, 2, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel5.TabIndex = 0
        '
        'cbProfileLength
        '
        Me.cbProfileLength.DataSource = Me.BindingUnitProfile2
        Me.cbProfileLength.DisplayMember = "unit_name"
        Me.cbProfileLength.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbProfileLength.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbProfileLength.FormattingEnabled = True
        Me.cbProfileLength.Location = New System.Drawing.Point(3, 3)
        Me.cbProfileLength.Name = "cbProfileLength"
        Me.cbProfileLength.Size = New System.Drawing.Size(121, 21)
        Me.cbProfileLength.TabIndex = 0
        Me.cbProfileLength.ValueMember = "conversion"
        '
        'cbProfileTorque
        '
        Me.cbProfileTorque.DataSource = Me.BindingUnitProfile1
        Me.cbProfileTorque.DisplayMember = "unit_name"
        Me.cbProfileTorque.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbProfileTorque.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbProfileTorque.FormattingEnabled = True
        Me.cbProfileTorque.Location = New System.Drawing.Point(3, 3)
        Me.cbProfileTorque.Name = "cbProfileTorque"
        Me.cbProfileTorque.Size = New System.Drawing.Size(121, 21)
        Me.cbProfileTorque.TabIndex = 1
        Me.cbProfileTorque.ValueMember = "conversion"
        '
        'cbProfileTime
        '
        Me.cbProfileTime.DataSource = Me.BindingUnitProfile3
        Me.cbProfileTime.DisplayMember = "unit_name"
        Me.cbProfileTime.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbProfileTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbProfileTime.FormattingEnabled = True
        Me.cbProfileTime.Location = New System.Drawing.Point(3, 3)
        Me.cbProfileTime.Name = "cbProfileTime"
        Me.cbProfileTime.Size = New System.Drawing.Size(121, 21)
        Me.cbProfileTime.TabIndex = 2
        Me.cbProfileTime.ValueMember = "conversion"
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.tpCSV)
        Me.TabControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl3.Location = New System.Drawing.Point(3, 3)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(200, 100)
        Me.TabControl3.TabIndex = 1
        '
        'tpCSV
        '
        Me.tpCSV.Controls.Add(Me.TableLayoutPanel16)
        Me.tpCSV.Location = New System.Drawing.Point(3, 3)
        Me.tpCSV.Name = "tpCSV"
        Me.tpCSV.Padding = New System.Windows.Forms.Padding(3)
        Me.tpCSV.Size = New System.Drawing.Size(200, 100)
        Me.tpCSV.TabIndex = 0
        Me.tpCSV.Text = "CSV Profile"
        Me.tpCSV.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel16
        '
        Me.TableLayoutPanel16.ColumnCount = 5
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel16.Controls.Add(Me.lblCSVFile, 0, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.tbCSVFile, 1, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.btnFindCSV, 2, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.btnUseCSV, 3, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.btnRemoveCSV, 4, 0)
        Me.TableLayoutPanel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel16.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel16.Name = "TableLayoutPanel16"
        Me.TableLayoutPanel16.RowCount = 1
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel16.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel16.TabIndex = 0
        '
        'lblCSVFile
        '
        Me.lblCSVFile.AutoSize = True
        Me.lblCSVFile.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCSVFile.Location = New System.Drawing.Point(3, 3)
        Me.lblCSVFile.Name = "lblCSVFile"
        Me.lblCSVFile.Size = New System.Drawing.Size(100, 20)
        Me.lblCSVFile.TabIndex = 0
        Me.lblCSVFile.Text = "CSV file"
        Me.lblCSVFile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbCSVFile
        '
        Me.tbCSVFile.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbCSVFile.Location = New System.Drawing.Point(3, 3)
        Me.tbCSVFile.Name = "tbCSVFile"
        Me.tbCSVFile.Size = New System.Drawing.Size(100, 20)
        Me.tbCSVFile.TabIndex = 1
        '
        'btnFindCSV
        '
        Me.btnFindCSV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnFindCSV.Location = New System.Drawing.Point(3, 3)
        Me.btnFindCSV.Name = "btnFindCSV"
        Me.btnFindCSV.Size = New System.Drawing.Size(75, 23)
        Me.btnFindCSV.TabIndex = 2
        Me.btnFindCSV.Text = "Find..."
        Me.btnFindCSV.UseVisualStyleBackColor = True
        '
        'btnUseCSV
        '
        Me.btnUseCSV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUseCSV.Location = New System.Drawing.Point(3, 3)
        Me.btnUseCSV.Name = "btnUseCSV"
        Me.btnUseCSV.Size = New System.Drawing.Size(75, 23)
        Me.btnUseCSV.TabIndex = 3
        Me.btnUseCSV.Text = "Use"
        Me.btnUseCSV.UseVisualStyleBackColor = True
        '
        'btnRemoveCSV
        '
        Me.btnRemoveCSV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRemoveCSV.Location = New System.Drawing.Point(3, 3)
        Me.btnRemoveCSV.Name = "btnRemoveCSV"
        Me.btnRemoveCSV.Size = New System.Drawing.Size(75, 23)
        Me.btnRemoveCSV.TabIndex = 4
        Me.btnRemoveCSV.Text = "Remove"
        Me.btnRemoveCSV.UseVisualStyleBackColor = True
        '
        'tpResult
        '
        Me.tpResult.Controls.Add(Me.MotorResultDataTable)
        Me.tpResult.Controls.Add(Me.noMotorLabel)
        Me.tpResult.Controls.Add(Me.tlpResultsFilters)
        Me.tpResult.Location = New System.Drawing.Point(3, 3)
        Me.tpResult.Name = "tpResult"
        Me.tpResult.Padding = New System.Windows.Forms.Padding(3)
        Me.tpResult.Size = New System.Drawing.Size(200, 100)
        Me.tpResult.TabIndex = 3
        Me.tpResult.Text = "Sizing"
        Me.tpResult.UseVisualStyleBackColor = True
        '
        'MotorResultDataTable
        '
        Me.MotorResultDataTable.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PartnoColumn, Me.PowerColumn, Me.TrmsratColumn, Me.TrmsreqColumn, Me.TrmsfosColumn, Me.TmaxratColumn, Me.TmaxreqColumn, Me.TmaxfosColumn, Me.VrmsratColumn, Me.VrmsreqColumn, Me.VrmsfosColumn, Me.VmaxratColumn, Me.VmaxreqColumn, Me.VmaxfosColumn, Me.IratioratColumn, Me.IratioreqColumn, Me.IratiofosColumn, Me.costfactorColumn, Me.motorcostColumn, Me.mincostColumn, Me.MotorspidColumn, Me.motorid})
        Me.MotorResultDataTable.AllowUserToAddRows = False
        Me.MotorResultDataTable.AllowUserToDeleteRows = False
        Me.MotorResultDataTable.AutoGenerateColumns = False
        Me.MotorResultDataTable.DataSource = Me.DisplayTableBindingSource
        Me.MotorResultDataTable.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MotorResultDataTable.Location = New System.Drawing.Point(3, 3)
        Me.MotorResultDataTable.Name = "MotorResultDataTable"
        Me.MotorResultDataTable.ReadOnly = True
        Me.MotorResultDataTable.Size = New System.Drawing.Size(200, 100)
        Me.MotorResultDataTable.TabIndex = 0
        '
        'PartnoColumn
        '
        Me.PartnoColumn.DataPropertyName = "partno"
        Me.PartnoColumn.HeaderText = "Part Number"
        Me.PartnoColumn.ReadOnly = True
        Me.PartnoColumn.Name = "PartnoColumn"
        '
        'PowerColumn
        '
        Me.PowerColumn.DataPropertyName = "Power"
        Me.PowerColumn.HeaderText = "Power"
        Me.PowerColumn.ReadOnly = True
        Me.PowerColumn.Visible = False
        Me.PowerColumn.Name = "PowerColumn"
        '
        'TrmsratColumn
        '
        Me.TrmsratColumn.DataPropertyName = "trmsrat"
        Me.TrmsratColumn.HeaderText = "Rated Torque (Nm)"
        Me.TrmsratColumn.ReadOnly = True
        Me.TrmsratColumn.Name = "TrmsratColumn"
        '
        'TrmsreqColumn
        '
        Me.TrmsreqColumn.DataPropertyName = "trmsreq"
        Me.TrmsreqColumn.HeaderText = "Required Rated Torque (Nm)"
        Me.TrmsreqColumn.ReadOnly = True
        Me.TrmsreqColumn.Name = "TrmsreqColumn"
        '
        'TrmsfosColumn
        '
        Me.TrmsfosColumn.DataPropertyName = "trmsfos"
        Me.TrmsfosColumn.HeaderText = "Rated Torque FOS"
        Me.TrmsfosColumn.ReadOnly = True
        Me.TrmsfosColumn.Name = "TrmsfosColumn"
        '
        'TmaxratColumn
        '
        Me.TmaxratColumn.DataPropertyName = "tmaxrat"
        Me.TmaxratColumn.HeaderText = "Peak Torque (Nm)"
        Me.TmaxratColumn.ReadOnly = True
        Me.TmaxratColumn.Name = "TmaxratColumn"
        '
        'TmaxreqColumn
        '
        Me.TmaxreqColumn.DataPropertyName = "tmaxreq"
        Me.TmaxreqColumn.HeaderText = "Required Peak Torque (Nm)"
        Me.TmaxreqColumn.ReadOnly = True
        Me.TmaxreqColumn.Name = "TmaxreqColumn"
        '
        'TmaxfosColumn
        '
        Me.TmaxfosColumn.DataPropertyName = "tmaxfos"
        Me.TmaxfosColumn.HeaderText = "Peak Torque FOS"
        Me.TmaxfosColumn.ReadOnly = True
        Me.TmaxfosColumn.Name = "TmaxfosColumn"
        '
        'VrmsratColumn
        '
        Me.VrmsratColumn.DataPropertyName = "vrmsrat"
        Me.VrmsratColumn.HeaderText = "Rated Speed (RPM)"
        Me.VrmsratColumn.ReadOnly = True
        Me.VrmsratColumn.Name = "VrmsratColumn"
        '
        'VrmsreqColumn
        '
        Me.VrmsreqColumn.DataPropertyName = "vrmsreq"
        Me.VrmsreqColumn.HeaderText = "Required Rated Speed (RPM)"
        Me.VrmsreqColumn.ReadOnly = True
        Me.VrmsreqColumn.Name = "VrmsreqColumn"
        '
        'VrmsfosColumn
        '
        Me.VrmsfosColumn.DataPropertyName = "vrmsfos"
        Me.VrmsfosColumn.HeaderText = "Rated Speed FOS"
        Me.VrmsfosColumn.ReadOnly = True
        Me.VrmsfosColumn.Name = "VrmsfosColumn"
        '
        'VmaxratColumn
        '
        Me.VmaxratColumn.DataPropertyName = "vmaxrat"
        Me.VmaxratColumn.HeaderText = "Peak Speed (RPM)"
        Me.VmaxratColumn.ReadOnly = True
        Me.VmaxratColumn.Name = "VmaxratColumn"
        '
        'VmaxreqColumn
        '
        Me.VmaxreqColumn.DataPropertyName = "vmaxreq"
        Me.VmaxreqColumn.HeaderText = "Required Peak Speed (RPM)"
        Me.VmaxreqColumn.ReadOnly = True
        Me.VmaxreqColumn.Name = "VmaxreqColumn"
        '
        'VmaxfosColumn
        '
        Me.VmaxfosColumn.DataPropertyName = "vmaxfos"
        Me.VmaxfosColumn.HeaderText = "Peak Speed FOS"
        Me.VmaxfosColumn.ReadOnly = True
        Me.VmaxfosColumn.Name = "VmaxfosColumn"
        '
        'IratioratColumn
        '
        Me.IratioratColumn.DataPropertyName = "iratiorat"
        Me.IratioratColumn.HeaderText = "Allowable Inertia Ratio"
        Me.IratioratColumn.ReadOnly = True
        Me.IratioratColumn.Name = "IratioratColumn"
        '
        'IratioreqColumn
        '
        Me.IratioreqColumn.DataPropertyName = "iratioreq"
        Me.IratioreqColumn.HeaderText = "Inertia Ratio"
        Me.IratioreqColumn.ReadOnly = True
        Me.IratioreqColumn.Name = "IratioreqColumn"
        '
        'IratiofosColumn
        '
        Me.IratiofosColumn.DataPropertyName = "iratiofos"
        Me.IratiofosColumn.HeaderText = "Inertia Ratio FOS"
        Me.IratiofosColumn.ReadOnly = True
        Me.IratiofosColumn.Name = "IratiofosColumn"
        '
        'costfactorColumn
        '
        Me.costfactorColumn.DataPropertyName = "costfactor"
        Me.costfactorColumn.HeaderText = "Relative Cost"
        Me.costfactorColumn.ReadOnly = True
        Me.costfactorColumn.Name = "costfactorColumn"
        '
        'motorcostColumn
        '
        Me.motorcostColumn.DataPropertyName = "motorcost"
        Me.motorcostColumn.HeaderText = "Cost"
        Me.motorcostColumn.ReadOnly = True
        Me.motorcostColumn.Visible = False
        Me.motorcostColumn.Name = "motorcostColumn"
        '
        'mincostColumn
        '
        Me.mincostColumn.DataPropertyName = "mincost"
        Me.mincostColumn.HeaderText = "Minimum Cost"
        Me.mincostColumn.ReadOnly = True
        Me.mincostColumn.Visible = False
        Me.mincostColumn.Name = "mincostColumn"
        '
        'MotorspidColumn
        '
        Me.MotorspidColumn.DataPropertyName = "motorsp_id"
        Me.MotorspidColumn.HeaderText = "Motor ID"
        Me.MotorspidColumn.ReadOnly = True
        Me.MotorspidColumn.Visible = False
        Me.MotorspidColumn.Name = "MotorspidColumn"
        '
        'motorid
        '
        Me.motorid.DataPropertyName = "motorid"
        Me.motorid.HeaderText = "Series ID"
        Me.motorid.ReadOnly = True
        Me.motorid.Visible = False
        Me.motorid.Name = "motorid"
        '
        'noMotorLabel
        '
        Me.noMotorLabel.AutoSize = True
        Me.noMotorLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.noMotorLabel.ForeColor = System.Drawing.Color.Red
        Me.noMotorLabel.Location = New System.Drawing.Point(3, 3)
        Me.noMotorLabel.Name = "noMotorLabel"
        Me.noMotorLabel.Size = New System.Drawing.Size(100, 20)
        Me.noMotorLabel.TabIndex = 1
        Me.noMotorLabel.Text = "No motor meets the criteria."
        Me.noMotorLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.noMotorLabel.Visible = False
        '
        'tlpResultsFilters
        '
        Me.tlpResultsFilters.ColumnCount = 6
        Me.tlpResultsFilters.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpResultsFilters.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpResultsFilters.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.tlpResultsFilters.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.tlpResultsFilters.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpResultsFilters.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpResultsFilters.Controls.Add(Me.gbSeries, 0, 0)
        Me.tlpResultsFilters.Controls.Add(Me.Label1, 1, 0)
        Me.tlpResultsFilters.Controls.Add(Me.cbNameFilter, 2, 0)
        Me.tlpResultsFilters.Controls.Add(Me.ckVoltage, 3, 0)
        Me.tlpResultsFilters.Controls.Add(Me.cbVolFilter, 4, 0)
        Me.tlpResultsFilters.Controls.Add(Me.btnShowAllMotors, 5, 0)
        Me.tlpResultsFilters.Controls.Add(Me.ckFOSFilter, 1, 1)
        Me.tlpResultsFilters.Controls.Add(Me.tbRTFilterMin, 2, 1)
        Me.tlpResultsFilters.Controls.Add(Me.tbRTFilterMax, 3, 1)
        Me.tlpResultsFilters.Controls.Add(Me.ckBrake, 4, 1)
        Me.tlpResultsFilters.Controls.Add(Me.ResultsRefreshButton, 5, 1)
        Me.tlpResultsFilters.Controls.Add(Me.ckIRatioFilter, 1, 2)
        Me.tlpResultsFilters.Controls.Add(Me.tbIRatioFilter, 2, 2)
        Me.tlpResultsFilters.Controls.Add(Me.ckSpeedFilter, 3, 2)
        Me.tlpResultsFilters.Controls.Add(Me.ckSeal, 4, 2)
        Me.tlpResultsFilters.Controls.Add(Me.ckFOS, 1, 3)
        Me.tlpResultsFilters.Controls.Add(Me.ckAppData, 2, 3)
        Me.tlpResultsFilters.Controls.Add(Me.lblGearMotorDisclaimer, 3, 3)
        Me.tlpResultsFilters.SetRowSpan(Me.gbSeries, 4)
        Me.tlpResultsFilters.SetColumnSpan(Me.lblGearMotorDisclaimer, 3)
        Me.tlpResultsFilters.AutoSize = True
        Me.tlpResultsFilters.Dock = System.Windows.Forms.DockStyle.Top
        Me.tlpResultsFilters.Location = New System.Drawing.Point(3, 3)
        Me.tlpResultsFilters.Name = "tlpResultsFilters"
        Me.tlpResultsFilters.RowCount = 4
        Me.tlpResultsFilters.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpResultsFilters.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpResultsFilters.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpResultsFilters.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpResultsFilters.Size = New System.Drawing.Size(200, 100)
        Me.tlpResultsFilters.TabIndex = 2
        '
        'gbSeries
        '
        Me.gbSeries.Controls.Add(Me.TableLayoutPanel6)
        Me.gbSeries.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbSeries.Location = New System.Drawing.Point(3, 3)
        Me.gbSeries.Name = "gbSeries"
        Me.gbSeries.Size = New System.Drawing.Size(260, 130)
        Me.gbSeries.TabIndex = 0
        Me.gbSeries.Text = "Series"
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 2
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.ckS7, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.ckS7GB, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.ckSV, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.ckSIII, 1, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.ckSII, 0, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.ckSI, 1, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.ckSJ, 0, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.ckDD, 1, 3)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 4
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel6.TabIndex = 0
        '
        'ckS7
        '
        Me.ckS7.AutoSize = True
        Me.ckS7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckS7.Checked = True
        Me.ckS7.Location = New System.Drawing.Point(3, 3)
        Me.ckS7.Name = "ckS7"
        Me.ckS7.Size = New System.Drawing.Size(80, 17)
        Me.ckS7.TabIndex = 0
        Me.ckS7.Text = "Series 7"
        Me.ckS7.UseVisualStyleBackColor = True
        '
        'ckS7GB
        '
        Me.ckS7GB.AutoSize = True
        Me.ckS7GB.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckS7GB.Checked = True
        Me.ckS7GB.Location = New System.Drawing.Point(3, 3)
        Me.ckS7GB.Name = "ckS7GB"
        Me.ckS7GB.Size = New System.Drawing.Size(80, 17)
        Me.ckS7GB.TabIndex = 1
        Me.ckS7GB.Text = "Series 7 Gearmotor"
        Me.ckS7GB.UseVisualStyleBackColor = True
        '
        'ckSV
        '
        Me.ckSV.AutoSize = True
        Me.ckSV.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckSV.Checked = True
        Me.ckSV.Location = New System.Drawing.Point(3, 3)
        Me.ckSV.Name = "ckSV"
        Me.ckSV.Size = New System.Drawing.Size(80, 17)
        Me.ckSV.TabIndex = 2
        Me.ckSV.Text = "Series 5"
        Me.ckSV.UseVisualStyleBackColor = True
        '
        'ckSIII
        '
        Me.ckSIII.AutoSize = True
        Me.ckSIII.Location = New System.Drawing.Point(3, 3)
        Me.ckSIII.Name = "ckSIII"
        Me.ckSIII.Size = New System.Drawing.Size(80, 17)
        Me.ckSIII.TabIndex = 3
        Me.ckSIII.Text = "Series 3"
        Me.ckSIII.UseVisualStyleBackColor = True
        '
        'ckSII
        '
        Me.ckSII.AutoSize = True
        Me.ckSII.Location = New System.Drawing.Point(3, 3)
        Me.ckSII.Name = "ckSII"
        Me.ckSII.Size = New System.Drawing.Size(80, 17)
        Me.ckSII.TabIndex = 4
        Me.ckSII.Text = "Series 2"
        Me.ckSII.UseVisualStyleBackColor = True
        '
        'ckSI
        '
        Me.ckSI.AutoSize = True
        Me.ckSI.Location = New System.Drawing.Point(3, 3)
        Me.ckSI.Name = "ckSI"
        Me.ckSI.Size = New System.Drawing.Size(80, 17)
        Me.ckSI.TabIndex = 5
        Me.ckSI.Text = "Series 1"
        Me.ckSI.UseVisualStyleBackColor = True
        '
        'ckSJ
        '
        Me.ckSJ.AutoSize = True
        Me.ckSJ.Location = New System.Drawing.Point(3, 3)
        Me.ckSJ.Name = "ckSJ"
        Me.ckSJ.Size = New System.Drawing.Size(80, 17)
        Me.ckSJ.TabIndex = 6
        Me.ckSJ.Text = "Series J"
        Me.ckSJ.UseVisualStyleBackColor = True
        '
        'ckDD
        '
        Me.ckDD.AutoSize = True
        Me.ckDD.Location = New System.Drawing.Point(3, 3)
        Me.ckDD.Name = "ckDD"
        Me.ckDD.Size = New System.Drawing.Size(80, 17)
        Me.ckDD.TabIndex = 7
        Me.ckDD.Text = "Direct Drive"
        Me.ckDD.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(3, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Model"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbNameFilter
        '
        Me.cbNameFilter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbNameFilter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNameFilter.FormattingEnabled = True
        Me.cbNameFilter.Location = New System.Drawing.Point(3, 3)
        Me.cbNameFilter.Name = "cbNameFilter"
        Me.cbNameFilter.Size = New System.Drawing.Size(121, 21)
        Me.cbNameFilter.TabIndex = 2
        '
        'ckVoltage
        '
        Me.ckVoltage.AutoSize = True
        Me.ckVoltage.Location = New System.Drawing.Point(3, 3)
        Me.ckVoltage.Name = "ckVoltage"
        Me.ckVoltage.Size = New System.Drawing.Size(80, 17)
        Me.ckVoltage.TabIndex = 3
        Me.ckVoltage.Text = "Voltage"
        Me.ckVoltage.UseVisualStyleBackColor = True
        '
        'cbVolFilter
        '
        Me.cbVolFilter.DataSource = Me.BindingSourceVoltageFilter
        Me.cbVolFilter.DisplayMember = "voltage_string"
        Me.cbVolFilter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbVolFilter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbVolFilter.Enabled = False
        Me.cbVolFilter.FormattingEnabled = True
        Me.cbVolFilter.Location = New System.Drawing.Point(3, 3)
        Me.cbVolFilter.Name = "cbVolFilter"
        Me.cbVolFilter.Size = New System.Drawing.Size(121, 21)
        Me.cbVolFilter.TabIndex = 4
        Me.cbVolFilter.ValueMember = "voltage_id"
        '
        'btnShowAllMotors
        '
        Me.btnShowAllMotors.AutoSize = True
        Me.btnShowAllMotors.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnShowAllMotors.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnShowAllMotors.Location = New System.Drawing.Point(3, 3)
        Me.btnShowAllMotors.Name = "btnShowAllMotors"
        Me.btnShowAllMotors.Size = New System.Drawing.Size(75, 23)
        Me.btnShowAllMotors.TabIndex = 5
        Me.btnShowAllMotors.Text = "Show All Motors"
        Me.btnShowAllMotors.UseVisualStyleBackColor = True
        '
        'ckFOSFilter
        '
        Me.ckFOSFilter.AutoSize = True
        Me.ckFOSFilter.Location = New System.Drawing.Point(3, 3)
        Me.ckFOSFilter.Name = "ckFOSFilter"
        Me.ckFOSFilter.Size = New System.Drawing.Size(80, 17)
        Me.ckFOSFilter.TabIndex = 6
        Me.ckFOSFilter.Text = "Torque FOS (Min - Max)"
        Me.ckFOSFilter.UseVisualStyleBackColor = True
        '
        'tbRTFilterMin
        '
        Me.tbRTFilterMin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbRTFilterMin.Location = New System.Drawing.Point(3, 3)
        Me.tbRTFilterMin.Name = "tbRTFilterMin"
        Me.tbRTFilterMin.Size = New System.Drawing.Size(100, 20)
        Me.tbRTFilterMin.TabIndex = 7
        Me.tbRTFilterMin.Text = "1"
        '
        'tbRTFilterMax
        '
        Me.tbRTFilterMax.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbRTFilterMax.Location = New System.Drawing.Point(3, 3)
        Me.tbRTFilterMax.Name = "tbRTFilterMax"
        Me.tbRTFilterMax.Size = New System.Drawing.Size(100, 20)
        Me.tbRTFilterMax.TabIndex = 8
        Me.tbRTFilterMax.Text = "10"
        '
        'ckBrake
        '
        Me.ckBrake.AutoSize = True
        Me.ckBrake.Location = New System.Drawing.Point(3, 3)
        Me.ckBrake.Name = "ckBrake"
        Me.ckBrake.Size = New System.Drawing.Size(80, 17)
        Me.ckBrake.TabIndex = 9
        Me.ckBrake.Text = "Brake"
        Me.ckBrake.UseVisualStyleBackColor = True
        '
        'ResultsRefreshButton
        '
        Me.ResultsRefreshButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ResultsRefreshButton.Location = New System.Drawing.Point(3, 3)
        Me.ResultsRefreshButton.Name = "ResultsRefreshButton"
        Me.ResultsRefreshButton.Size = New System.Drawing.Size(75, 23)
        Me.ResultsRefreshButton.TabIndex = 10
        Me.ResultsRefreshButton.Text = "Refresh"
        Me.ResultsRefreshButton.UseVisualStyleBackColor = True
        '
        'ckIRatioFilter
        '
        Me.ckIRatioFilter.AutoSize = True
        Me.ckIRatioFilter.Location = New System.Drawing.Point(3, 3)
        Me.ckIRatioFilter.Name = "ckIRatioFilter"
        Me.ckIRatioFilter.Size = New System.Drawing.Size(80, 17)
        Me.ckIRatioFilter.TabIndex = 11
        Me.ckIRatioFilter.Text = "Max Inertia Ratio"
        Me.ckIRatioFilter.UseVisualStyleBackColor = True
        '
        'tbIRatioFilter
        '
        Me.tbIRatioFilter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbIRatioFilter.Location = New System.Drawing.Point(3, 3)
        Me.tbIRatioFilter.Name = "tbIRatioFilter"
        Me.tbIRatioFilter.Size = New System.Drawing.Size(100, 20)
        Me.tbIRatioFilter.TabIndex = 12
        Me.tbIRatioFilter.Text = "10"
        '
        'ckSpeedFilter
        '
        Me.ckSpeedFilter.AutoSize = True
        Me.ckSpeedFilter.Location = New System.Drawing.Point(3, 3)
        Me.ckSpeedFilter.Name = "ckSpeedFilter"
        Me.ckSpeedFilter.Size = New System.Drawing.Size(80, 17)
        Me.ckSpeedFilter.TabIndex = 13
        Me.ckSpeedFilter.Text = "Within Speed Rating"
        Me.ckSpeedFilter.UseVisualStyleBackColor = True
        '
        'ckSeal
        '
        Me.ckSeal.AutoSize = True
        Me.ckSeal.Location = New System.Drawing.Point(3, 3)
        Me.ckSeal.Name = "ckSeal"
        Me.ckSeal.Size = New System.Drawing.Size(80, 17)
        Me.ckSeal.TabIndex = 14
        Me.ckSeal.Text = "Oil Seal"
        Me.ckSeal.UseVisualStyleBackColor = True
        '
        'ckFOS
        '
        Me.ckFOS.AutoSize = True
        Me.ckFOS.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckFOS.Checked = True
        Me.ckFOS.Location = New System.Drawing.Point(3, 3)
        Me.ckFOS.Name = "ckFOS"
        Me.ckFOS.Size = New System.Drawing.Size(80, 17)
        Me.ckFOS.TabIndex = 15
        Me.ckFOS.Text = "Show FOS"
        Me.ckFOS.UseVisualStyleBackColor = True
        '
        'ckAppData
        '
        Me.ckAppData.AutoSize = True
        Me.ckAppData.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckAppData.Checked = True
        Me.ckAppData.Location = New System.Drawing.Point(3, 3)
        Me.ckAppData.Name = "ckAppData"
        Me.ckAppData.Size = New System.Drawing.Size(80, 17)
        Me.ckAppData.TabIndex = 16
        Me.ckAppData.Text = "Show Required Values"
        Me.ckAppData.UseVisualStyleBackColor = True
        '
        'lblGearMotorDisclaimer
        '
        Me.lblGearMotorDisclaimer.AutoSize = True
        Me.lblGearMotorDisclaimer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblGearMotorDisclaimer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblGearMotorDisclaimer.ForeColor = System.Drawing.Color.Blue
        Me.lblGearMotorDisclaimer.Location = New System.Drawing.Point(3, 3)
        Me.lblGearMotorDisclaimer.Name = "lblGearMotorDisclaimer"
        Me.lblGearMotorDisclaimer.Size = New System.Drawing.Size(100, 20)
        Me.lblGearMotorDisclaimer.TabIndex = 17
        Me.lblGearMotorDisclaimer.Text = "Gearmotor note (click)"
        Me.lblGearMotorDisclaimer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tpDetail
        '
        Me.tpDetail.Controls.Add(Me.SplitContainer2)
        Me.tpDetail.Location = New System.Drawing.Point(3, 3)
        Me.tpDetail.Name = "tpDetail"
        Me.tpDetail.Padding = New System.Windows.Forms.Padding(3)
        Me.tpDetail.Size = New System.Drawing.Size(200, 100)
        Me.tpDetail.TabIndex = 4
        Me.tpDetail.Text = "Motor Details"
        Me.tpDetail.UseVisualStyleBackColor = True
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.TableLayoutPanel10)
        Me.SplitContainer2.Panel2.Controls.Add(Me.SplitContainer12)
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Size = New System.Drawing.Size(1184, 700)
        Me.SplitContainer2.SplitterDistance = 460
        Me.SplitContainer2.TabIndex = 0
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.ColumnCount = 2
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.Label3, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.DetailsMotorComboBox, 1, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.DetailsDriveComboBox, 1, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.Label19, 0, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.DetailsOption4ComboBox, 1, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.gbSelectedMotor, 0, 3)
        Me.TableLayoutPanel10.SetColumnSpan(Me.gbSelectedMotor, 2)
        Me.TableLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 4
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel10.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Location = New System.Drawing.Point(3, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 20)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Motor"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DetailsMotorComboBox
        '
        Me.DetailsMotorComboBox.DataSource = Me.SelectedMotorBindingSource
        Me.DetailsMotorComboBox.DisplayMember = "motorsp_name"
        Me.DetailsMotorComboBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DetailsMotorComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DetailsMotorComboBox.FormattingEnabled = True
        Me.DetailsMotorComboBox.Location = New System.Drawing.Point(3, 3)
        Me.DetailsMotorComboBox.Name = "DetailsMotorComboBox"
        Me.DetailsMotorComboBox.Size = New System.Drawing.Size(121, 21)
        Me.DetailsMotorComboBox.TabIndex = 1
        Me.DetailsMotorComboBox.ValueMember = "motorsp_id"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Location = New System.Drawing.Point(3, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Servopack"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DetailsDriveComboBox
        '
        Me.DetailsDriveComboBox.DataSource = Me.DriveBindingSource
        Me.DetailsDriveComboBox.DisplayMember = "servosp_name"
        Me.DetailsDriveComboBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DetailsDriveComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DetailsDriveComboBox.FormattingEnabled = True
        Me.DetailsDriveComboBox.Location = New System.Drawing.Point(3, 3)
        Me.DetailsDriveComboBox.Name = "DetailsDriveComboBox"
        Me.DetailsDriveComboBox.Size = New System.Drawing.Size(121, 21)
        Me.DetailsDriveComboBox.TabIndex = 3
        Me.DetailsDriveComboBox.ValueMember = "servosp_id"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label19.Location = New System.Drawing.Point(3, 3)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(100, 20)
        Me.Label19.TabIndex = 4
        Me.Label19.Text = "Voltage"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DetailsOption4ComboBox
        '
        Me.DetailsOption4ComboBox.DataSource = Me.DriveBindingSourceVoltage
        Me.DetailsOption4ComboBox.DisplayMember = "voltage_string"
        Me.DetailsOption4ComboBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DetailsOption4ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DetailsOption4ComboBox.FormattingEnabled = True
        Me.DetailsOption4ComboBox.Location = New System.Drawing.Point(3, 3)
        Me.DetailsOption4ComboBox.Name = "DetailsOption4ComboBox"
        Me.DetailsOption4ComboBox.Size = New System.Drawing.Size(121, 21)
        Me.DetailsOption4ComboBox.TabIndex = 5
        Me.DetailsOption4ComboBox.ValueMember = "voltage_id"
        '
        'gbSelectedMotor
        '
        Me.gbSelectedMotor.AutoSize = True
        Me.gbSelectedMotor.Controls.Add(Me.tlpDetails)
        Me.gbSelectedMotor.Dock = System.Windows.Forms.DockStyle.Top
        Me.gbSelectedMotor.Location = New System.Drawing.Point(3, 3)
        Me.gbSelectedMotor.Name = "gbSelectedMotor"
        Me.gbSelectedMotor.Size = New System.Drawing.Size(200, 300)
        Me.gbSelectedMotor.TabIndex = 6
        Me.gbSelectedMotor.Text = "Selected Motor Details"
        '
        'tlpDetails
        '
        Me.tlpDetails.ColumnCount = 3
        Me.tlpDetails.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpDetails.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpDetails.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpDetails.Controls.Add(Me.lblMotorTitle, 1, 0)
        Me.tlpDetails.Controls.Add(Me.lblApplicationTitle, 2, 0)
        Me.tlpDetails.Controls.Add(Me.lblMotorTitlePartNo, 0, 1)
        Me.tlpDetails.Controls.Add(Me.lblMotorVal1, 1, 1)
        Me.tlpDetails.Controls.Add(Me.lblMotorTitleVoltage, 0, 2)
        Me.tlpDetails.Controls.Add(Me.lblMotorVal3, 1, 2)
        Me.tlpDetails.Controls.Add(Me.lblMotorTitleIP, 0, 3)
        Me.tlpDetails.Controls.Add(Me.lblMotorVal4, 1, 3)
        Me.tlpDetails.Controls.Add(Me.lblMotorTitlePower, 0, 4)
        Me.tlpDetails.Controls.Add(Me.lblMotorVal5, 1, 4)
        Me.tlpDetails.Controls.Add(Me.lblMotorTitleRatT, 0, 5)
        Me.tlpDetails.Controls.Add(Me.lblMotorVal6, 1, 5)
        Me.tlpDetails.Controls.Add(Me.lblAppVal6, 2, 5)
        Me.tlpDetails.Controls.Add(Me.lblMotorTitleMaxT, 0, 6)
        Me.tlpDetails.Controls.Add(Me.lblMotorVal7, 1, 6)
        Me.tlpDetails.Controls.Add(Me.lblAppVal7, 2, 6)
        Me.tlpDetails.Controls.Add(Me.lblMotorTitleRatI, 0, 7)
        Me.tlpDetails.Controls.Add(Me.lblMotorVal8, 1, 7)
        Me.tlpDetails.Controls.Add(Me.lblMotorTitleMaxI, 0, 8)
        Me.tlpDetails.Controls.Add(Me.lblMotorVal9, 1, 8)
        Me.tlpDetails.Controls.Add(Me.lblMotorTitleRatV, 0, 9)
        Me.tlpDetails.Controls.Add(Me.lblMotorVal10, 1, 9)
        Me.tlpDetails.Controls.Add(Me.lblAppVal10, 2, 9)
        Me.tlpDetails.Controls.Add(Me.lblMotorTitleMaxV, 0, 10)
        Me.tlpDetails.Controls.Add(Me.lblMotorVal11, 1, 10)
        Me.tlpDetails.Controls.Add(Me.lblAppVal11, 2, 10)
        Me.tlpDetails.Controls.Add(Me.lblMotorTitleTorC, 0, 11)
        Me.tlpDetails.Controls.Add(Me.lblMotorVal12, 1, 11)
        Me.tlpDetails.Controls.Add(Me.lblMotorTitleJRot, 0, 12)
        Me.tlpDetails.Controls.Add(Me.lblMotorVal13, 1, 12)
        Me.tlpDetails.Controls.Add(Me.lblMotorTitlePRate, 0, 13)
        Me.tlpDetails.Controls.Add(Me.lblMotorVal14, 1, 13)
        Me.tlpDetails.Controls.Add(Me.lblMotorTitleAccel, 0, 14)
        Me.tlpDetails.Controls.Add(Me.lblMotorVal15, 1, 14)
        Me.tlpDetails.Controls.Add(Me.lblMotorTitleRatJRot, 0, 15)
        Me.tlpDetails.Controls.Add(Me.lblMotorVal16, 1, 15)
        Me.tlpDetails.Controls.Add(Me.lblAppVal16, 2, 15)
        Me.tlpDetails.Controls.Add(Me.lblMotorTitleInertia, 0, 16)
        Me.tlpDetails.Controls.Add(Me.lblAppVal17, 2, 16)
        Me.tlpDetails.AutoSize = True
        Me.tlpDetails.Dock = System.Windows.Forms.DockStyle.Top
        Me.tlpDetails.Location = New System.Drawing.Point(3, 3)
        Me.tlpDetails.Name = "tlpDetails"
        Me.tlpDetails.RowCount = 18
        Me.tlpDetails.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpDetails.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpDetails.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpDetails.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpDetails.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpDetails.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpDetails.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpDetails.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpDetails.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpDetails.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpDetails.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpDetails.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpDetails.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpDetails.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpDetails.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpDetails.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpDetails.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpDetails.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpDetails.Size = New System.Drawing.Size(200, 100)
        Me.tlpDetails.TabIndex = 0
        '
        'lblMotorTitle
        '
        Me.lblMotorTitle.AutoSize = True
        Me.lblMotorTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMotorTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblMotorTitle.Location = New System.Drawing.Point(3, 3)
        Me.lblMotorTitle.Name = "lblMotorTitle"
        Me.lblMotorTitle.Size = New System.Drawing.Size(100, 20)
        Me.lblMotorTitle.TabIndex = 0
        Me.lblMotorTitle.Text = "Motor"
        Me.lblMotorTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblApplicationTitle
        '
        Me.lblApplicationTitle.AutoSize = True
        Me.lblApplicationTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblApplicationTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblApplicationTitle.Location = New System.Drawing.Point(3, 3)
        Me.lblApplicationTitle.Name = "lblApplicationTitle"
        Me.lblApplicationTitle.Size = New System.Drawing.Size(100, 20)
        Me.lblApplicationTitle.TabIndex = 1
        Me.lblApplicationTitle.Text = "Application"
        Me.lblApplicationTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMotorTitlePartNo
        '
        Me.lblMotorTitlePartNo.AutoSize = True
        Me.lblMotorTitlePartNo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMotorTitlePartNo.Location = New System.Drawing.Point(3, 3)
        Me.lblMotorTitlePartNo.Name = "lblMotorTitlePartNo"
        Me.lblMotorTitlePartNo.Size = New System.Drawing.Size(100, 20)
        Me.lblMotorTitlePartNo.TabIndex = 2
        Me.lblMotorTitlePartNo.Text = "Part Number"
        Me.lblMotorTitlePartNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMotorVal1
        '
        Me.lblMotorVal1.AutoSize = True
        Me.lblMotorVal1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMotorVal1.Location = New System.Drawing.Point(3, 3)
        Me.lblMotorVal1.Name = "lblMotorVal1"
        Me.lblMotorVal1.Size = New System.Drawing.Size(100, 20)
        Me.lblMotorVal1.TabIndex = 3
        Me.lblMotorVal1.Text = "--"
        Me.lblMotorVal1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMotorTitleVoltage
        '
        Me.lblMotorTitleVoltage.AutoSize = True
        Me.lblMotorTitleVoltage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMotorTitleVoltage.Location = New System.Drawing.Point(3, 3)
        Me.lblMotorTitleVoltage.Name = "lblMotorTitleVoltage"
        Me.lblMotorTitleVoltage.Size = New System.Drawing.Size(100, 20)
        Me.lblMotorTitleVoltage.TabIndex = 4
        Me.lblMotorTitleVoltage.Text = "Voltage"
        Me.lblMotorTitleVoltage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMotorVal3
        '
        Me.lblMotorVal3.AutoSize = True
        Me.lblMotorVal3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMotorVal3.Location = New System.Drawing.Point(3, 3)
        Me.lblMotorVal3.Name = "lblMotorVal3"
        Me.lblMotorVal3.Size = New System.Drawing.Size(100, 20)
        Me.lblMotorVal3.TabIndex = 5
        Me.lblMotorVal3.Text = "--"
        Me.lblMotorVal3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMotorTitleIP
        '
        Me.lblMotorTitleIP.AutoSize = True
        Me.lblMotorTitleIP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMotorTitleIP.Location = New System.Drawing.Point(3, 3)
        Me.lblMotorTitleIP.Name = "lblMotorTitleIP"
        Me.lblMotorTitleIP.Size = New System.Drawing.Size(100, 20)
        Me.lblMotorTitleIP.TabIndex = 6
        Me.lblMotorTitleIP.Text = "Protection"
        Me.lblMotorTitleIP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMotorVal4
        '
        Me.lblMotorVal4.AutoSize = True
        Me.lblMotorVal4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMotorVal4.Location = New System.Drawing.Point(3, 3)
        Me.lblMotorVal4.Name = "lblMotorVal4"
        Me.lblMotorVal4.Size = New System.Drawing.Size(100, 20)
        Me.lblMotorVal4.TabIndex = 7
        Me.lblMotorVal4.Text = "--"
        Me.lblMotorVal4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMotorTitlePower
        '
        Me.lblMotorTitlePower.AutoSize = True
        Me.lblMotorTitlePower.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMotorTitlePower.Location = New System.Drawing.Point(3, 3)
        Me.lblMotorTitlePower.Name = "lblMotorTitlePower"
        Me.lblMotorTitlePower.Size = New System.Drawing.Size(100, 20)
        Me.lblMotorTitlePower.TabIndex = 8
        Me.lblMotorTitlePower.Text = "Power"
        Me.lblMotorTitlePower.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMotorVal5
        '
        Me.lblMotorVal5.AutoSize = True
        Me.lblMotorVal5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMotorVal5.Location = New System.Drawing.Point(3, 3)
        Me.lblMotorVal5.Name = "lblMotorVal5"
        Me.lblMotorVal5.Size = New System.Drawing.Size(100, 20)
        Me.lblMotorVal5.TabIndex = 9
        Me.lblMotorVal5.Text = "--"
        Me.lblMotorVal5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMotorTitleRatT
        '
        Me.lblMotorTitleRatT.AutoSize = True
        Me.lblMotorTitleRatT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMotorTitleRatT.Location = New System.Drawing.Point(3, 3)
        Me.lblMotorTitleRatT.Name = "lblMotorTitleRatT"
        Me.lblMotorTitleRatT.Size = New System.Drawing.Size(100, 20)
        Me.lblMotorTitleRatT.TabIndex = 10
        Me.lblMotorTitleRatT.Text = "Rated Torque"
        Me.lblMotorTitleRatT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMotorVal6
        '
        Me.lblMotorVal6.AutoSize = True
        Me.lblMotorVal6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMotorVal6.Location = New System.Drawing.Point(3, 3)
        Me.lblMotorVal6.Name = "lblMotorVal6"
        Me.lblMotorVal6.Size = New System.Drawing.Size(100, 20)
        Me.lblMotorVal6.TabIndex = 11
        Me.lblMotorVal6.Text = "--"
        Me.lblMotorVal6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAppVal6
        '
        Me.lblAppVal6.AutoSize = True
        Me.lblAppVal6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAppVal6.Location = New System.Drawing.Point(3, 3)
        Me.lblAppVal6.Name = "lblAppVal6"
        Me.lblAppVal6.Size = New System.Drawing.Size(100, 20)
        Me.lblAppVal6.TabIndex = 12
        Me.lblAppVal6.Text = "--"
        Me.lblAppVal6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMotorTitleMaxT
        '
        Me.lblMotorTitleMaxT.AutoSize = True
        Me.lblMotorTitleMaxT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMotorTitleMaxT.Location = New System.Drawing.Point(3, 3)
        Me.lblMotorTitleMaxT.Name = "lblMotorTitleMaxT"
        Me.lblMotorTitleMaxT.Size = New System.Drawing.Size(100, 20)
        Me.lblMotorTitleMaxT.TabIndex = 13
        Me.lblMotorTitleMaxT.Text = "Max Torque"
        Me.lblMotorTitleMaxT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMotorVal7
        '
        Me.lblMotorVal7.AutoSize = True
        Me.lblMotorVal7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMotorVal7.Location = New System.Drawing.Point(3, 3)
        Me.lblMotorVal7.Name = "lblMotorVal7"
        Me.lblMotorVal7.Size = New System.Drawing.Size(100, 20)
        Me.lblMotorVal7.TabIndex = 14
        Me.lblMotorVal7.Text = "--"
        Me.lblMotorVal7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAppVal7
        '
        Me.lblAppVal7.AutoSize = True
        Me.lblAppVal7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAppVal7.Location = New System.Drawing.Point(3, 3)
        Me.lblAppVal7.Name = "lblAppVal7"
        Me.lblAppVal7.Size = New System.Drawing.Size(100, 20)
        Me.lblAppVal7.TabIndex = 15
        Me.lblAppVal7.Text = "--"
        Me.lblAppVal7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMotorTitleRatI
        '
        Me.lblMotorTitleRatI.AutoSize = True
        Me.lblMotorTitleRatI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMotorTitleRatI.Location = New System.Drawing.Point(3, 3)
        Me.lblMotorTitleRatI.Name = "lblMotorTitleRatI"
        Me.lblMotorTitleRatI.Size = New System.Drawing.Size(100, 20)
        Me.lblMotorTitleRatI.TabIndex = 16
        Me.lblMotorTitleRatI.Text = "Rated Current"
        Me.lblMotorTitleRatI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMotorVal8
        '
        Me.lblMotorVal8.AutoSize = True
        Me.lblMotorVal8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMotorVal8.Location = New System.Drawing.Point(3, 3)
        Me.lblMotorVal8.Name = "lblMotorVal8"
        Me.lblMotorVal8.Size = New System.Drawing.Size(100, 20)
        Me.lblMotorVal8.TabIndex = 17
        Me.lblMotorVal8.Text = "--"
        Me.lblMotorVal8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMotorTitleMaxI
        '
        Me.lblMotorTitleMaxI.AutoSize = True
        Me.lblMotorTitleMaxI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMotorTitleMaxI.Location = New System.Drawing.Point(3, 3)
        Me.lblMotorTitleMaxI.Name = "lblMotorTitleMaxI"
        Me.lblMotorTitleMaxI.Size = New System.Drawing.Size(100, 20)
        Me.lblMotorTitleMaxI.TabIndex = 18
        Me.lblMotorTitleMaxI.Text = "Max Current"
        Me.lblMotorTitleMaxI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMotorVal9
        '
        Me.lblMotorVal9.AutoSize = True
        Me.lblMotorVal9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMotorVal9.Location = New System.Drawing.Point(3, 3)
        Me.lblMotorVal9.Name = "lblMotorVal9"
        Me.lblMotorVal9.Size = New System.Drawing.Size(100, 20)
        Me.lblMotorVal9.TabIndex = 19
        Me.lblMotorVal9.Text = "--"
        Me.lblMotorVal9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMotorTitleRatV
        '
        Me.lblMotorTitleRatV.AutoSize = True
        Me.lblMotorTitleRatV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMotorTitleRatV.Location = New System.Drawing.Point(3, 3)
        Me.lblMotorTitleRatV.Name = "lblMotorTitleRatV"
        Me.lblMotorTitleRatV.Size = New System.Drawing.Size(100, 20)
        Me.lblMotorTitleRatV.TabIndex = 20
        Me.lblMotorTitleRatV.Text = "Rated Speed"
        Me.lblMotorTitleRatV.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMotorVal10
        '
        Me.lblMotorVal10.AutoSize = True
        Me.lblMotorVal10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMotorVal10.Location = New System.Drawing.Point(3, 3)
        Me.lblMotorVal10.Name = "lblMotorVal10"
        Me.lblMotorVal10.Size = New System.Drawing.Size(100, 20)
        Me.lblMotorVal10.TabIndex = 21
        Me.lblMotorVal10.Text = "--"
        Me.lblMotorVal10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAppVal10
        '
        Me.lblAppVal10.AutoSize = True
        Me.lblAppVal10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAppVal10.Location = New System.Drawing.Point(3, 3)
        Me.lblAppVal10.Name = "lblAppVal10"
        Me.lblAppVal10.Size = New System.Drawing.Size(100, 20)
        Me.lblAppVal10.TabIndex = 22
        Me.lblAppVal10.Text = "--"
        Me.lblAppVal10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMotorTitleMaxV
        '
        Me.lblMotorTitleMaxV.AutoSize = True
        Me.lblMotorTitleMaxV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMotorTitleMaxV.Location = New System.Drawing.Point(3, 3)
        Me.lblMotorTitleMaxV.Name = "lblMotorTitleMaxV"
        Me.lblMotorTitleMaxV.Size = New System.Drawing.Size(100, 20)
        Me.lblMotorTitleMaxV.TabIndex = 23
        Me.lblMotorTitleMaxV.Text = "Max Speed"
        Me.lblMotorTitleMaxV.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMotorVal11
        '
        Me.lblMotorVal11.AutoSize = True
        Me.lblMotorVal11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMotorVal11.Location = New System.Drawing.Point(3, 3)
        Me.lblMotorVal11.Name = "lblMotorVal11"
        Me.lblMotorVal11.Size = New System.Drawing.Size(100, 20)
        Me.lblMotorVal11.TabIndex = 24
        Me.lblMotorVal11.Text = "--"
        Me.lblMotorVal11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAppVal11
        '
        Me.lblAppVal11.AutoSize = True
        Me.lblAppVal11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAppVal11.Location = New System.Drawing.Point(3, 3)
        Me.lblAppVal11.Name = "lblAppVal11"
        Me.lblAppVal11.Size = New System.Drawing.Size(100, 20)
        Me.lblAppVal11.TabIndex = 25
        Me.lblAppVal11.Text = "--"
        Me.lblAppVal11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMotorTitleTorC
        '
        Me.lblMotorTitleTorC.AutoSize = True
        Me.lblMotorTitleTorC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMotorTitleTorC.Location = New System.Drawing.Point(3, 3)
        Me.lblMotorTitleTorC.Name = "lblMotorTitleTorC"
        Me.lblMotorTitleTorC.Size = New System.Drawing.Size(100, 20)
        Me.lblMotorTitleTorC.TabIndex = 26
        Me.lblMotorTitleTorC.Text = "Torque Constant"
        Me.lblMotorTitleTorC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMotorVal12
        '
        Me.lblMotorVal12.AutoSize = True
        Me.lblMotorVal12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMotorVal12.Location = New System.Drawing.Point(3, 3)
        Me.lblMotorVal12.Name = "lblMotorVal12"
        Me.lblMotorVal12.Size = New System.Drawing.Size(100, 20)
        Me.lblMotorVal12.TabIndex = 27
        Me.lblMotorVal12.Text = "--"
        Me.lblMotorVal12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMotorTitleJRot
        '
        Me.lblMotorTitleJRot.AutoSize = True
        Me.lblMotorTitleJRot.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMotorTitleJRot.Location = New System.Drawing.Point(3, 3)
        Me.lblMotorTitleJRot.Name = "lblMotorTitleJRot"
        Me.lblMotorTitleJRot.Size = New System.Drawing.Size(100, 20)
        Me.lblMotorTitleJRot.TabIndex = 28
        Me.lblMotorTitleJRot.Text = "Rotor Inertia"
        Me.lblMotorTitleJRot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMotorVal13
        '
        Me.lblMotorVal13.AutoSize = True
        Me.lblMotorVal13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMotorVal13.Location = New System.Drawing.Point(3, 3)
        Me.lblMotorVal13.Name = "lblMotorVal13"
        Me.lblMotorVal13.Size = New System.Drawing.Size(100, 20)
        Me.lblMotorVal13.TabIndex = 29
        Me.lblMotorVal13.Text = "--"
        Me.lblMotorVal13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMotorTitlePRate
        '
        Me.lblMotorTitlePRate.AutoSize = True
        Me.lblMotorTitlePRate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMotorTitlePRate.Location = New System.Drawing.Point(3, 3)
        Me.lblMotorTitlePRate.Name = "lblMotorTitlePRate"
        Me.lblMotorTitlePRate.Size = New System.Drawing.Size(100, 20)
        Me.lblMotorTitlePRate.TabIndex = 30
        Me.lblMotorTitlePRate.Text = "Power Rate"
        Me.lblMotorTitlePRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMotorVal14
        '
        Me.lblMotorVal14.AutoSize = True
        Me.lblMotorVal14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMotorVal14.Location = New System.Drawing.Point(3, 3)
        Me.lblMotorVal14.Name = "lblMotorVal14"
        Me.lblMotorVal14.Size = New System.Drawing.Size(100, 20)
        Me.lblMotorVal14.TabIndex = 31
        Me.lblMotorVal14.Text = "--"
        Me.lblMotorVal14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMotorTitleAccel
        '
        Me.lblMotorTitleAccel.AutoSize = True
        Me.lblMotorTitleAccel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMotorTitleAccel.Location = New System.Drawing.Point(3, 3)
        Me.lblMotorTitleAccel.Name = "lblMotorTitleAccel"
        Me.lblMotorTitleAccel.Size = New System.Drawing.Size(100, 20)
        Me.lblMotorTitleAccel.TabIndex = 32
        Me.lblMotorTitleAccel.Text = "Angular Acceleration"
        Me.lblMotorTitleAccel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMotorVal15
        '
        Me.lblMotorVal15.AutoSize = True
        Me.lblMotorVal15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMotorVal15.Location = New System.Drawing.Point(3, 3)
        Me.lblMotorVal15.Name = "lblMotorVal15"
        Me.lblMotorVal15.Size = New System.Drawing.Size(100, 20)
        Me.lblMotorVal15.TabIndex = 33
        Me.lblMotorVal15.Text = "--"
        Me.lblMotorVal15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMotorTitleRatJRot
        '
        Me.lblMotorTitleRatJRot.AutoSize = True
        Me.lblMotorTitleRatJRot.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMotorTitleRatJRot.Location = New System.Drawing.Point(3, 3)
        Me.lblMotorTitleRatJRot.Name = "lblMotorTitleRatJRot"
        Me.lblMotorTitleRatJRot.Size = New System.Drawing.Size(100, 20)
        Me.lblMotorTitleRatJRot.TabIndex = 34
        Me.lblMotorTitleRatJRot.Text = "Inertia Ratio"
        Me.lblMotorTitleRatJRot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMotorVal16
        '
        Me.lblMotorVal16.AutoSize = True
        Me.lblMotorVal16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMotorVal16.Location = New System.Drawing.Point(3, 3)
        Me.lblMotorVal16.Name = "lblMotorVal16"
        Me.lblMotorVal16.Size = New System.Drawing.Size(100, 20)
        Me.lblMotorVal16.TabIndex = 35
        Me.lblMotorVal16.Text = "--"
        Me.lblMotorVal16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAppVal16
        '
        Me.lblAppVal16.AutoSize = True
        Me.lblAppVal16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAppVal16.Location = New System.Drawing.Point(3, 3)
        Me.lblAppVal16.Name = "lblAppVal16"
        Me.lblAppVal16.Size = New System.Drawing.Size(100, 20)
        Me.lblAppVal16.TabIndex = 36
        Me.lblAppVal16.Text = "--"
        Me.lblAppVal16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMotorTitleInertia
        '
        Me.lblMotorTitleInertia.AutoSize = True
        Me.lblMotorTitleInertia.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMotorTitleInertia.Location = New System.Drawing.Point(3, 3)
        Me.lblMotorTitleInertia.Name = "lblMotorTitleInertia"
        Me.lblMotorTitleInertia.Size = New System.Drawing.Size(100, 20)
        Me.lblMotorTitleInertia.TabIndex = 37
        Me.lblMotorTitleInertia.Text = "Reflected Rotor Inertia"
        Me.lblMotorTitleInertia.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAppVal17
        '
        Me.lblAppVal17.AutoSize = True
        Me.lblAppVal17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAppVal17.Location = New System.Drawing.Point(3, 3)
        Me.lblAppVal17.Name = "lblAppVal17"
        Me.lblAppVal17.Size = New System.Drawing.Size(100, 20)
        Me.lblAppVal17.TabIndex = 38
        Me.lblAppVal17.Text = "--"
        Me.lblAppVal17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SplitContainer12
        '
        Me.SplitContainer12.Panel1.Controls.Add(Me.TorqueSpeedChart)
        Me.SplitContainer12.Panel1.Controls.Add(Me.lblNoTData)
        Me.SplitContainer12.Panel1.Controls.Add(Me.btnAxisSwap)
        Me.SplitContainer12.Panel2.Controls.Add(Me.SplitContainer3)
        Me.SplitContainer12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer12.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer12.Name = "SplitContainer12"
        Me.SplitContainer12.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainer12.Size = New System.Drawing.Size(720, 700)
        Me.SplitContainer12.SplitterDistance = 350
        Me.SplitContainer12.TabIndex = 1
        '
        'TorqueSpeedChart
        '
        ChartArea2.AxisX.Title = "Torque (Nm)"
        ChartArea2.AxisY.Title = "Speed (RPM)"
        ChartArea2.Name = "ChartArea1"
        Me.TorqueSpeedChart.ChartAreas.Add(ChartArea2)
        Legend2.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Legend2.Name = "Legend1"
        Me.TorqueSpeedChart.Legends.Add(Legend2)
        Me.TorqueSpeedChart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TorqueSpeedChart.Location = New System.Drawing.Point(3, 3)
        Me.TorqueSpeedChart.Name = "TorqueSpeedChart"
        Series7.BorderWidth = 2
        Series7.ChartArea = "ChartArea1"
        Series7.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series7.Color = System.Drawing.Color.Orange
        Series7.Legend = "Legend1"
        Series7.Name = "Intermittent"
        Me.TorqueSpeedChart.Series.Add(Series7)
        Series8.BorderWidth = 2
        Series8.ChartArea = "ChartArea1"
        Series8.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series8.Color = System.Drawing.Color.Blue
        Series8.Legend = "Legend1"
        Series8.Name = "Continuous"
        Me.TorqueSpeedChart.Series.Add(Series8)
        Series9.ChartArea = "ChartArea1"
        Series9.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Point
        Series9.Color = System.Drawing.Color.Green
        Series9.Legend = "Legend1"
        Series9.Name = "RMS Values"
        Me.TorqueSpeedChart.Series.Add(Series9)
        Series10.ChartArea = "ChartArea1"
        Series10.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Point
        Series10.Color = System.Drawing.Color.Red
        Series10.Legend = "Legend1"
        Series10.Name = "Peak Values"
        Me.TorqueSpeedChart.Series.Add(Series10)
        Series11.BorderWidth = 2
        Series11.ChartArea = "ChartArea1"
        Series11.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series11.Color = System.Drawing.Color.Gray
        Series11.Legend = "Legend1"
        Series11.Name = "Profile Path"
        Me.TorqueSpeedChart.Series.Add(Series11)
        Series12.ChartArea = "ChartArea1"
        Series12.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series12.Color = System.Drawing.Color.Purple
        Series12.Enabled = False
        Series12.Legend = "Legend1"
        Series12.Name = "Derating"
        Me.TorqueSpeedChart.Series.Add(Series12)
        Me.TorqueSpeedChart.Size = New System.Drawing.Size(200, 100)
        Me.TorqueSpeedChart.TabIndex = 0
        '
        'lblNoTData
        '
        Me.lblNoTData.AutoSize = True
        Me.lblNoTData.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblNoTData.ForeColor = System.Drawing.Color.Red
        Me.lblNoTData.Location = New System.Drawing.Point(3, 3)
        Me.lblNoTData.Name = "lblNoTData"
        Me.lblNoTData.Size = New System.Drawing.Size(100, 20)
        Me.lblNoTData.TabIndex = 1
        Me.lblNoTData.Text = "No torque-speed data for this motor and voltage."
        Me.lblNoTData.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnAxisSwap
        '
        Me.btnAxisSwap.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAxisSwap.Location = New System.Drawing.Point(3, 3)
        Me.btnAxisSwap.Name = "btnAxisSwap"
        Me.btnAxisSwap.Size = New System.Drawing.Size(75, 23)
        Me.btnAxisSwap.TabIndex = 2
        Me.btnAxisSwap.Text = "Swap Axes"
        Me.btnAxisSwap.UseVisualStyleBackColor = True
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.TorqueProfileChart)
        Me.SplitContainer3.Panel2.Controls.Add(Me.tbTBreakdown)
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Size = New System.Drawing.Size(720, 340)
        Me.SplitContainer3.SplitterDistance = 520
        Me.SplitContainer3.TabIndex = 3
        '
        'TorqueProfileChart
        '
        ChartArea3.AxisX.Title = "Time (s)"
        ChartArea3.AxisY.Title = "Torque (Nm)"
        ChartArea3.AxisY2.Title = "Velocity"
        ChartArea3.Name = "ChartArea1"
        Me.TorqueProfileChart.ChartAreas.Add(ChartArea3)
        Legend3.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Legend3.Name = "Legend1"
        Me.TorqueProfileChart.Legends.Add(Legend3)
        Me.TorqueProfileChart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TorqueProfileChart.Location = New System.Drawing.Point(3, 3)
        Me.TorqueProfileChart.Name = "TorqueProfileChart"
        Series13.ChartArea = "ChartArea1"
        Series13.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series13.Color = System.Drawing.Color.Blue
        Series13.Legend = "Legend1"
        Series13.Name = "Velocity"
        Series13.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.TorqueProfileChart.Series.Add(Series13)
        Series14.BorderWidth = 2
        Series14.ChartArea = "ChartArea1"
        Series14.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series14.Color = System.Drawing.Color.Red
        Series14.Legend = "Legend1"
        Series14.Name = "Total"
        Me.TorqueProfileChart.Series.Add(Series14)
        Me.TorqueProfileChart.Size = New System.Drawing.Size(200, 100)
        Me.TorqueProfileChart.TabIndex = 0
        '
        'tbTBreakdown
        '
        Me.tbTBreakdown.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbTBreakdown.Location = New System.Drawing.Point(3, 3)
        Me.tbTBreakdown.Name = "tbTBreakdown"
        Me.tbTBreakdown.ReadOnly = True
        Me.tbTBreakdown.Size = New System.Drawing.Size(200, 100)
        Me.tbTBreakdown.TabIndex = 1
        '
        'tpReg
        '
        Me.tpReg.Controls.Add(Me.SplitContainerRegen)
        Me.tpReg.Location = New System.Drawing.Point(3, 3)
        Me.tpReg.Name = "tpReg"
        Me.tpReg.Padding = New System.Windows.Forms.Padding(3)
        Me.tpReg.Size = New System.Drawing.Size(200, 100)
        Me.tpReg.TabIndex = 5
        Me.tpReg.Text = "Regeneration"
        Me.tpReg.UseVisualStyleBackColor = True
        '
        'SplitContainerRegen
        '
        Me.SplitContainerRegen.Panel1.Controls.Add(Me.tlpRegen)
        Me.SplitContainerRegen.Panel2.Controls.Add(Me.TabControl4)
        Me.SplitContainerRegen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerRegen.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainerRegen.Name = "SplitContainerRegen"
        Me.SplitContainerRegen.Size = New System.Drawing.Size(1184, 700)
        Me.SplitContainerRegen.SplitterDistance = 380
        Me.SplitContainerRegen.TabIndex = 0
        '
        'tlpRegen
        '
        Me.tlpRegen.ColumnCount = 2
        Me.tlpRegen.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpRegen.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpRegen.Controls.Add(Me.lblRegenDrive, 0, 0)
        Me.tlpRegen.Controls.Add(Me.lblInputVoltage, 0, 1)
        Me.tlpRegen.Controls.Add(Me.tbInputVoltage, 1, 1)
        Me.tlpRegen.Controls.Add(Me.rbRegNC, 0, 2)
        Me.tlpRegen.Controls.Add(Me.rbRegFC, 1, 2)
        Me.tlpRegen.Controls.Add(Me.Label29, 0, 3)
        Me.tlpRegen.Controls.Add(Me.lblRegenAllow, 1, 3)
        Me.tlpRegen.Controls.Add(Me.Label32, 0, 4)
        Me.tlpRegen.Controls.Add(Me.lblRegenReq, 1, 4)
        Me.tlpRegen.Controls.Add(Me.Label40, 0, 5)
        Me.tlpRegen.Controls.Add(Me.lblRegenResReq, 1, 5)
        Me.tlpRegen.Controls.Add(Me.Label38, 0, 6)
        Me.tlpRegen.Controls.Add(Me.lblRegenCapReq, 1, 6)
        Me.tlpRegen.Controls.Add(Me.lblRequired, 0, 7)
        Me.tlpRegen.Controls.Add(Me.lblWarning, 0, 8)
        Me.tlpRegen.Controls.Add(Me.ckResistor, 0, 9)
        Me.tlpRegen.Controls.Add(Me.Label27, 0, 10)
        Me.tlpRegen.Controls.Add(Me.lblResPartNo, 1, 10)
        Me.tlpRegen.Controls.Add(Me.Label28, 0, 11)
        Me.tlpRegen.Controls.Add(Me.lblResRes, 1, 11)
        Me.tlpRegen.Controls.Add(Me.Label30, 0, 12)
        Me.tlpRegen.Controls.Add(Me.lblResCap, 1, 12)
        Me.tlpRegen.Controls.Add(Me.btnRegenHelp, 0, 13)
        Me.tlpRegen.SetColumnSpan(Me.lblRegenDrive, 2)
        Me.tlpRegen.SetColumnSpan(Me.lblRequired, 2)
        Me.tlpRegen.SetColumnSpan(Me.lblWarning, 2)
        Me.tlpRegen.SetColumnSpan(Me.ckResistor, 2)
        Me.tlpRegen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpRegen.Location = New System.Drawing.Point(3, 3)
        Me.tlpRegen.Name = "tlpRegen"
        Me.tlpRegen.RowCount = 16
        Me.tlpRegen.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpRegen.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpRegen.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpRegen.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpRegen.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpRegen.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpRegen.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpRegen.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpRegen.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpRegen.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpRegen.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpRegen.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpRegen.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpRegen.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpRegen.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpRegen.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpRegen.Size = New System.Drawing.Size(200, 100)
        Me.tlpRegen.TabIndex = 0
        '
        'lblRegenDrive
        '
        Me.lblRegenDrive.AutoSize = True
        Me.lblRegenDrive.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRegenDrive.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblRegenDrive.Location = New System.Drawing.Point(3, 3)
        Me.lblRegenDrive.Name = "lblRegenDrive"
        Me.lblRegenDrive.Size = New System.Drawing.Size(100, 20)
        Me.lblRegenDrive.TabIndex = 0
        Me.lblRegenDrive.Text = "Servopack:"
        Me.lblRegenDrive.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInputVoltage
        '
        Me.lblInputVoltage.AutoSize = True
        Me.lblInputVoltage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInputVoltage.Location = New System.Drawing.Point(3, 3)
        Me.lblInputVoltage.Name = "lblInputVoltage"
        Me.lblInputVoltage.Size = New System.Drawing.Size(100, 20)
        Me.lblInputVoltage.TabIndex = 1
        Me.lblInputVoltage.Text = "Input Voltage (V)"
        Me.lblInputVoltage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbInputVoltage
        '
        Me.tbInputVoltage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbInputVoltage.Location = New System.Drawing.Point(3, 3)
        Me.tbInputVoltage.Name = "tbInputVoltage"
        Me.tbInputVoltage.Size = New System.Drawing.Size(100, 20)
        Me.tbInputVoltage.TabIndex = 2
        Me.tbInputVoltage.Text = "0"
        '
        'rbRegNC
        '
        Me.rbRegNC.AutoSize = True
        Me.rbRegNC.Checked = True
        Me.rbRegNC.Location = New System.Drawing.Point(3, 3)
        Me.rbRegNC.Name = "rbRegNC"
        Me.rbRegNC.Size = New System.Drawing.Size(80, 17)
        Me.rbRegNC.TabIndex = 3
        Me.rbRegNC.Text = "Normal Cooling"
        Me.rbRegNC.UseVisualStyleBackColor = True
        '
        'rbRegFC
        '
        Me.rbRegFC.AutoSize = True
        Me.rbRegFC.Location = New System.Drawing.Point(3, 3)
        Me.rbRegFC.Name = "rbRegFC"
        Me.rbRegFC.Size = New System.Drawing.Size(80, 17)
        Me.rbRegFC.TabIndex = 4
        Me.rbRegFC.Text = "Forced Air Cooling"
        Me.rbRegFC.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label29.Location = New System.Drawing.Point(3, 3)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(100, 20)
        Me.Label29.TabIndex = 5
        Me.Label29.Text = "Allowable Bus Energy (J)"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRegenAllow
        '
        Me.lblRegenAllow.AutoSize = True
        Me.lblRegenAllow.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRegenAllow.Location = New System.Drawing.Point(3, 3)
        Me.lblRegenAllow.Name = "lblRegenAllow"
        Me.lblRegenAllow.Size = New System.Drawing.Size(100, 20)
        Me.lblRegenAllow.TabIndex = 6
        Me.lblRegenAllow.Text = "--"
        Me.lblRegenAllow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label32.Location = New System.Drawing.Point(3, 3)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(100, 20)
        Me.Label32.TabIndex = 7
        Me.Label32.Text = "Regenerative Energy (J)"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRegenReq
        '
        Me.lblRegenReq.AutoSize = True
        Me.lblRegenReq.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRegenReq.Location = New System.Drawing.Point(3, 3)
        Me.lblRegenReq.Name = "lblRegenReq"
        Me.lblRegenReq.Size = New System.Drawing.Size(100, 20)
        Me.lblRegenReq.TabIndex = 8
        Me.lblRegenReq.Text = "--"
        Me.lblRegenReq.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label40.Location = New System.Drawing.Point(3, 3)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(100, 20)
        Me.Label40.TabIndex = 9
        Me.Label40.Text = "Minimum Resistance (Ω)"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRegenResReq
        '
        Me.lblRegenResReq.AutoSize = True
        Me.lblRegenResReq.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRegenResReq.Location = New System.Drawing.Point(3, 3)
        Me.lblRegenResReq.Name = "lblRegenResReq"
        Me.lblRegenResReq.Size = New System.Drawing.Size(100, 20)
        Me.lblRegenResReq.TabIndex = 10
        Me.lblRegenResReq.Text = "--"
        Me.lblRegenResReq.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label38.Location = New System.Drawing.Point(3, 3)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(100, 20)
        Me.Label38.TabIndex = 11
        Me.Label38.Text = "Capacity Required (W)"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRegenCapReq
        '
        Me.lblRegenCapReq.AutoSize = True
        Me.lblRegenCapReq.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRegenCapReq.Location = New System.Drawing.Point(3, 3)
        Me.lblRegenCapReq.Name = "lblRegenCapReq"
        Me.lblRegenCapReq.Size = New System.Drawing.Size(100, 20)
        Me.lblRegenCapReq.TabIndex = 12
        Me.lblRegenCapReq.Text = "--"
        Me.lblRegenCapReq.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRequired
        '
        Me.lblRequired.AutoSize = True
        Me.lblRequired.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRequired.Enabled = False
        Me.lblRequired.ForeColor = System.Drawing.Color.Red
        Me.lblRequired.Location = New System.Drawing.Point(3, 3)
        Me.lblRequired.Name = "lblRequired"
        Me.lblRequired.Size = New System.Drawing.Size(100, 20)
        Me.lblRequired.TabIndex = 13
        Me.lblRequired.Text = "External Resistor Required"
        Me.lblRequired.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRequired.Visible = False
        '
        'lblWarning
        '
        Me.lblWarning.AutoSize = True
        Me.lblWarning.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWarning.Location = New System.Drawing.Point(3, 3)
        Me.lblWarning.Name = "lblWarning"
        Me.lblWarning.Size = New System.Drawing.Size(100, 20)
        Me.lblWarning.TabIndex = 14
        Me.lblWarning.Text = ""
        Me.lblWarning.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ckResistor
        '
        Me.ckResistor.AutoSize = True
        Me.ckResistor.Enabled = False
        Me.ckResistor.Location = New System.Drawing.Point(3, 3)
        Me.ckResistor.Name = "ckResistor"
        Me.ckResistor.Size = New System.Drawing.Size(80, 17)
        Me.ckResistor.TabIndex = 15
        Me.ckResistor.Text = "Use this resistor"
        Me.ckResistor.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label27.Location = New System.Drawing.Point(3, 3)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(100, 20)
        Me.Label27.TabIndex = 16
        Me.Label27.Text = "Part Number"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblResPartNo
        '
        Me.lblResPartNo.AutoSize = True
        Me.lblResPartNo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblResPartNo.Location = New System.Drawing.Point(3, 3)
        Me.lblResPartNo.Name = "lblResPartNo"
        Me.lblResPartNo.Size = New System.Drawing.Size(100, 20)
        Me.lblResPartNo.TabIndex = 17
        Me.lblResPartNo.Text = "--"
        Me.lblResPartNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label28.Location = New System.Drawing.Point(3, 3)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(100, 20)
        Me.Label28.TabIndex = 18
        Me.Label28.Text = "Resistance"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblResRes
        '
        Me.lblResRes.AutoSize = True
        Me.lblResRes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblResRes.Location = New System.Drawing.Point(3, 3)
        Me.lblResRes.Name = "lblResRes"
        Me.lblResRes.Size = New System.Drawing.Size(100, 20)
        Me.lblResRes.TabIndex = 19
        Me.lblResRes.Text = "--"
        Me.lblResRes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label30.Location = New System.Drawing.Point(3, 3)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(100, 20)
        Me.Label30.TabIndex = 20
        Me.Label30.Text = "Capacity"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblResCap
        '
        Me.lblResCap.AutoSize = True
        Me.lblResCap.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblResCap.Location = New System.Drawing.Point(3, 3)
        Me.lblResCap.Name = "lblResCap"
        Me.lblResCap.Size = New System.Drawing.Size(100, 20)
        Me.lblResCap.TabIndex = 21
        Me.lblResCap.Text = "--"
        Me.lblResCap.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRegenHelp
        '
        Me.btnRegenHelp.Location = New System.Drawing.Point(3, 3)
        Me.btnRegenHelp.Name = "btnRegenHelp"
        Me.btnRegenHelp.Size = New System.Drawing.Size(75, 23)
        Me.btnRegenHelp.TabIndex = 22
        Me.btnRegenHelp.Text = "Help"
        Me.btnRegenHelp.UseVisualStyleBackColor = True
        '
        'TabControl4
        '
        Me.TabControl4.Controls.Add(Me.TabPage3)
        Me.TabControl4.Controls.Add(Me.TabPage4)
        Me.TabControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl4.Location = New System.Drawing.Point(3, 3)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(200, 100)
        Me.TabControl4.TabIndex = 1
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.RegenChart)
        Me.TabPage3.Location = New System.Drawing.Point(3, 3)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(200, 100)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "Chart"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'RegenChart
        '
        ChartArea4.AxisY.Title = "Torque (Nm)"
        ChartArea4.AxisY2.Title = "Speed (RPM)"
        ChartArea4.Name = "ChartArea1"
        Me.RegenChart.ChartAreas.Add(ChartArea4)
        ChartArea5.AxisX.Title = "Time (s)"
        ChartArea5.AxisY.Title = "Energy (J)"
        ChartArea5.AxisY2.Title = "Power (W)"
        ChartArea5.Name = "ChartArea2"
        Me.RegenChart.ChartAreas.Add(ChartArea5)
        Legend4.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Legend4.Name = "Legend1"
        Me.RegenChart.Legends.Add(Legend4)
        Me.RegenChart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RegenChart.Location = New System.Drawing.Point(3, 3)
        Me.RegenChart.Name = "RegenChart"
        Series15.ChartArea = "ChartArea1"
        Series15.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series15.Color = System.Drawing.Color.Red
        Series15.Legend = "Legend1"
        Series15.Name = "Torque"
        Me.RegenChart.Series.Add(Series15)
        Series16.ChartArea = "ChartArea1"
        Series16.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series16.Color = System.Drawing.Color.Blue
        Series16.Legend = "Legend1"
        Series16.Name = "Velocity"
        Series16.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.RegenChart.Series.Add(Series16)
        Series17.BorderWidth = 2
        Series17.ChartArea = "ChartArea2"
        Series17.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series17.Color = System.Drawing.Color.Green
        Series17.Legend = "Legend1"
        Series17.Name = "Bus Level"
        Me.RegenChart.Series.Add(Series17)
        Series18.ChartArea = "ChartArea2"
        Series18.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series18.Color = System.Drawing.Color.Orange
        Series18.Legend = "Legend1"
        Series18.Name = "RegenPower"
        Series18.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.RegenChart.Series.Add(Series18)
        Series19.ChartArea = "ChartArea2"
        Series19.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series19.Color = System.Drawing.Color.Black
        Series19.Legend = "Legend1"
        Series19.Name = "Allowable Energy"
        Me.RegenChart.Series.Add(Series19)
        Me.RegenChart.Size = New System.Drawing.Size(200, 100)
        Me.RegenChart.TabIndex = 0
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.tbRegenEQ)
        Me.TabPage4.Location = New System.Drawing.Point(3, 3)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(200, 100)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "Equation"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'tbRegenEQ
        '
        Me.tbRegenEQ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbRegenEQ.Location = New System.Drawing.Point(3, 3)
        Me.tbRegenEQ.Name = "tbRegenEQ"
        Me.tbRegenEQ.ReadOnly = True
        Me.tbRegenEQ.Size = New System.Drawing.Size(200, 100)
        Me.tbRegenEQ.TabIndex = 0
        Me.tbRegenEQ.Text = "Regenerative Resistor Calculation:" & Global.Microsoft.VisualBasic.ChrW(10) & "Regenerative energy of the cycle: Regen Energy" & Global.Microsoft.VisualBasic.ChrW(10) & "Heat loss in the motor windings: Heat Loss" & Global.Microsoft.VisualBasic.ChrW(10) & "Energy absorbed by the drive bus: Internal Bus" & Global.Microsoft.VisualBasic.ChrW(10) & "Average resistor power over Total Time: Result Power" & Global.Microsoft.VisualBasic.ChrW(10) & "Built-in resistor capacity: Internal Loss" & Global.Microsoft.VisualBasic.ChrW(10) & "Built-in resistor load: Internal Energy" & Global.Microsoft.VisualBasic.ChrW(10) & "External resistor load: External Energy" & Global.Microsoft.VisualBasic.ChrW(10) & "Internal Loss Inequality Result Power" & Global.Microsoft.VisualBasic.ChrW(10) & "Capacity required (Result Power / Derater): Capacity Required"
        '
        'tpCam
        '
        Me.tpCam.Controls.Add(Me.RichTextBox1)
        Me.tpCam.Controls.Add(Me.TableLayoutPanel15)
        Me.tpCam.Location = New System.Drawing.Point(3, 3)
        Me.tpCam.Name = "tpCam"
        Me.tpCam.Padding = New System.Windows.Forms.Padding(3)
        Me.tpCam.Size = New System.Drawing.Size(200, 100)
        Me.tpCam.TabIndex = 6
        Me.tpCam.Text = "CAMTool"
        Me.tpCam.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox1.Location = New System.Drawing.Point(3, 3)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(200, 100)
        Me.RichTextBox1.TabIndex = 0
        '
        'TableLayoutPanel15
        '
        Me.TableLayoutPanel15.ColumnCount = 3
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel15.Controls.Add(Me.btnCamtoolConnect, 0, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.btnCamtoolDisconnect, 1, 0)
        Me.TableLayoutPanel15.AutoSize = True
        Me.TableLayoutPanel15.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel15.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        Me.TableLayoutPanel15.RowCount = 1
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel15.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel15.TabIndex = 1
        '
        'btnCamtoolConnect
        '
        Me.btnCamtoolConnect.Location = New System.Drawing.Point(3, 3)
        Me.btnCamtoolConnect.Name = "btnCamtoolConnect"
        Me.btnCamtoolConnect.Size = New System.Drawing.Size(75, 23)
        Me.btnCamtoolConnect.TabIndex = 0
        Me.btnCamtoolConnect.Text = "Connect"
        Me.btnCamtoolConnect.UseVisualStyleBackColor = True
        '
        'btnCamtoolDisconnect
        '
        Me.btnCamtoolDisconnect.Enabled = False
        Me.btnCamtoolDisconnect.Location = New System.Drawing.Point(3, 3)
        Me.btnCamtoolDisconnect.Name = "btnCamtoolDisconnect"
        Me.btnCamtoolDisconnect.Size = New System.Drawing.Size(75, 23)
        Me.btnCamtoolDisconnect.TabIndex = 1
        Me.btnCamtoolDisconnect.Text = "Disconnect"
        Me.btnCamtoolDisconnect.UseVisualStyleBackColor = True
        '
        'BindingUnitLoad1
        '
        Me.BindingUnitLoad1.DataMember = "unit"
        Me.BindingUnitLoad1.DataSource = Me.ServoSizeDBDataSet
        Me.BindingUnitLoad1.Filter = "item_id = 5"
        '
        'BindingUnitLoad2
        '
        Me.BindingUnitLoad2.DataMember = "unit"
        Me.BindingUnitLoad2.DataSource = Me.ServoSizeDBDataSet
        Me.BindingUnitLoad2.Filter = "item_id = 10"
        '
        'BindingUnitLoad3
        '
        Me.BindingUnitLoad3.DataMember = "unit"
        Me.BindingUnitLoad3.DataSource = Me.ServoSizeDBDataSet
        Me.BindingUnitLoad3.Filter = "item_id = 10"
        '
        'BindingUnitLoad4
        '
        Me.BindingUnitLoad4.DataMember = "unit"
        Me.BindingUnitLoad4.DataSource = Me.ServoSizeDBDataSet
        Me.BindingUnitLoad4.Filter = "item_id = 8"
        '
        'BindingUnitCounter1
        '
        Me.BindingUnitCounter1.DataMember = "unit"
        Me.BindingUnitCounter1.DataSource = Me.ServoSizeDBDataSet
        Me.BindingUnitCounter1.Filter = "item_id = 5"
        '
        'BindingUnitCounter2
        '
        Me.BindingUnitCounter2.DataMember = "unit"
        Me.BindingUnitCounter2.DataSource = Me.ServoSizeDBDataSet
        Me.BindingUnitCounter2.Filter = "item_id = 10"
        '
        'BindingUnitCounter3
        '
        Me.BindingUnitCounter3.DataMember = "unit"
        Me.BindingUnitCounter3.DataSource = Me.ServoSizeDBDataSet
        Me.BindingUnitCounter3.Filter = "item_id = 10"
        '
        'BindingUnitLoad5
        '
        Me.BindingUnitLoad5.DataMember = "unit"
        Me.BindingUnitLoad5.DataSource = Me.ServoSizeDBDataSet
        Me.BindingUnitLoad5.Filter = "item_id = 2"
        '
        'BindingUnitLoad6
        '
        Me.BindingUnitLoad6.DataMember = "unit"
        Me.BindingUnitLoad6.DataSource = Me.ServoSizeDBDataSet
        Me.BindingUnitLoad6.Filter = "item_id = 5"
        '
        'BindingUnitLoad7
        '
        Me.BindingUnitLoad7.DataMember = "unit"
        Me.BindingUnitLoad7.DataSource = Me.ServoSizeDBDataSet
        Me.BindingUnitLoad7.Filter = "item_id = 7"
        '
        'BindingUnitLoad10
        '
        Me.BindingUnitLoad10.DataMember = "unit"
        Me.BindingUnitLoad10.DataSource = Me.ServoSizeDBDataSet
        Me.BindingUnitLoad10.Filter = "item_id = 7"
        '
        'BindingUnitLoad11
        '
        Me.BindingUnitLoad11.DataMember = "unit"
        Me.BindingUnitLoad11.DataSource = Me.ServoSizeDBDataSet
        Me.BindingUnitLoad11.Filter = "item_id = 6"
        '
        'BindingUnitProfile2
        '
        Me.BindingUnitProfile2.DataMember = "unit"
        Me.BindingUnitProfile2.DataSource = Me.ServoSizeDBDataSet
        Me.BindingUnitProfile2.Filter = "item_id = 2"
        '
        'BindingUnitProfile1
        '
        Me.BindingUnitProfile1.DataMember = "unit"
        Me.BindingUnitProfile1.DataSource = Me.ServoSizeDBDataSet
        Me.BindingUnitProfile1.Filter = "item_id = 10"
        '
        'BindingUnitProfile3
        '
        Me.BindingUnitProfile3.DataMember = "unit"
        Me.BindingUnitProfile3.DataSource = Me.ServoSizeDBDataSet
        Me.BindingUnitProfile3.Filter = "item_id = 1"
        '
        'DisplayTableBindingSource
        '
        Me.DisplayTableBindingSource.DataMember = "DisplayTable"
        Me.DisplayTableBindingSource.DataSource = Me.ServoSizeDBDataSet
        '
        'BindingSourceVoltageFilter
        '
        Me.BindingSourceVoltageFilter.DataMember = "motor_voltage"
        Me.BindingSourceVoltageFilter.DataSource = Me.ServoSizeDBDataSet
        '
        'SelectedMotorBindingSource
        '
        Me.SelectedMotorBindingSource.DataMember = "motorspec"
        Me.SelectedMotorBindingSource.DataSource = Me.ServoSizeDBDataSet
        '
        'DriveBindingSource
        '
        Me.DriveBindingSource.DataMember = "modelspec"
        Me.DriveBindingSource.DataSource = Me.ServoSizeDBDataSet
        '
        'DriveBindingSourceVoltage
        '
        Me.DriveBindingSourceVoltage.DataMember = "model_voltage"
        Me.DriveBindingSourceVoltage.DataSource = Me.ServoSizeDBDataSet
        '
        'DriveBindingSourceControl
        '
        Me.DriveBindingSourceControl.DataMember = "model_ifinfo"
        Me.DriveBindingSourceControl.DataSource = Me.ServoSizeDBDataSet
        Me.DriveBindingSourceControl.Filter = "if_id = 0"
        '
        'MotorBindingSourceOption
        '
        Me.MotorBindingSourceOption.DataMember = "motor_optioninfo"
        Me.MotorBindingSourceOption.DataSource = Me.ServoSizeDBDataSet
        Me.MotorBindingSourceOption.Filter = "option_id = 0"
        '
        'MotorBindingSourceShaft
        '
        Me.MotorBindingSourceShaft.DataMember = "motor_shaftinfo"
        Me.MotorBindingSourceShaft.DataSource = Me.ServoSizeDBDataSet
        Me.MotorBindingSourceShaft.Filter = "shaft_id = 0"
        '
        'MotorBindingSourceEncoder
        '
        Me.MotorBindingSourceEncoder.DataMember = "motor_encoderinfo"
        Me.MotorBindingSourceEncoder.DataSource = Me.ServoSizeDBDataSet
        Me.MotorBindingSourceEncoder.Filter = "encoder_id = 0"
        '
        'ServoSizeDBDataSet
        '
        Me.ServoSizeDBDataSet.DataSetName = "ServoSizeDBDataSet"
        Me.ServoSizeDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UnitTableAdapter
        '
        Me.UnitTableAdapter.ClearBeforeFill = True
        '
        'Torque_dataTableAdapter
        '
        Me.Torque_dataTableAdapter.ClearBeforeFill = True
        '
        'Resistor_stockTableAdapter
        '
        Me.Resistor_stockTableAdapter.ClearBeforeFill = True
        '
        'PowerTableAdapter
        '
        Me.PowerTableAdapter.ClearBeforeFill = True
        '
        'MotorspecTableAdapter
        '
        Me.MotorspecTableAdapter.ClearBeforeFill = True
        '
        'Motor_voltageTableAdapter
        '
        Me.Motor_voltageTableAdapter.ClearBeforeFill = True
        '
        'Motor_stockTableAdapter
        '
        Me.Motor_stockTableAdapter.ClearBeforeFill = True
        '
        'Motor_shaftinfoTableAdapter
        '
        Me.Motor_shaftinfoTableAdapter.ClearBeforeFill = True
        '
        'Motor_shaftTableAdapter
        '
        Me.Motor_shaftTableAdapter.ClearBeforeFill = True
        '
        'Motor_optioninfoTableAdapter
        '
        Me.Motor_optioninfoTableAdapter.ClearBeforeFill = True
        '
        'Motor_optionTableAdapter
        '
        Me.Motor_optionTableAdapter.ClearBeforeFill = True
        '
        'Motor_linearTableAdapter
        '
        Me.Motor_linearTableAdapter.ClearBeforeFill = True
        '
        'Motor_irr_optionsTableAdapter
        '
        Me.Motor_irr_optionsTableAdapter.ClearBeforeFill = True
        '
        'Motor_encoderinfoTableAdapter
        '
        Me.Motor_encoderinfoTableAdapter.ClearBeforeFill = True
        '
        'Motor_encoderTableAdapter
        '
        Me.Motor_encoderTableAdapter.ClearBeforeFill = True
        '
        'MotorTableAdapter
        '
        Me.MotorTableAdapter.ClearBeforeFill = True
        '
        'ModelspecTableAdapter
        '
        Me.ModelspecTableAdapter.ClearBeforeFill = True
        '
        'ModelMotorTableAdapter
        '
        Me.ModelMotorTableAdapter.ClearBeforeFill = True
        '
        'Model_voltageTableAdapter
        '
        Me.Model_voltageTableAdapter.ClearBeforeFill = True
        '
        'Model_resistorTableAdapter
        '
        Me.Model_resistorTableAdapter.ClearBeforeFill = True
        '
        'Model_optioninfoTableAdapter
        '
        Me.Model_optioninfoTableAdapter.ClearBeforeFill = True
        '
        'Model_optionTableAdapter
        '
        Me.Model_optionTableAdapter.ClearBeforeFill = True
        '
        'Model_ifinfoTableAdapter
        '
        Me.Model_ifinfoTableAdapter.ClearBeforeFill = True
        '
        'Model_ifTableAdapter
        '
        Me.Model_ifTableAdapter.ClearBeforeFill = True
        '
        'ModelTableAdapter
        '
        Me.ModelTableAdapter.ClearBeforeFill = True
        '
        'MaterialTableAdapter
        '
        Me.MaterialTableAdapter.ClearBeforeFill = True
        '
        'IpcodeTableAdapter
        '
        Me.IpcodeTableAdapter.ClearBeforeFill = True
        '
        'Friction_valuesTableAdapter
        '
        Me.Friction_valuesTableAdapter.ClearBeforeFill = True
        '
        'Friction_materialsTableAdapter
        '
        Me.Friction_materialsTableAdapter.ClearBeforeFill = True
        '
        'ThermalFunctionTableAdapter
        '
        Me.ThermalFunctionTableAdapter.ClearBeforeFill = True
        '
        'CurrentFunctionTableAdapter
        '
        Me.CurrentFunctionTableAdapter.ClearBeforeFill = True
        '
        'WindingRiseTableAdapter
        '
        Me.WindingRiseTableAdapter.ClearBeforeFill = True
        '
        'Model_busTableAdapter
        '
        Me.Model_busTableAdapter.ClearBeforeFill = True
        '
        'ServoSize
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1200, 800)
        Me.Controls.Add(Me.TabControlMain)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "ServoSize"
        Me.Text = "FensaTra"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabControlMain.ResumeLayout(False)
        Me.tpIntro.ResumeLayout(False)
        Me.tpIntro.PerformLayout()
        Me.tlpInfoPage.ResumeLayout(False)
        Me.tlpInfoPage.PerformLayout()
        Me.tpLoad.ResumeLayout(False)
        Me.tpLoad.PerformLayout()
        Me.LoadPanel.ResumeLayout(False)
        Me.SplitContainerLoadMain.Panel1.ResumeLayout(False)
        Me.SplitContainerLoadMain.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerLoadMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerLoadMain.ResumeLayout(False)
        CType(Me.pbMechanism, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpMechButtons.ResumeLayout(False)
        Me.tlpMechButtons.PerformLayout()
        Me.SplitContainerLoadBottom.Panel1.ResumeLayout(False)
        Me.SplitContainerLoadBottom.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerLoadBottom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerLoadBottom.ResumeLayout(False)
        Me.SplitContainerLoadCounter.Panel1.ResumeLayout(False)
        Me.SplitContainerLoadCounter.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerLoadCounter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerLoadCounter.ResumeLayout(False)
        Me.tlpLoad.ResumeLayout(False)
        Me.tlpLoad.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.SplitContainerMechTran.Panel1.ResumeLayout(False)
        Me.SplitContainerMechTran.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerMechTran, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerMechTran.ResumeLayout(False)
        Me.tlpMechanism.ResumeLayout(False)
        Me.tlpMechanism.PerformLayout()
        Me.tlpTransmission.ResumeLayout(False)
        Me.tlpTransmission.PerformLayout()
        Me.tpProfile.ResumeLayout(False)
        Me.tpProfile.PerformLayout()
        Me.ProfileSplitContainer.Panel1.ResumeLayout(False)
        Me.ProfileSplitContainer.Panel2.ResumeLayout(False)
        CType(Me.ProfileSplitContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProfileSplitContainer.ResumeLayout(False)
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer4.ResumeLayout(False)
        Me.GraphGroupBox.ResumeLayout(False)
        Me.GraphGroupBox.PerformLayout()
        CType(Me.ProfileChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.gbProfileUnits.ResumeLayout(False)
        Me.gbProfileUnits.PerformLayout()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.TabControl3.ResumeLayout(False)
        Me.tpCSV.ResumeLayout(False)
        Me.tpCSV.PerformLayout()
        Me.TableLayoutPanel16.ResumeLayout(False)
        Me.TableLayoutPanel16.PerformLayout()
        Me.tpResult.ResumeLayout(False)
        Me.tpResult.PerformLayout()
        CType(Me.MotorResultDataTable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpResultsFilters.ResumeLayout(False)
        Me.tlpResultsFilters.PerformLayout()
        Me.gbSeries.ResumeLayout(False)
        Me.gbSeries.PerformLayout()
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.tpDetail.ResumeLayout(False)
        Me.tpDetail.PerformLayout()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.TableLayoutPanel10.PerformLayout()
        Me.gbSelectedMotor.ResumeLayout(False)
        Me.gbSelectedMotor.PerformLayout()
        Me.tlpDetails.ResumeLayout(False)
        Me.tlpDetails.PerformLayout()
        Me.SplitContainer12.Panel1.ResumeLayout(False)
        Me.SplitContainer12.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer12.ResumeLayout(False)
        CType(Me.TorqueSpeedChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.ResumeLayout(False)
        CType(Me.TorqueProfileChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpReg.ResumeLayout(False)
        Me.tpReg.PerformLayout()
        Me.SplitContainerRegen.Panel1.ResumeLayout(False)
        Me.SplitContainerRegen.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerRegen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerRegen.ResumeLayout(False)
        Me.tlpRegen.ResumeLayout(False)
        Me.tlpRegen.PerformLayout()
        Me.TabControl4.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.RegenChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.tpCam.ResumeLayout(False)
        Me.tpCam.PerformLayout()
        Me.TableLayoutPanel15.ResumeLayout(False)
        Me.TableLayoutPanel15.PerformLayout()
        CType(Me.BindingUnitLoad1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingUnitLoad2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingUnitLoad3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingUnitLoad4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingUnitCounter1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingUnitCounter2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingUnitCounter3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingUnitLoad5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingUnitLoad6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingUnitLoad7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingUnitLoad10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingUnitLoad11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingUnitProfile2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingUnitProfile1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingUnitProfile3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DisplayTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceVoltageFilter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelectedMotorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DriveBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DriveBindingSourceVoltage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DriveBindingSourceControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MotorBindingSourceOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MotorBindingSourceShaft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MotorBindingSourceEncoder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ServoSizeDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnitsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabControlMain As System.Windows.Forms.TabControl
    Friend WithEvents tpProfile As System.Windows.Forms.TabPage
    Friend WithEvents tpLoad As System.Windows.Forms.TabPage
    Friend WithEvents tpResult As System.Windows.Forms.TabPage
    Friend WithEvents tpDetail As System.Windows.Forms.TabPage
    Friend WithEvents tpReg As System.Windows.Forms.TabPage
    Friend WithEvents GraphGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ProfileChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents GraphButtonAcc As System.Windows.Forms.Button
    Friend WithEvents GraphButtonVel As System.Windows.Forms.Button
    Friend WithEvents GraphButtonPos As System.Windows.Forms.Button
    Friend WithEvents lblLoad1 As System.Windows.Forms.Label
    Friend WithEvents cbLoad1 As System.Windows.Forms.ComboBox
    Friend WithEvents ResultsRefreshButton As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DetailsMotorComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DetailsOption4ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TorqueSpeedChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents btnTranCalc As System.Windows.Forms.Button
    Friend WithEvents lblLoadProp As System.Windows.Forms.Label
    Friend WithEvents lblLoad12 As System.Windows.Forms.Label
    Friend WithEvents cbLoad11 As System.Windows.Forms.ComboBox
    Friend WithEvents lblLoad11 As System.Windows.Forms.Label
    Friend WithEvents cbLoad10 As System.Windows.Forms.ComboBox
    Friend WithEvents lblLoad10 As System.Windows.Forms.Label
    Friend WithEvents lblLoad9 As System.Windows.Forms.Label
    Friend WithEvents lblLoad8 As System.Windows.Forms.Label
    Friend WithEvents cbLoad7 As System.Windows.Forms.ComboBox
    Friend WithEvents lblLoad7 As System.Windows.Forms.Label
    Friend WithEvents cbLoad6 As System.Windows.Forms.ComboBox
    Friend WithEvents lblLoad6 As System.Windows.Forms.Label
    Friend WithEvents cbLoad5 As System.Windows.Forms.ComboBox
    Friend WithEvents lblLoad5 As System.Windows.Forms.Label
    Friend WithEvents cbLoad4 As System.Windows.Forms.ComboBox
    Friend WithEvents lblLoad4 As System.Windows.Forms.Label
    Friend WithEvents cbLoad2 As System.Windows.Forms.ComboBox
    Friend WithEvents lblLoad2 As System.Windows.Forms.Label
    Friend WithEvents pbMechanism As System.Windows.Forms.PictureBox
    Friend WithEvents lblLoadMech As System.Windows.Forms.Label
    Friend WithEvents cbMechanism As System.Windows.Forms.ComboBox
    Friend WithEvents lblTranProp As System.Windows.Forms.Label
    Friend WithEvents lblMechProp As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents rbRegFC As System.Windows.Forms.RadioButton
    Friend WithEvents rbRegNC As System.Windows.Forms.RadioButton
    Friend WithEvents lblRegenCapReq As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents lblRegenResReq As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents lblRegenReq As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents lblRegenAllow As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents lblRegenDrive As System.Windows.Forms.Label
    Friend WithEvents ToolStripOpen As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GettingStartedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpFilesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ResultsTableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GraphButtonTor As System.Windows.Forms.Button
    Friend WithEvents btnFriction As System.Windows.Forms.Button
    Friend WithEvents gbSeries As System.Windows.Forms.GroupBox
    Friend WithEvents ckDD As System.Windows.Forms.CheckBox
    Friend WithEvents ckSV As System.Windows.Forms.CheckBox
    Friend WithEvents ckSJ As System.Windows.Forms.CheckBox
    Friend WithEvents ckSIII As System.Windows.Forms.CheckBox
    Friend WithEvents ckSII As System.Windows.Forms.CheckBox
    Friend WithEvents ckSI As System.Windows.Forms.CheckBox
    Friend WithEvents btnRegenHelp As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbNameFilter As System.Windows.Forms.ComboBox
    Friend WithEvents btnInertia3 As System.Windows.Forms.Button
    Friend WithEvents btnInertia2 As System.Windows.Forms.Button
    Friend WithEvents DriveBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DriveBindingSourceVoltage As System.Windows.Forms.BindingSource
    Friend WithEvents DriveBindingSourceControl As System.Windows.Forms.BindingSource
    Friend WithEvents SelectedMotorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MotorBindingSourceOption As System.Windows.Forms.BindingSource
    Friend WithEvents MotorBindingSourceShaft As System.Windows.Forms.BindingSource
    Friend WithEvents MotorBindingSourceEncoder As System.Windows.Forms.BindingSource
    Friend WithEvents gbSelectedMotor As System.Windows.Forms.GroupBox
    Friend WithEvents lblMotorTitleTorC As System.Windows.Forms.Label
    Friend WithEvents lblMotorTitleMaxV As System.Windows.Forms.Label
    Friend WithEvents lblMotorTitleRatV As System.Windows.Forms.Label
    Friend WithEvents lblMotorTitleMaxI As System.Windows.Forms.Label
    Friend WithEvents lblMotorTitleRatI As System.Windows.Forms.Label
    Friend WithEvents lblMotorTitleMaxT As System.Windows.Forms.Label
    Friend WithEvents lblMotorTitleRatT As System.Windows.Forms.Label
    Friend WithEvents lblMotorTitlePower As System.Windows.Forms.Label
    Friend WithEvents lblMotorTitleIP As System.Windows.Forms.Label
    Friend WithEvents lblMotorTitleVoltage As System.Windows.Forms.Label
    Friend WithEvents lblMotorTitlePartNo As System.Windows.Forms.Label
    Friend WithEvents lblMotorTitleRatJRot As System.Windows.Forms.Label
    Friend WithEvents lblMotorTitleAccel As System.Windows.Forms.Label
    Friend WithEvents lblMotorTitlePRate As System.Windows.Forms.Label
    Friend WithEvents lblMotorTitleJRot As System.Windows.Forms.Label
    Friend WithEvents TorqueProfileChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents lblMotorVal16 As System.Windows.Forms.Label
    Friend WithEvents lblMotorVal15 As System.Windows.Forms.Label
    Friend WithEvents lblMotorVal14 As System.Windows.Forms.Label
    Friend WithEvents lblMotorVal13 As System.Windows.Forms.Label
    Friend WithEvents lblMotorVal12 As System.Windows.Forms.Label
    Friend WithEvents lblMotorVal11 As System.Windows.Forms.Label
    Friend WithEvents lblMotorVal10 As System.Windows.Forms.Label
    Friend WithEvents lblMotorVal9 As System.Windows.Forms.Label
    Friend WithEvents lblMotorVal8 As System.Windows.Forms.Label
    Friend WithEvents lblMotorVal7 As System.Windows.Forms.Label
    Friend WithEvents lblMotorVal6 As System.Windows.Forms.Label
    Friend WithEvents lblMotorVal5 As System.Windows.Forms.Label
    Friend WithEvents lblMotorVal4 As System.Windows.Forms.Label
    Friend WithEvents lblMotorVal3 As System.Windows.Forms.Label
    Friend WithEvents lblMotorVal1 As System.Windows.Forms.Label
    Friend WithEvents TabControl3 As System.Windows.Forms.TabControl
    Friend WithEvents InsertRowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents gbProfileUnits As System.Windows.Forms.GroupBox
    Friend WithEvents cbProfileLength As System.Windows.Forms.ComboBox
    Friend WithEvents cbProfileTorque As System.Windows.Forms.ComboBox
    Friend WithEvents ServoSizeDBDataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InsertDwellToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridViewRedGreenColumn1 As FensaTra.DataGridViewRedGreenColumn
    Friend WithEvents DataGridViewRedGreenColumn2 As FensaTra.DataGridViewRedGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn1 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn2 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn3 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewRedGreenColumn3 As FensaTra.DataGridViewRedGreenColumn
    Friend WithEvents DataGridViewRedGreenColumn4 As FensaTra.DataGridViewRedGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn4 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn5 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn6 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewRedGreenColumn5 As FensaTra.DataGridViewRedGreenColumn
    Friend WithEvents DataGridViewRedGreenColumn6 As FensaTra.DataGridViewRedGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn7 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn8 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn9 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewRedGreenColumn7 As FensaTra.DataGridViewRedGreenColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewRedGreenColumn8 As FensaTra.DataGridViewRedGreenColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewYellowGreenColumn10 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewYellowGreenColumn11 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewYellowGreenColumn12 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CableDataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ServoSizeDBDataSet As FensaTra.ServoSizeDBDataSet
    Friend WithEvents AttractionTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.AttractionTableAdapter
    Friend WithEvents CurrentFunctionTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.CurrentFunctionTableAdapter
    Friend WithEvents Friction_materialsTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.friction_materialsTableAdapter
    Friend WithEvents Friction_valuesTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.friction_valuesTableAdapter
    Friend WithEvents IpcodeTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.ipcodeTableAdapter
    Friend WithEvents MaterialTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.materialTableAdapter
    Friend WithEvents ModelTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.modelTableAdapter
    Friend WithEvents Model_ifTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.model_ifTableAdapter
    Friend WithEvents Model_ifinfoTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.model_ifinfoTableAdapter
    Friend WithEvents Model_optionTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.model_optionTableAdapter
    Friend WithEvents Model_optioninfoTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.model_optioninfoTableAdapter
    Friend WithEvents Model_resistorTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.model_resistorTableAdapter
    Friend WithEvents Model_standardTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.model_standardTableAdapter
    Friend WithEvents Model_voltageTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.model_voltageTableAdapter
    Friend WithEvents ModelMotorTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.ModelMotorTableAdapter
    Friend WithEvents ModelMotorUseTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.ModelMotorUseTableAdapter
    Friend WithEvents ModelMotorUseinfoTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.ModelMotorUseinfoTableAdapter
    Friend WithEvents ModelspecTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.modelspecTableAdapter
    Friend WithEvents MotorTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.motorTableAdapter
    Friend WithEvents Motor_encoderTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.motor_encoderTableAdapter
    Friend WithEvents Motor_encoderinfoTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.motor_encoderinfoTableAdapter
    Friend WithEvents Motor_irr_optionsTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.motor_irr_optionsTableAdapter
    Friend WithEvents Motor_linearTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.motor_linearTableAdapter
    Friend WithEvents Motor_optionTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.motor_optionTableAdapter
    Friend WithEvents Motor_optioninfoTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.motor_optioninfoTableAdapter
    Friend WithEvents Motor_scaleTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.motor_scaleTableAdapter
    Friend WithEvents Motor_shaftTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.motor_shaftTableAdapter
    Friend WithEvents Motor_shaftinfoTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.motor_shaftinfoTableAdapter
    Friend WithEvents Motor_standardTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.motor_standardTableAdapter
    Friend WithEvents Motor_stockTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.motor_stockTableAdapter
    Friend WithEvents Motor_voltageTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.motor_voltageTableAdapter
    Friend WithEvents MotorspecTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.motorspecTableAdapter
    Friend WithEvents Motorspec_momentTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.motorspec_momentTableAdapter
    Friend WithEvents PowerTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.powerTableAdapter
    Friend WithEvents Resistor_stockTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.resistor_stockTableAdapter
    Friend WithEvents SeriesTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.seriesTableAdapter
    Friend WithEvents SpecstringTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.specstringTableAdapter
    Friend WithEvents StandardTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.standardTableAdapter
    Friend WithEvents ThermalFunctionTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.ThermalFunctionTableAdapter
    Friend WithEvents Torque_dataTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.torque_dataTableAdapter
    Friend WithEvents UnitTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.unitTableAdapter
    Friend WithEvents Unit_prefixTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.unit_prefixTableAdapter
    Friend WithEvents UnitinfoTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.unitinfoTableAdapter
    Friend WithEvents WindingRiseTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.WindingRiseTableAdapter
    Friend WithEvents cbLoad3 As System.Windows.Forms.ComboBox
    Friend WithEvents MotorStockBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewRedGreenColumn9 As FensaTra.DataGridViewRedGreenColumn
    Friend WithEvents DataGridViewRedGreenColumn10 As FensaTra.DataGridViewRedGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn13 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn14 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn15 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewRedGreenColumn11 As FensaTra.DataGridViewRedGreenColumn
    Friend WithEvents DataGridViewRedGreenColumn12 As FensaTra.DataGridViewRedGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn16 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn17 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn18 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents ProfileContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents InsertMidpointToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents AcceptValueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridViewRedGreenColumn13 As FensaTra.DataGridViewRedGreenColumn
    Friend WithEvents DataGridViewRedGreenColumn14 As FensaTra.DataGridViewRedGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn19 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn20 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn21 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewRedGreenColumn15 As FensaTra.DataGridViewRedGreenColumn
    Friend WithEvents DataGridViewRedGreenColumn16 As FensaTra.DataGridViewRedGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn22 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn23 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn24 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewRedGreenColumn17 As FensaTra.DataGridViewRedGreenColumn
    Friend WithEvents DataGridViewRedGreenColumn18 As FensaTra.DataGridViewRedGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn25 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn26 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn27 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewRedGreenColumn19 As FensaTra.DataGridViewRedGreenColumn
    Friend WithEvents DataGridViewRedGreenColumn20 As FensaTra.DataGridViewRedGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn28 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn29 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn30 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewRedGreenColumn21 As FensaTra.DataGridViewRedGreenColumn
    Friend WithEvents DataGridViewRedGreenColumn22 As FensaTra.DataGridViewRedGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn31 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn32 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn33 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewRedGreenColumn23 As FensaTra.DataGridViewRedGreenColumn
    Friend WithEvents DataGridViewRedGreenColumn24 As FensaTra.DataGridViewRedGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn34 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn35 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn36 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewRedGreenColumn25 As FensaTra.DataGridViewRedGreenColumn
    Friend WithEvents DataGridViewRedGreenColumn26 As FensaTra.DataGridViewRedGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn37 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn38 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn39 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewRedGreenColumn27 As FensaTra.DataGridViewRedGreenColumn
    Friend WithEvents DataGridViewRedGreenColumn28 As FensaTra.DataGridViewRedGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn40 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn41 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn42 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewRedGreenColumn29 As FensaTra.DataGridViewRedGreenColumn
    Friend WithEvents DataGridViewRedGreenColumn30 As FensaTra.DataGridViewRedGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn43 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn44 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn45 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewRedGreenColumn31 As FensaTra.DataGridViewRedGreenColumn
    Friend WithEvents DataGridViewRedGreenColumn32 As FensaTra.DataGridViewRedGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn46 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn47 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn48 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewRedGreenColumn33 As FensaTra.DataGridViewRedGreenColumn
    Friend WithEvents DataGridViewRedGreenColumn34 As FensaTra.DataGridViewRedGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn49 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn50 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents DataGridViewYellowGreenColumn51 As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GraphButtonJerk As System.Windows.Forms.Button
    Friend WithEvents lblWarning As System.Windows.Forms.Label
    Friend WithEvents DataGridViewCostColumn1 As FensaTra.DataGridViewCostColumn
    Friend WithEvents lblYasRes As System.Windows.Forms.Label
    Friend WithEvents ckResistor As System.Windows.Forms.CheckBox
    Friend WithEvents lblResPartNo As System.Windows.Forms.Label
    Friend WithEvents lblResCap As System.Windows.Forms.Label
    Friend WithEvents lblResRes As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TabControl4 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents tbRegenEQ As System.Windows.Forms.RichTextBox
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblNoTData As System.Windows.Forms.Label
    Friend WithEvents ToolStripContainer1 As System.Windows.Forms.ToolStripContainer
    Friend WithEvents SplitContainerRegen As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer4 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer6 As System.Windows.Forms.SplitContainer
    Friend WithEvents btnInertia1 As System.Windows.Forms.Button
    Friend WithEvents lblRequired As System.Windows.Forms.Label
    Friend WithEvents btnInertia4 As System.Windows.Forms.Button
    Friend WithEvents lblAppVal11 As System.Windows.Forms.Label
    Friend WithEvents lblAppVal10 As System.Windows.Forms.Label
    Friend WithEvents lblAppVal7 As System.Windows.Forms.Label
    Friend WithEvents lblAppVal6 As System.Windows.Forms.Label
    Friend WithEvents lblAppVal16 As System.Windows.Forms.Label
    Friend WithEvents lblApplicationTitle As System.Windows.Forms.Label
    Friend WithEvents lblMotorTitle As System.Windows.Forms.Label
    Friend WithEvents SplitContainerLoadBottom As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainerLoadCounter As System.Windows.Forms.SplitContainer
    Friend WithEvents lblCounter3 As System.Windows.Forms.Label
    Friend WithEvents lblCounterProp As System.Windows.Forms.Label
    Friend WithEvents cbCounter3 As System.Windows.Forms.ComboBox
    Friend WithEvents lblCounter1 As System.Windows.Forms.Label
    Friend WithEvents cbCounter1 As System.Windows.Forms.ComboBox
    Friend WithEvents lblCounter2 As System.Windows.Forms.Label
    Friend WithEvents cbCounter2 As System.Windows.Forms.ComboBox
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents btnMech3 As System.Windows.Forms.Button
    Friend WithEvents btnMech2 As System.Windows.Forms.Button
    Friend WithEvents btnMech1 As System.Windows.Forms.Button
    Friend WithEvents btnMech0 As System.Windows.Forms.Button
    Friend WithEvents btnMech4 As System.Windows.Forms.Button
    Friend WithEvents btnMech5 As System.Windows.Forms.Button
    Friend WithEvents btnMech6 As System.Windows.Forms.Button
    Friend WithEvents btnMech7 As System.Windows.Forms.Button
    Friend WithEvents LoadPanel As System.Windows.Forms.Panel
    Friend WithEvents tpIntro As System.Windows.Forms.TabPage
    Friend WithEvents lblDisclaimer As System.Windows.Forms.Label
    Friend WithEvents pbWarning As System.Windows.Forms.PictureBox
    Friend WithEvents pbIntroScreen As System.Windows.Forms.PictureBox
    Friend WithEvents SplitContainerLoadMain As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainerMechTran As System.Windows.Forms.SplitContainer
    Friend WithEvents RegenPlotPanel As System.Windows.Forms.Panel
    Friend WithEvents BindingUnitLoad1 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingUnitLoad2 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingUnitLoad3 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingUnitLoad4 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingUnitLoad5 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingUnitLoad6 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingUnitLoad7 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingUnitLoad10 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingUnitLoad11 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingUnitProfile1 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingUnitProfile2 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingUnitMag1 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingUnitCounter1 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingUnitCounter2 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingUnitCounter3 As System.Windows.Forms.BindingSource
    Friend WithEvents tpCSV As System.Windows.Forms.TabPage
    Friend WithEvents lblCSVFile As System.Windows.Forms.Label
    Friend WithEvents btnFindCSV As System.Windows.Forms.Button
    Friend WithEvents tbCSVFile As System.Windows.Forms.TextBox
    Friend WithEvents btnUseCSV As System.Windows.Forms.Button
    Friend WithEvents btnRemoveCSV As System.Windows.Forms.Button
    Friend WithEvents tlpLoad As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpMechanism As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpTransmission As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpMechButtons As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tbRTFilterMax As System.Windows.Forms.TextBox
    Friend WithEvents tbRTFilterMin As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnShowAllMotors As System.Windows.Forms.Button
    Friend WithEvents tbIRatioFilter As System.Windows.Forms.TextBox
    Friend WithEvents ckIRatioFilter As System.Windows.Forms.CheckBox
    Friend WithEvents ckFOSFilter As System.Windows.Forms.CheckBox
    Friend WithEvents tlpInfoPage As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlpResultsFilters As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel8 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblCompany As System.Windows.Forms.Label
    Friend WithEvents tbCompany As System.Windows.Forms.TextBox
    Friend WithEvents lblNotes As System.Windows.Forms.Label
    Friend WithEvents lblAddress As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblTelephone As System.Windows.Forms.Label
    Friend WithEvents lblEmail As System.Windows.Forms.Label
    Friend WithEvents tbAddress As System.Windows.Forms.TextBox
    Friend WithEvents tbName As System.Windows.Forms.TextBox
    Friend WithEvents tbTelephone As System.Windows.Forms.TextBox
    Friend WithEvents tbEmail As System.Windows.Forms.TextBox
    Friend WithEvents lblProject As System.Windows.Forms.Label
    Friend WithEvents lblCustomer As System.Windows.Forms.Label
    Friend WithEvents tbCustomer As System.Windows.Forms.TextBox
    Friend WithEvents tbProject As System.Windows.Forms.TextBox
    Friend WithEvents RecentFilesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripPDF As System.Windows.Forms.ToolStripButton
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpDetails As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel10 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel12 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpRegen As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel15 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Splitter2 As System.Windows.Forms.Splitter
    Friend WithEvents tpCam As System.Windows.Forms.TabPage
    Friend WithEvents btnCamtoolDisconnect As System.Windows.Forms.Button
    Friend WithEvents btnCamtoolConnect As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ConnectionCountLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents TableLayoutPanel16 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ShownCriteriaToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MotorPowerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RatedTorqueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PeakTorqueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RatedSpeedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PeakSpeedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InertiaRatioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cbProfileTime As System.Windows.Forms.ComboBox
    Friend WithEvents BindingUnitProfile3 As System.Windows.Forms.BindingSource
    Friend WithEvents btnAxisSwap As System.Windows.Forms.Button
    Friend WithEvents DataGridViewCostColumn2 As FensaTra.DataGridViewCostColumn
    Friend WithEvents DataGridViewCostColumn3 As FensaTra.DataGridViewCostColumn
    Friend WithEvents DataGridViewCostColumn4 As FensaTra.DataGridViewCostColumn
    Friend WithEvents DataGridViewCostColumn5 As FensaTra.DataGridViewCostColumn
    Friend WithEvents DataGridViewCostColumn6 As FensaTra.DataGridViewCostColumn
    Friend WithEvents btnEffInfo As System.Windows.Forms.Button
    Friend WithEvents btnForceMarginInfo As System.Windows.Forms.Button
    Friend WithEvents ckBrake As System.Windows.Forms.CheckBox
    Friend WithEvents ckSeal As System.Windows.Forms.CheckBox
    Friend WithEvents cbVolFilter As System.Windows.Forms.ComboBox
    Friend WithEvents BindingSourceVoltageFilter As System.Windows.Forms.BindingSource
    Friend WithEvents ckVoltage As System.Windows.Forms.CheckBox
    Friend WithEvents MotorResultDataTable As System.Windows.Forms.DataGridView
    Friend WithEvents DisplayTableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ckAppData As System.Windows.Forms.CheckBox
    Friend WithEvents ckFOS As System.Windows.Forms.CheckBox
    Friend WithEvents ProfileTable As FensaTra.ProfileTable
    Friend WithEvents ProfileSplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents ImportProfileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblCName As System.Windows.Forms.Label
    Friend WithEvents lblCCompany As System.Windows.Forms.Label
    Friend WithEvents lblCAddress As System.Windows.Forms.Label
    Friend WithEvents lblCTelephone As System.Windows.Forms.Label
    Friend WithEvents lblCEmail As System.Windows.Forms.Label
    Friend WithEvents lblUser As System.Windows.Forms.Label
    Friend WithEvents tbCCompany As System.Windows.Forms.TextBox
    Friend WithEvents tbCAddress As System.Windows.Forms.TextBox
    Friend WithEvents tbCTelephone As System.Windows.Forms.TextBox
    Friend WithEvents tbCEmail As System.Windows.Forms.TextBox
    Friend WithEvents tbLoad1 As FensaTra.CustomTextBox
    Friend WithEvents tbLoad2 As FensaTra.CustomTextBox
    Friend WithEvents tbLoad3a As FensaTra.CustomTextBox
    Friend WithEvents tbLoad4 As FensaTra.CustomTextBox
    Friend WithEvents tbLoad5 As FensaTra.CustomTextBox
    Friend WithEvents tbLoad6 As FensaTra.CustomTextBox
    Friend WithEvents tbLoad7 As FensaTra.CustomTextBox
    Friend WithEvents tbLoad8 As FensaTra.CustomTextBox
    Friend WithEvents tbLoad9 As FensaTra.CustomTextBox
    Friend WithEvents tbLoad10 As FensaTra.CustomTextBox
    Friend WithEvents tbLoad11 As FensaTra.CustomTextBox
    Friend WithEvents tbLoad12 As FensaTra.CustomTextBox
    Friend WithEvents tbCounter1 As FensaTra.CustomTextBox
    Friend WithEvents tbCounter2 As FensaTra.CustomTextBox
    Friend WithEvents tbCounter3 As FensaTra.CustomTextBox
    Friend WithEvents RegenChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ckSpeedFilter As System.Windows.Forms.CheckBox
    Friend WithEvents noMotorLabel As System.Windows.Forms.Label
    Friend WithEvents tbNotes As System.Windows.Forms.TextBox
    Friend WithEvents lblSpacer As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents GraphButtonMSpeed As System.Windows.Forms.Button
    Friend WithEvents tbLoad3b As FensaTra.CustomTextBox
    Friend WithEvents lblLoad3a As System.Windows.Forms.Label
    Friend WithEvents lblLoad3b As System.Windows.Forms.Label
    Friend WithEvents ExportCSVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblMotorTitleInertia As System.Windows.Forms.Label
    Friend WithEvents lblAppVal17 As System.Windows.Forms.Label
    Friend WithEvents lblInputVoltage As System.Windows.Forms.Label
    Friend WithEvents tbInputVoltage As FensaTra.CustomTextBox
    Friend WithEvents Model_BusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Model_busTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.model_busTableAdapter
    Friend WithEvents ckS7 As System.Windows.Forms.CheckBox
    Friend WithEvents SplitContainer12 As System.Windows.Forms.SplitContainer
    Friend WithEvents tbTBreakdown As System.Windows.Forms.RichTextBox
    Friend WithEvents DetailsDriveComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PartnoColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MotorspidColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents motorid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PowerColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TrmsratColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TrmsfosColumn As FensaTra.DataGridViewRedGreenColumn
    Friend WithEvents TrmsreqColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TmaxratColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TmaxfosColumn As FensaTra.DataGridViewRedGreenColumn
    Friend WithEvents TmaxreqColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VrmsratColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VrmsfosColumn As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents VrmsreqColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VmaxratColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VmaxfosColumn As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents VmaxreqColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IratioratColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IratiofosColumn As FensaTra.DataGridViewYellowGreenColumn
    Friend WithEvents IratioreqColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents costfactorColumn As FensaTra.DataGridViewCostColumn
    Friend WithEvents mincostColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents motorcostColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblGearMotorDisclaimer As System.Windows.Forms.Label
    Friend WithEvents ckS7GB As System.Windows.Forms.CheckBox
End Class
