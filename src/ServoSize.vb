' Drives the main sizing form. It loads the motor database into a typed dataset, builds a display
' table of motor ratings and costs, restores saved user data and window layout, and can open a
' project file named on the command line. Text boxes and unit combo boxes for load, mechanism,
' counterweight and transmission values write into the shared ProjectClass instance, each value
' scaled by the combo's selected multiplier. A chain of dirty flags runs from profile to results
' to form, and the form flag refreshes the window title. Load has a fixed order: the tables are
' filled before the display table is built, and the control dictionaries are built before tooltips
' are set.
Imports System.Xml.Schema
Imports PdfSharp
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf
Imports WinForms = System.Windows.Forms
Imports System.IO
Imports System.Runtime.InteropServices


Partial Public Class ServoSize
    Inherits System.Windows.Forms.Form

    'data objects of project and forms
    Dim Project As New ProjectClass
    ''' <summary>
    ''' One instance of each helper form is made with the main form and reused for its whole
    ''' lifetime.
    ''' </summary>
    Dim FricForm As New Friction
    Dim TransForm As New Transmission
    Dim MagForm As New MagWayTable

    'the profile chart point whose value label is shown, or -1
    Dim LabelledPointIndex As Integer = -1

    'Table filtering flags
    'used to filter based on stock or not based on usage status
    Dim FillOPT As Boolean = True

    'Dirty event handlers for title updating
    Private _FormDirty As Boolean = False
    ''' <summary>
    ''' Every assignment, true or false, calls TitleChange, so the title follows the flag even when
    ''' it is cleared.
    ''' </summary>
    Private Property FormDirty() As Boolean
        Get
            Return _FormDirty
        End Get
        Set(ByVal value As Boolean)
            _FormDirty = value
            Me.TitleChange()
        End Set
    End Property
    Private _ResultsDirty As Boolean = False
    ''' <summary>
    ''' Setting this true also sets FormDirty true; setting it false leaves FormDirty as it is.
    ''' </summary>
    Private Property ResultsDirty() As Boolean
        Get
            Return _ResultsDirty
        End Get
        Set(ByVal value As Boolean)
            _ResultsDirty = value
            If _ResultsDirty Then
                Me.FormDirty = True
            End If
        End Set
    End Property
    Private _ProfileDirty As Boolean = False
    ''' <summary>
    ''' Setting this true cascades to ResultsDirty and then FormDirty, so one profile edit marks all
    ''' three levels and updates the title.
    ''' </summary>
    Private Property ProfileDirty() As Boolean
        Get
            Return _ProfileDirty
        End Get
        Set(ByVal value As Boolean)
            _ProfileDirty = value
            If _ProfileDirty Then
                Me.ResultsDirty = True
            End If
        End Set
    End Property
    Private _CableDirty As Boolean = False
    ''' <summary>
    ''' Unlike the other flags, this one sets nothing else and does not touch the title.
    ''' </summary>
    Private Property CableDirty() As Boolean
        Get
            Return _CableDirty
        End Get
        Set(ByVal value As Boolean)
            _CableDirty = value
        End Set
    End Property

    'Client connection data
    Dim _Connections As New List(Of ConnectionInfo)

    'used to keep track of what is going on in the drawing window
    Dim PosRange As Double = 0

    'used to filter shown motors
    Dim motorFilter As String = "motorid = 0"
    ''' <summary>
    ''' "TRUE" as a row filter expression keeps every row, so these two start out filtering nothing;
    ''' motorFilter starts with only the motorid 0 term.
    ''' </summary>
    Dim SeriesFilter As String = "TRUE"
    Dim ModelFilter As String = "TRUE"

    ' Used to track when to update plots
    ' Boolean equiv to background process active Or not
    Dim IsLoading As Boolean = False

    'used to add error checking to combo and textboxes
    Dim LoadComboBoxes As New Generic.Dictionary(Of Integer, System.Windows.Forms.ComboBox)
    ''' <summary>
    ''' Keys are the field numbers of the load controls. Combo keys skip 8 and 9 and label keys skip
    ''' 3, so loops over the combos or labels must go by key, not by 1 to Count.
    ''' </summary>
    Dim LoadTextBoxes As New Generic.Dictionary(Of Integer, CustomTextBox)
    Dim LoadLabels As New Generic.Dictionary(Of Integer, WinForms.Label)

    'Used to render properly

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The order matters: the tables must be filled before FillResultsTable and the model filter
    ''' read them, and SetInertias must run before anything that uses Project.InertiaVals.
    ''' </summary>
    Private Sub ServoSize_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        setAdapters()
        ' A database that failed to load has closed the form already.
        If Me.IsDisposed Then Exit Sub
        ' Builds DisplayTable from the motorspec, power and motor_stock tables that setAdapters
        ' just filled.
        Me.FillResultsTable()
        Me.SetUserData()
        Me.FillUserDataFields()
        Me.SetRecentFiles()

        ' Fills the four InertiaVals slots so later cycle sums find objects and not Nothing.
        SetInertias()
        AddProjectEventHandlers()

        InitializeTable()
        ' SetDictionary must come before SetTextBoxToolTips, which walks LoadTextBoxes.
        SetDictionary()
        SetFormSize()

        ' Stores the model filter string for later use; it is not applied to any view here.
        Me.FilterModels()

        Call Me.SetTextBoxToolTips()
        ' Keeps the regen equation text as it was at load time.
        Me.RegenText = Me.tbRegenEQ.Text

        ' Starts with the first mechanism entry selected.
        cbMechanism.SelectedIndex = 0

        ' A path with spaces reaches the program as several arguments, so they are joined until
        ' they form an existing file.
        If My.Application.CommandLineArgs.Count > 0 Then
            Dim count As Integer = 0
            Dim s As String = ""
            ' Appends one argument per pass and stops at the first joined string that names an
            ' existing file, or when the arguments run out. For example, arguments "a" and "b.dat"
            ' give "a", then "a b.dat". Because And does not short-circuit, both tests run on
            ' every pass, and the first test on the empty start string is false.
            Do While Not My.Computer.FileSystem.FileExists(s) And My.Application.CommandLineArgs.Count > count
                s &= " " & My.Application.CommandLineArgs(count)
                count += 1
                s = s.Trim()
            Loop
            ' The splash screen is closed before either opening the file or showing the message
            ' box.
            SplashForm.Dispose()
            If My.Computer.FileSystem.FileExists(s) Then
                Me.OpenAtPath(s)
            Else
                MsgBox("Failed to locate file", MsgBoxStyle.Critical, "File Not Found")
            End If
        End If

        'Means that if the user clicks save without saving, he will be warned
        Me.FormDirty = False
    End Sub

    ''' <summary>
    ''' Each menu entry keeps the full path in Tag and in its tooltip and shows only the file name.
    ''' A missing setting disables the menu.
    ''' </summary>
    Private Sub SetRecentFiles()
        If Not IsNothing(My.Settings.RecentFiles) Then
            Me.RecentFilesToolStripMenuItem.DropDown.Items.Clear()
            ' Rebuilds the list from the settings each time because the old entries were cleared
            ' above.
            For Each e As String In My.Settings.RecentFiles
                Dim itm As New ToolStripMenuItem ' Mono reports only menu items to DropDownItemClicked
                itm.Tag = e
                itm.ToolTipText = e
                ' Splits on both separator characters so paths in either style give the bare file
                ' name.
                Dim paths As String() = e.Split("\"c, "/"c)
                Dim fname As String = paths(paths.Length - 1)
                ' Drops the last four characters, which removes a dot and a three-letter
                ' extension; "dir/pump.abc" shows as "pump".
                itm.Text = fname.Remove(fname.Length - 4)
                Me.RecentFilesToolStripMenuItem.DropDown.Items.Add(itm)
            Next
        Else
            ' With no saved list, the menu is disabled and its items are left as they are.
            Me.RecentFilesToolStripMenuItem.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Copies the saved contact settings into the project and clears the notes, so a new project
    ''' starts with the user's stored details.
    ''' </summary>
    Private Sub SetUserData()
        Me.Project.UserData.Company = My.Settings.Company
        Me.Project.UserData.Address = My.Settings.Address
        Me.Project.UserData.Name = My.Settings.Name
        Me.Project.UserData.Telephone = My.Settings.Telephone
        Me.Project.UserData.Email = My.Settings.Email
        ' Notes are not kept in settings, so each new project starts with empty notes.
        Me.Project.UserData.Notes = ""
    End Sub

    ''' <summary>
    ''' Sets each display row's motorcost from the motor_stock rows with the same motorsp_id,
    ''' keeping the highest parsed cost. It compares every display row with every stock row.
    ''' </summary>
    Private Sub SetOPTCosts()
        Dim cost As Double
        For Each displayRow As ServoSizeDBDataSet.DisplayTableRow In Me.ServoSizeDBDataSet.DisplayTable
            For Each stockRow As ServoSizeDBDataSet.motor_stockRow In Me.ServoSizeDBDataSet.motor_stock
                ' A display row with no matching stock row keeps whatever motorcost it already
                ' has.
                If stockRow.motorsp_id = displayRow.motorsp_id Then
                    ' Cost is stored as text, so it is parsed here. For example, stock costs "120"
                    ' and then "95" leave 120, since 95 is not higher.
                    If Double.TryParse(stockRow.Cost, cost) Then
                        ' A zero cost means none has been set yet, so the first parsed value is
                        ' taken without comparison.
                        If displayRow.motorcost = 0 Then
                            displayRow.motorcost = cost
                        ElseIf displayRow.motorcost < cost Then
                            displayRow.motorcost = cost
                        End If
                    Else
                        displayRow.motorcost = 0
                    End If
                End If
            Next stockRow
        Next displayRow
    End Sub

    ''' <summary>
    ''' Fills every typed table from the database and then sets up the unit strings and unit combos.
    ''' If any fill or setup step throws, the catch shows a message and closes the form, which
    ''' ServoSize_Load detects through IsDisposed.
    ''' </summary>
    Private Sub setAdapters()
        Try
            ' The unit table is filled first because the unit combo boxes bind to it.
            Me.UnitTableAdapter.Fill(Me.ServoSizeDBDataSet.unit)
            Me.Torque_dataTableAdapter.Fill(Me.ServoSizeDBDataSet.torque_data)
            Me.Resistor_stockTableAdapter.Fill(Me.ServoSizeDBDataSet.resistor_stock)
            Me.PowerTableAdapter.Fill(Me.ServoSizeDBDataSet.power)
            Me.MotorspecTableAdapter.Fill(Me.ServoSizeDBDataSet.motorspec)
            Me.Motor_voltageTableAdapter.Fill(Me.ServoSizeDBDataSet.motor_voltage)
            Me.Motor_stockTableAdapter.Fill(Me.ServoSizeDBDataSet.motor_stock)
            Me.Motor_shaftinfoTableAdapter.Fill(Me.ServoSizeDBDataSet.motor_shaftinfo)
            Me.Motor_shaftTableAdapter.Fill(Me.ServoSizeDBDataSet.motor_shaft)
            Me.Motor_optioninfoTableAdapter.Fill(Me.ServoSizeDBDataSet.motor_optioninfo)
            Me.Motor_optionTableAdapter.Fill(Me.ServoSizeDBDataSet.motor_option)
            Me.Motor_linearTableAdapter.Fill(Me.ServoSizeDBDataSet.motor_linear)
            Me.Motor_irr_optionsTableAdapter.Fill(Me.ServoSizeDBDataSet.motor_irr_options)
            Me.Motor_encoderinfoTableAdapter.Fill(Me.ServoSizeDBDataSet.motor_encoderinfo)
            Me.Motor_encoderTableAdapter.Fill(Me.ServoSizeDBDataSet.motor_encoder)
            Me.MotorTableAdapter.Fill(Me.ServoSizeDBDataSet.motor)
            Me.ModelspecTableAdapter.Fill(Me.ServoSizeDBDataSet.modelspec)
            Me.ModelMotorTableAdapter.Fill(Me.ServoSizeDBDataSet.ModelMotor)
            Me.Model_voltageTableAdapter.Fill(Me.ServoSizeDBDataSet.model_voltage)
            Me.Model_resistorTableAdapter.Fill(Me.ServoSizeDBDataSet.model_resistor)
            Me.Model_optioninfoTableAdapter.Fill(Me.ServoSizeDBDataSet.model_optioninfo)
            Me.Model_optionTableAdapter.Fill(Me.ServoSizeDBDataSet.model_option)
            Me.Model_ifinfoTableAdapter.Fill(Me.ServoSizeDBDataSet.model_ifinfo)
            Me.Model_ifTableAdapter.Fill(Me.ServoSizeDBDataSet.model_if)
            Me.ModelTableAdapter.Fill(Me.ServoSizeDBDataSet.model)
            Me.MaterialTableAdapter.Fill(Me.ServoSizeDBDataSet.material)
            Me.IpcodeTableAdapter.Fill(Me.ServoSizeDBDataSet.ipcode)
            Me.Friction_valuesTableAdapter.Fill(Me.ServoSizeDBDataSet.friction_values)
            Me.Friction_materialsTableAdapter.Fill(Me.ServoSizeDBDataSet.friction_materials)
            Me.ThermalFunctionTableAdapter.Fill(Me.ServoSizeDBDataSet.ThermalFunction)
            Me.CurrentFunctionTableAdapter.Fill(Me.ServoSizeDBDataSet.CurrentFunction)
            Me.WindingRiseTableAdapter.Fill(Me.ServoSizeDBDataSet.WindingRise)
            Me.Model_busTableAdapter.Fill(Me.ServoSizeDBDataSet.model_bus)
            ' Runs only after all fills succeed, so it sees the full unit table.
            FunctionsModule.SetUnitStrings(ServoSizeDBDataSet)
            ' Mono leaves bound combo boxes unselected when their table fills after binding.
            For Each unitCombo In {cbLoad1, cbLoad2, cbLoad3, cbLoad4, cbLoad5, cbLoad6, cbLoad7, cbLoad10, cbLoad11, cbCounter1, cbCounter2, cbCounter3, cbProfileLength, cbProfileTorque, cbProfileTime}
                unitCombo.SelectedIndex = 0
                ' Mono also leaves them unselected when a filter keeps the list position; .NET selects it.
                AddHandler CType(unitCombo.DataSource, BindingSource).ListChanged, Sub(s, ev) If unitCombo.SelectedIndex < 0 And unitCombo.Items.Count > 0 Then unitCombo.SelectedIndex = CType(s, BindingSource).Position
            Next
        Catch ex As Exception
            ' Closes the splash screen before the message box so the box is not hidden behind it.
            SplashForm.Dispose()
            MessageBox.Show("Unable to load SigmaSelect motor database.", "Access Database failed to load", MessageBoxButtons.OK)
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Runs FilterMotors and then ApplyFilters, in that order, to set the motor table's first view.
    ''' </summary>
    Private Sub InitializeTable()
        FilterMotors()
        ApplyFilters()
    End Sub

    Private Sub SetTextBoxToolTips()
        ' Looping from 1 to Count only works because LoadTextBoxes keys run from 1 to 12 without
        ' gaps. This requires SetDictionary to have run first.
        For i As Integer = 1 To Me.LoadTextBoxes.Count
            Me.ToolTip.SetToolTip(Me.LoadTextBoxes(i), Me.LoadTextBoxes(i).TooltipText)
        Next
    End Sub

    ''' <summary>
    ''' Project mechanism changes go to MechanismChange, and plot requests from the profile table go
    ''' to UpdateProfile.
    ''' </summary>
    Private Sub AddProjectEventHandlers()
        AddHandler Me.Project.MechanismChangeEvent, AddressOf Me.MechanismChange
        AddHandler Me.ProfileTable.PlotEvent, AddressOf UpdateProfile
    End Sub

    ''' <summary>
    ''' Initializes array of sum inertias for cycle summation
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetInertias()
        ' Four slots, indexes 0 to 3, each get a new SumInertiaClass.
        For i As Integer = 0 To 3
            Me.Project.InertiaVals(i) = New SumInertiaClass
        Next
    End Sub

    ''' <summary>
    ''' Initializes dictionary, for accesing combo and textboxes by number
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDictionary()
        ' Combo keys match the number in each control name, so 8 and 9 have no entry: tbLoad8 and
        ' tbLoad9 have no unit combo.
        Me.LoadComboBoxes.Add(1, Me.cbLoad1)
        Me.LoadComboBoxes.Add(2, Me.cbLoad2)
        Me.LoadComboBoxes.Add(3, Me.cbLoad3)
        Me.LoadComboBoxes.Add(4, Me.cbLoad4)
        Me.LoadComboBoxes.Add(5, Me.cbLoad5)
        Me.LoadComboBoxes.Add(6, Me.cbLoad6)
        Me.LoadComboBoxes.Add(7, Me.cbLoad7)
        ' Entries 10 and 11 also line up with Project.Units indexes 9 and 10, one lower, as the
        ' combo handlers use.
        Me.LoadComboBoxes.Add(10, Me.cbLoad10)
        Me.LoadComboBoxes.Add(11, Me.cbLoad11)

        ' Key 3 maps to tbLoad3a, the friction coefficient box; tbLoad3b is not in this
        ' dictionary, so the tooltip loop skips it.
        Me.LoadTextBoxes.Add(1, Me.tbLoad1)
        Me.LoadTextBoxes.Add(2, Me.tbLoad2)
        Me.LoadTextBoxes.Add(3, Me.tbLoad3a)
        Me.LoadTextBoxes.Add(4, Me.tbLoad4)
        Me.LoadTextBoxes.Add(5, Me.tbLoad5)
        Me.LoadTextBoxes.Add(6, Me.tbLoad6)
        Me.LoadTextBoxes.Add(7, Me.tbLoad7)
        Me.LoadTextBoxes.Add(8, Me.tbLoad8)
        Me.LoadTextBoxes.Add(9, Me.tbLoad9)
        Me.LoadTextBoxes.Add(10, Me.tbLoad10)
        Me.LoadTextBoxes.Add(11, Me.tbLoad11)
        Me.LoadTextBoxes.Add(12, Me.tbLoad12)

        ' Key 3 is absent because the two friction boxes use lblLoad3a and lblLoad3b.
        Me.LoadLabels.Add(1, Me.lblLoad1)
        Me.LoadLabels.Add(2, Me.lblLoad2)
        Me.LoadLabels.Add(4, Me.lblLoad4)
        Me.LoadLabels.Add(5, Me.lblLoad5)
        Me.LoadLabels.Add(6, Me.lblLoad6)
        Me.LoadLabels.Add(7, Me.lblLoad7)
        Me.LoadLabels.Add(8, Me.lblLoad8)
        Me.LoadLabels.Add(9, Me.lblLoad9)
        Me.LoadLabels.Add(10, Me.lblLoad10)
        Me.LoadLabels.Add(11, Me.lblLoad11)
        Me.LoadLabels.Add(12, Me.lblLoad12)
    End Sub

    ''' <summary>
    ''' Restores the saved window state, size and position. A maximized window keeps its default
    ''' size and position.
    ''' </summary>
    Private Sub SetFormSize()
        Me.tpIntro.BackgroundImage = Nothing
        ' Only Maximized is restored as a state; any other saved state falls through to the size
        ' and position branch.
        If My.Settings.WindowState = FormWindowState.Maximized Then
            Me.WindowState = My.Settings.WindowState
        Else
            Dim Width As Double = My.Settings.Width
            Dim Height As Double = My.Settings.Height
            Dim X As Double = My.Settings.X
            Dim Y As Double = My.Settings.y

            ' Width and height are applied even when the position is skipped.
            Me.Width = CInt(Width)
            Me.Height = CInt(Height)
            'sets the location only if cache locations are not nan
            If Not Double.IsNaN(X) And Not Double.IsNaN(Y) Then
                'if off screen, start at same location
                If X < 0 Or X > My.Computer.Screen.Bounds.Width Then X = Me.Location.X
                ' Each coordinate is checked alone against the primary screen bounds. A saved X of
                ' -50 is replaced by the form's current X while a valid Y is kept.
                If Y < 0 Or Y > My.Computer.Screen.Bounds.Height Then Y = Me.Location.Y
                Me.Location = New Point(CInt(X), CInt(Y))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills the results table with database values
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub FillResultsTable()

        ' Create table values from database
        For Each row As ServoSizeDBDataSet.motorspecRow In Me.ServoSizeDBDataSet.motorspec
            ' Only rows with mask 1 and a positive power_id are shown; FindBypower_id below
            ' depends on that id being present.
            If ((row.mask = 1) And (row.power_id > 0)) Then
                ' Each accepted motorspec row becomes one new DisplayTable row that copies its
                ' ratings.
                Dim newDisp As ServoSizeDBDataSet.DisplayTableRow = Me.ServoSizeDBDataSet.DisplayTable.NewDisplayTableRow
                newDisp.motorsp_id = row.motorsp_id
                newDisp.partno = row.motorsp_name
                newDisp.Power = Me.ServoSizeDBDataSet.power.FindBypower_id(row.power_id).power_string
                ' A positive rotary torque fills the rating columns from torque; otherwise the
                ' force columns are used, so linear motors share the same columns.
                If (row.torque > 0) Then
                    newDisp.trmsrat = row.torque
                    newDisp.tmaxrat = row.max_torque
                Else
                    newDisp.trmsrat = row.force
                    newDisp.tmaxrat = row.max_force
                End If
                newDisp.coilmass = row.coil_mass
                newDisp.vrmsrat = row.velocity
                newDisp.vmaxrat = row.max_velocity
                newDisp.iratiorat = row.inertia_allowable
                newDisp.inertia = row.moment
                newDisp.brake = row.inertia_correct
                newDisp.voltage = row.voltage_id
                newDisp.motorid = row.motor_id
                newDisp.seal = row.oilseal_compensation
                Me.ServoSizeDBDataSet.DisplayTable.AddDisplayTableRow(newDisp)
            End If
        Next
        ' Costs are filled in after all rows exist, because SetOPTCosts walks the finished
        ' DisplayTable.
        Me.SetOPTCosts()
    End Sub

    ''' <summary>
    ''' Builds an OR chain of servo_id tests for every model whose series_id is 5 or 7. The leading
    ''' "servo_id = 0" term keeps the expression valid when no model matches.
    ''' </summary>
    Private Sub FilterModels()

        Dim filter As String = "servo_id = 0"
        For Each modelRow As ServoSizeDBDataSet.modelRow In Me.ServoSizeDBDataSet.model
            ' For models 12 and 15 the result is "servo_id = 0 OR servo_id = 12 OR servo_id = 15".
            If modelRow.series_id = 5 Or modelRow.series_id = 7 Then
                filter &= " OR servo_id = " & CStr(modelRow.servo_id)
            End If
        Next
        Me.ModelFilter = filter
    End Sub

#Region "Events"

    ''' <summary>
    ''' Each text box writes to the project only while it has focus, so text set by code while
    ''' loading or updating does not write back.
    ''' </summary>
    Private Sub tbLoad1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbLoad1.TextChanged
        ' The unit multiplier comes from cbLoad1, so the stored mass is the typed number times the
        ' selected unit's value.
        If Me.tbLoad1.Focused Then
            SetLoadValue(Me.tbLoad1.TextValue, Me.cbLoad1, Me.Project.Load.Mass)
        End If
    End Sub

    ''' <summary>
    ''' A unit change rescales the value already in the box and records the chosen index; both are
    ''' skipped while IsLoading is set.
    ''' </summary>
    Private Sub cbLoad1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbLoad1.SelectedIndexChanged
        If Not IsLoading Then
            SetLoadValue(Me.tbLoad1.TextValue, Me.cbLoad1, Me.Project.Load.Mass)
            ' Units index is the combo number minus one: cbLoad1 is 0 and cbLoad7 is 6.
            Me.Project.Units(0) = Me.cbLoad1.SelectedIndex
        End If
    End Sub

    Private Sub tbLoad2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbLoad2.TextChanged
        If Me.tbLoad2.Focused Then
            SetLoadValue(Me.tbLoad2.TextValue, Me.cbLoad2, Me.Project.Load.Force)
        End If
    End Sub

    Private Sub cbLoad2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbLoad2.SelectedIndexChanged
        If Not IsLoading Then
            SetLoadValue(Me.tbLoad2.TextValue, Me.cbLoad2, Me.Project.Load.Force)
            Me.Project.Units(1) = Me.cbLoad2.SelectedIndex
        End If
    End Sub

    ''' <summary>
    ''' tbLoad3b and tbLoad3a both belong to field 3: the friction force takes cbLoad3's unit, and
    ''' the coefficient has no unit.
    ''' </summary>
    Private Sub tbLoad3b_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbLoad3b.TextChanged
        If Me.tbLoad3b.Focused Then
            SetLoadValue(Me.tbLoad3b.TextValue, Me.cbLoad3, Me.Project.Load.FrictionForce)
        End If
    End Sub

    ''' <summary>
    ''' Passing Nothing as the combo gives a multiplier of 1, so the coefficient is stored as typed.
    ''' </summary>
    Private Sub tbLoad3a_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbLoad3a.TextChanged
        If Me.tbLoad3a.Focused Then
            SetLoadValue(Me.tbLoad3a.TextValue, Nothing, Me.Project.Load.FrictionCoeff)
        End If
    End Sub

    Private Sub cbLoad3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbLoad3.SelectedIndexChanged
        If Not IsLoading Then
            SetLoadValue(Me.tbLoad3b.TextValue, Me.cbLoad3, Me.Project.Load.FrictionForce)
            Me.Project.Units(2) = Me.cbLoad3.SelectedIndex
        End If
    End Sub

    ''' <summary>
    ''' Only the incline value is stored on each keystroke; the counterweight panel is rechecked on
    ''' Leave.
    ''' </summary>
    Private Sub tbLoad4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbLoad4.TextChanged
        If Me.tbLoad4.Focused Then
            SetLoadValue(Me.tbLoad4.TextValue, Me.cbLoad4, Me.Project.Load.Incline)
        End If
    End Sub

    ''' <summary>
    ''' Checking on Leave avoids collapsing and reopening the panel while the user is still typing.
    ''' </summary>
    Private Sub tbLoad4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbLoad4.Leave
        Me.CheckCW()
    End Sub

    ''' <summary>
    ''' The incline value is rescaled by cbLoad4's unit, and the index is stored as Units(3).
    ''' </summary>
    Private Sub cbLoad4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbLoad4.SelectedIndexChanged
        If Not IsLoading Then
            SetLoadValue(Me.tbLoad4.TextValue, Me.cbLoad4, Me.Project.Load.Incline)
            Me.Project.Units(3) = Me.cbLoad4.SelectedIndex
        End If
    End Sub

#Region "Counterweight updating functions"

    ''' <summary>
    ''' Shows the counterweight panel only when the incline is not exactly zero. When it is hidden,
    ''' the counterweight is cleared in the project and on screen.
    ''' </summary>
    Private Sub CheckCW()
        'Remove the background image for load or mechanism
        Me.LoadPanel.BackgroundImage = Nothing
        ' The test is exact equality with 0.0, so any incline other than zero, however small,
        ' opens the panel.
        Me.SplitContainerLoadCounter.Panel2Collapsed = (Me.Project.Load.Incline = 0.0)



        ' Writing tbCounter1.Text below fires its unguarded TextChanged handler, which recomputes
        ' Mass from the new text and marks the profile dirty.
        If Me.SplitContainerLoadCounter.Panel2Collapsed Then
            'closing splitter, remove counter 
            Me.Project.Counter.Mass = 0
            Me.Project.Counter.Ascending = 0
            Me.Project.Counter.Descending = 0

            'update display
            Me.tbCounter1.Text = CStr(Me.Project.Counter.Mass)
            Me.tbCounter2.Text = CStr(Me.Project.Counter.Ascending)
            Me.tbCounter3.Text = CStr(Me.Project.Counter.Descending)

            'set splitters
            SplitContainerLoadBottom.SplitterDistance = CInt(Me.SplitContainerLoadBottom.Size.Width / 3)

        Else
            'opening counterweight

            Me.SplitContainerLoadBottom.SplitterDistance = CInt(Me.SplitContainerLoadBottom.Size.Width / 2)
            ' When open, both splitters sit at half their container width; a 900-pixel container
            ' gives 450. When closed, the bottom splitter is at a third, or 300.
            Me.SplitContainerLoadCounter.SplitterDistance = CInt(Me.SplitContainerLoadCounter.Size.Width / 2)
        End If
    End Sub

    ''' <summary>
    ''' Mechanism fields go through Project.SetField by number, 1 to 4, not through a direct ByRef
    ''' field.
    ''' </summary>
    Private Sub tbLoad5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbLoad5.TextChanged
        If Me.tbLoad5.Focused Then
            ' Field 1 takes cbLoad5's multiplier; the matching Units slot is 4.
            SetMechValue(Me.tbLoad5.TextValue, Me.cbLoad5, 1)
        End If
    End Sub

    Private Sub cbLoad5_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbLoad5.SelectedIndexChanged
        If Not IsLoading Then
            SetMechValue(Me.tbLoad5.TextValue, Me.cbLoad5, 1)
            Me.Project.Units(4) = Me.cbLoad5.SelectedIndex
        End If
    End Sub

    Private Sub tbLoad6_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbLoad6.TextChanged
        If Me.tbLoad6.Focused Then
            SetMechValue(Me.tbLoad6.TextValue, Me.cbLoad6, 2)
        End If
    End Sub

    Private Sub cbLoad6_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbLoad6.SelectedIndexChanged
        If Not IsLoading Then
            SetMechValue(Me.tbLoad6.TextValue, Me.cbLoad6, 2)
            Me.Project.Units(5) = Me.cbLoad6.SelectedIndex
        End If
    End Sub

    Private Sub tbLoad7_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbLoad7.TextChanged
        If Me.tbLoad7.Focused Then
            SetMechValue(Me.tbLoad7.TextValue, Me.cbLoad7, 3)
        End If
    End Sub

    Private Sub cbLoad7_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbLoad7.SelectedIndexChanged
        If Not IsLoading Then
            SetMechValue(Me.tbLoad7.TextValue, Me.cbLoad7, 3)
            Me.Project.Units(6) = Me.cbLoad7.SelectedIndex
        End If
    End Sub

    Private Sub tbLoad8_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbLoad8.TextChanged
        If Me.tbLoad8.Focused Then
            ' Field 4 has no unit combo, so its value is stored as typed.
            SetMechValue(Me.tbLoad8.TextValue, Nothing, 4)
        End If
    End Sub

#End Region

#Region "Transmission updating functions"
    ''' <summary>
    ''' Gear ratio and efficiency take Nothing as the combo, so they are unscaled; inertia and added
    ''' torque use cbLoad10 and cbLoad11.
    ''' </summary>
    Private Sub tbLoad9_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbLoad9.TextChanged
        If Me.tbLoad9.Focused Then
            ' Result is ByRef, so the project's GearRatio receives the new value when the call
            ' returns.
            SetTransValue(Me.tbLoad9.TextValue, Nothing, Me.Project.Transmission.GearRatio)
        End If
    End Sub

    Private Sub tbLoad10_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbLoad10.TextChanged
        If Me.tbLoad10.Focused Then
            SetTransValue(Me.tbLoad10.TextValue, Me.cbLoad10, Me.Project.Transmission.Inertia)
        End If
    End Sub

    Private Sub cbLoad10_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbLoad10.SelectedIndexChanged
        If Not IsLoading Then
            SetTransValue(Me.tbLoad10.TextValue, Me.cbLoad10, Me.Project.Transmission.Inertia)
            Me.Project.Units(9) = Me.cbLoad10.SelectedIndex
        End If
    End Sub

    Private Sub tbLoad11_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbLoad11.TextChanged
        If Me.tbLoad11.Focused Then
            SetTransValue(Me.tbLoad11.TextValue, Me.cbLoad11, Me.Project.Transmission.AddTorque)
        End If
    End Sub

    Private Sub cbLoad11_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbLoad11.SelectedIndexChanged
        If Not IsLoading Then
            SetTransValue(Me.tbLoad11.TextValue, Me.cbLoad11, Me.Project.Transmission.AddTorque)
            Me.Project.Units(10) = Me.cbLoad11.SelectedIndex
        End If
    End Sub

    Private Sub tbLoad12_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbLoad12.TextChanged
        If Me.tbLoad12.Focused Then
            ' Efficiency is stored as typed, in whatever scale the box shows.
            SetTransValue(Me.tbLoad12.TextValue, Nothing, Me.Project.Transmission.Efficiency)
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Sets the appropriate value (custom units) in the load system
    ''' </summary>
    ''' <param name="Value">The magnitde of value in displayed units</param>
    ''' <param name="Combobox">The combobox contains the unit information (if needed)</param>
    ''' <param name="Result">The variable to be modified.</param>
    ''' <remarks></remarks>
    Private Sub SetLoadValue(ByRef Value As Double, ByRef Combobox As WinForms.ComboBox, ByRef Result As Double)
        ' The multiplier is 1 with no combo or a hidden combo; a visible combo gives its
        ' SelectedValue and is enabled. For example, 2.5 with a multiplier of 1000 stores 2500.
        Dim UnitMult As Double
        If IsNothing(Combobox) Then
            UnitMult = 1
        ElseIf Combobox.Visible Then
            ' SelectedValue is the bound unit value, converted to Double here; the ListChanged
            ' handler from setAdapters keeps a selection present.
            UnitMult = CDbl(Combobox.SelectedValue)
            Combobox.Enabled = True
        Else
            UnitMult = 1
        End If

        ' Result is ByRef, so the caller's project member receives the scaled value when the call
        ' returns.
        Result = Value * UnitMult
        Me.ProfileDirty = True
    End Sub

    ''' <summary>
    ''' Uses the same multiplier rule as SetLoadValue but sends the result to Project.SetField by
    ''' number instead of a ByRef target.
    ''' </summary>
    Private Sub SetMechValue(ByRef Value As Double, ByRef Combobox As WinForms.ComboBox, ByVal FieldID As Integer)
        Dim UnitMult As Double
        If IsNothing(Combobox) Then
            UnitMult = 1
        ElseIf Combobox.Visible Then
            UnitMult = CDbl(Combobox.SelectedValue)
            Combobox.Enabled = True
        Else
            UnitMult = 1
        End If

        ' The field number, not a variable reference, chooses which mechanism value
        ' Project.SetField updates.
        Me.Project.SetField(FieldID, Value * UnitMult)
        Me.ProfileDirty = True
    End Sub

    ''' <summary>
    ''' Sets the appropriate value (custom units) in the transmission system
    ''' </summary>
    ''' <param name="Value">The magnitude of value in displayed units</param>
    ''' <param name="Combobox">The combobox which contains the unit information (if needed)</param>
    ''' <param name="Result">The variable to be modified.</param>
    ''' <remarks></remarks>
    Private Sub SetTransValue(ByRef Value As Double, ByRef Combobox As WinForms.ComboBox, ByRef Result As Double)
        ' The multiplier rule matches SetLoadValue and SetMechValue, and the value always marks
        ' the profile dirty.
        Dim UnitMult As Double
        If IsNothing(Combobox) Then
            UnitMult = 1
        ElseIf Combobox.Visible Then
            UnitMult = CDbl(Combobox.SelectedValue)
            Combobox.Enabled = True
        Else
            UnitMult = 1
        End If

        Result = Value * UnitMult
        Me.ProfileDirty = True
    End Sub


    ''' <summary>
    ''' Returns the label text of the first enabled text box whose IsValid is false, checking them
    ''' in field order. An empty string means all enabled boxes are valid.
    ''' </summary>
    Private Function ValidLoad() As String
        ' Disabled boxes are ignored whatever they hold, so only fields the user can edit block
        ' the result.
        If Not Me.tbLoad1.IsValid And Me.tbLoad1.Enabled Then
            Return Me.lblLoad1.Text
        ElseIf Not Me.tbLoad2.IsValid And Me.tbLoad2.Enabled Then
            Return Me.lblLoad2.Text
        ElseIf Not Me.tbLoad3a.IsValid And Me.tbLoad3a.Enabled Then
            Return Me.lblLoad3a.Text
        ElseIf Not Me.tbLoad3b.IsValid And Me.tbLoad3b.Enabled Then
            Return Me.lblLoad3b.Text
        ElseIf Not Me.tbLoad4.IsValid And Me.tbLoad4.Enabled Then
            Return Me.lblLoad4.Text
        ElseIf Not Me.tbLoad5.IsValid And Me.tbLoad5.Enabled Then
            Return Me.lblLoad5.Text
        ElseIf Not Me.tbLoad6.IsValid And Me.tbLoad6.Enabled Then
            Return Me.lblLoad6.Text
        ElseIf Not Me.tbLoad7.IsValid And Me.tbLoad7.Enabled Then
            Return Me.lblLoad7.Text
        ElseIf Not Me.tbLoad8.IsValid And Me.tbLoad8.Enabled Then
            Return Me.lblLoad8.Text
        ElseIf Not Me.tbLoad9.IsValid And Me.tbLoad9.Enabled Then
            Return Me.lblLoad9.Text
        ElseIf Not Me.tbLoad10.IsValid And Me.tbLoad10.Enabled Then
            Return Me.lblLoad10.Text
        ElseIf Not Me.tbLoad11.IsValid And Me.tbLoad11.Enabled Then
            Return Me.lblLoad11.Text
        ElseIf Not Me.tbLoad12.IsValid And Me.tbLoad12.Enabled Then
            Return Me.lblLoad12.Text
        Else
            ' An empty string is the only result that means no invalid field was found.
            Return ""
        End If
    End Function

#Region "Custom Mechanism Buttons"
    ''' <summary>
    ''' Each button only sets the mechanism combo's index; choosing the index already selected does
    ''' not raise SelectedIndexChanged.
    ''' </summary>
    Private Sub btnMech0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMech0.Click
        Me.cbMechanism.SelectedIndex = 0
    End Sub

    Private Sub btnMech1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMech1.Click
        Me.cbMechanism.SelectedIndex = 1
    End Sub

    Private Sub btnMech2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMech2.Click
        Me.cbMechanism.SelectedIndex = 2
    End Sub

    Private Sub btnMech3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMech3.Click
        Me.cbMechanism.SelectedIndex = 3
    End Sub

    Private Sub btnMech4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMech4.Click
        Me.cbMechanism.SelectedIndex = 4
    End Sub

    Private Sub btnMech5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMech5.Click
        Me.cbMechanism.SelectedIndex = 5
    End Sub

    Private Sub btnMech6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMech6.Click
        Me.cbMechanism.SelectedIndex = 6
    End Sub

    Private Sub btnMech7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMech7.Click
        Me.cbMechanism.SelectedIndex = 7
    End Sub
#End Region
    ''' <summary>
    ''' Hides the counterweight panel, clears its values and text, and resets the side headings
    ''' whatever the incline is. CheckCW only does the clearing part when the incline is zero.
    ''' </summary>
    Private Sub RemoveCounterWeight()
        'remove the background image for load or mechanism
        Me.LoadPanel.BackgroundImage = Nothing
        Me.SplitContainerLoadCounter.Panel2Collapsed = True
        ' This assignment fires tbCounter1_TextChanged, which is not focus-guarded; it writes Mass
        ' = 0 and marks the profile dirty. The other two boxes are read only on Leave.
        Me.Project.Counter.Ascending = 0
        Me.Project.Counter.Descending = 0
        Me.tbCounter1.Text = CStr(0)
        Me.tbCounter2.Text = CStr(0)
        Me.tbCounter3.Text = CStr(0)
        ' Puts the bottom splitter back at a third of the container width, matching the collapsed
        ' layout in CheckCW.
        Me.SplitContainerLoadBottom.SplitterDistance = CInt(Me.SplitContainerLoadBottom.Size.Width / 3)
        Me.lblMechProp.Text = "Mechanism"
        Me.lblTranProp.Text = "Transmission"
    End Sub

    ''' <summary>
    ''' Runs on every text change, including changes made by code, and stores the absolute value, so
    ''' an entry of -3 with a multiplier of 1 gives a mass of 3.
    ''' </summary>
    Private Sub tbCounter1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbCounter1.TextChanged
        Dim value As Double = Me.tbCounter1.TextValue
        ' SelectedValue is an Object, so this product is worked out at run time from the bound
        ' unit value.
        Me.Project.Counter.Mass = Math.Abs(value) * Me.cbCounter1.SelectedValue
        Me.ProfileDirty = True
    End Sub

    ''' <summary>
    ''' Ascending is read only when the box loses focus and keeps its sign, unlike the mass.
    ''' </summary>
    Private Sub tbCounter2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbCounter2.Leave
        Dim value As Double = Me.tbCounter2.TextValue
        ' The value is scaled by cbCounter2's selected unit in the same way as the mass.
        Me.Project.Counter.Ascending = value * Me.cbCounter2.SelectedValue
        Me.ProfileDirty = True
    End Sub

#End Region
End Class
