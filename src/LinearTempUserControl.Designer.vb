<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LinearTempUserControl
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ImageSideTableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.TResult3Label = New System.Windows.Forms.Label()
        Me.TResult3TextBox = New System.Windows.Forms.TextBox()
        Me.TResult1TextBox = New System.Windows.Forms.TextBox()
        Me.TResult2TextBox = New System.Windows.Forms.TextBox()
        Me.TResult4TextBox = New System.Windows.Forms.TextBox()
        Me.TResult5TextBox = New System.Windows.Forms.TextBox()
        Me.TResult6TextBox = New System.Windows.Forms.TextBox()
        Me.TResult2Label = New System.Windows.Forms.Label()
        Me.TResult1Label = New System.Windows.Forms.Label()
        Me.TResult4Label = New System.Windows.Forms.Label()
        Me.TResult5Label = New System.Windows.Forms.Label()
        Me.TResult6Label = New System.Windows.Forms.Label()
        Me.LinearTempSplitContainer = New System.Windows.Forms.SplitContainer()
        Me.DataSideTableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.CoilTempTextBox = New System.Windows.Forms.TextBox()
        Me.CoilRiseTextBox = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.WidthTextBox = New System.Windows.Forms.TextBox()
        Me.LengthTextBox = New System.Windows.Forms.TextBox()
        Me.HeightTextBox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.AmbientTextBox = New System.Windows.Forms.TextBox()
        Me.MaterialComboBox = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.WarningLabel = New System.Windows.Forms.Label()
        Me.ImageSideTableLayoutPanel.SuspendLayout()
        CType(Me.LinearTempSplitContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LinearTempSplitContainer.Panel1.SuspendLayout()
        Me.LinearTempSplitContainer.Panel2.SuspendLayout()
        Me.LinearTempSplitContainer.SuspendLayout()
        Me.DataSideTableLayoutPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageSideTableLayoutPanel
        '
        Me.ImageSideTableLayoutPanel.BackColor = System.Drawing.Color.Transparent
        Me.ImageSideTableLayoutPanel.ColumnCount = 7
        Me.ImageSideTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.ImageSideTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.ImageSideTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.ImageSideTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.ImageSideTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.ImageSideTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.ImageSideTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.ImageSideTableLayoutPanel.Controls.Add(Me.TResult3Label, 5, 1)
        Me.ImageSideTableLayoutPanel.Controls.Add(Me.TResult3TextBox, 5, 2)
        Me.ImageSideTableLayoutPanel.Controls.Add(Me.TResult1TextBox, 1, 2)
        Me.ImageSideTableLayoutPanel.Controls.Add(Me.TResult2TextBox, 3, 2)
        Me.ImageSideTableLayoutPanel.Controls.Add(Me.TResult4TextBox, 1, 5)
        Me.ImageSideTableLayoutPanel.Controls.Add(Me.TResult5TextBox, 3, 5)
        Me.ImageSideTableLayoutPanel.Controls.Add(Me.TResult6TextBox, 5, 5)
        Me.ImageSideTableLayoutPanel.Controls.Add(Me.TResult2Label, 3, 1)
        Me.ImageSideTableLayoutPanel.Controls.Add(Me.TResult1Label, 1, 1)
        Me.ImageSideTableLayoutPanel.Controls.Add(Me.TResult4Label, 1, 4)
        Me.ImageSideTableLayoutPanel.Controls.Add(Me.TResult5Label, 3, 4)
        Me.ImageSideTableLayoutPanel.Controls.Add(Me.TResult6Label, 5, 4)
        Me.ImageSideTableLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ImageSideTableLayoutPanel.Location = New System.Drawing.Point(0, 0)
        Me.ImageSideTableLayoutPanel.Name = "ImageSideTableLayoutPanel"
        Me.ImageSideTableLayoutPanel.RowCount = 7
        Me.ImageSideTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.ImageSideTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.ImageSideTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.ImageSideTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 80.0!))
        Me.ImageSideTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.ImageSideTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.ImageSideTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.ImageSideTableLayoutPanel.Size = New System.Drawing.Size(461, 429)
        Me.ImageSideTableLayoutPanel.TabIndex = 0
        '
        'TResult3Label
        '
        Me.TResult3Label.AutoSize = True
        Me.TResult3Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TResult3Label.Location = New System.Drawing.Point(325, 35)
        Me.TResult3Label.Name = "TResult3Label"
        Me.TResult3Label.Size = New System.Drawing.Size(86, 13)
        Me.TResult3Label.TabIndex = 0
        Me.TResult3Label.Text = "Label1"
        '
        'TResult3TextBox
        '
        Me.TResult3TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TResult3TextBox.Enabled = False
        Me.TResult3TextBox.Location = New System.Drawing.Point(325, 51)
        Me.TResult3TextBox.Name = "TResult3TextBox"
        Me.TResult3TextBox.Size = New System.Drawing.Size(86, 20)
        Me.TResult3TextBox.TabIndex = 1
        '
        'TResult1TextBox
        '
        Me.TResult1TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TResult1TextBox.Enabled = False
        Me.TResult1TextBox.Location = New System.Drawing.Point(49, 51)
        Me.TResult1TextBox.Name = "TResult1TextBox"
        Me.TResult1TextBox.Size = New System.Drawing.Size(86, 20)
        Me.TResult1TextBox.TabIndex = 7
        '
        'TResult2TextBox
        '
        Me.TResult2TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TResult2TextBox.Enabled = False
        Me.TResult2TextBox.Location = New System.Drawing.Point(187, 51)
        Me.TResult2TextBox.Name = "TResult2TextBox"
        Me.TResult2TextBox.Size = New System.Drawing.Size(86, 20)
        Me.TResult2TextBox.TabIndex = 6
        '
        'TResult4TextBox
        '
        Me.TResult4TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TResult4TextBox.Enabled = False
        Me.TResult4TextBox.Location = New System.Drawing.Point(49, 370)
        Me.TResult4TextBox.Name = "TResult4TextBox"
        Me.TResult4TextBox.Size = New System.Drawing.Size(86, 20)
        Me.TResult4TextBox.TabIndex = 5
        '
        'TResult5TextBox
        '
        Me.TResult5TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TResult5TextBox.Enabled = False
        Me.TResult5TextBox.Location = New System.Drawing.Point(187, 370)
        Me.TResult5TextBox.Name = "TResult5TextBox"
        Me.TResult5TextBox.Size = New System.Drawing.Size(86, 20)
        Me.TResult5TextBox.TabIndex = 4
        '
        'TResult6TextBox
        '
        Me.TResult6TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TResult6TextBox.Enabled = False
        Me.TResult6TextBox.Location = New System.Drawing.Point(325, 370)
        Me.TResult6TextBox.Name = "TResult6TextBox"
        Me.TResult6TextBox.Size = New System.Drawing.Size(86, 20)
        Me.TResult6TextBox.TabIndex = 3
        '
        'TResult2Label
        '
        Me.TResult2Label.AutoSize = True
        Me.TResult2Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TResult2Label.Location = New System.Drawing.Point(187, 35)
        Me.TResult2Label.Name = "TResult2Label"
        Me.TResult2Label.Size = New System.Drawing.Size(86, 13)
        Me.TResult2Label.TabIndex = 12
        Me.TResult2Label.Text = "Label6"
        '
        'TResult1Label
        '
        Me.TResult1Label.AutoSize = True
        Me.TResult1Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TResult1Label.Location = New System.Drawing.Point(49, 35)
        Me.TResult1Label.Name = "TResult1Label"
        Me.TResult1Label.Size = New System.Drawing.Size(86, 13)
        Me.TResult1Label.TabIndex = 11
        Me.TResult1Label.Text = "Label5"
        '
        'TResult4Label
        '
        Me.TResult4Label.AutoSize = True
        Me.TResult4Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TResult4Label.Location = New System.Drawing.Point(49, 354)
        Me.TResult4Label.Name = "TResult4Label"
        Me.TResult4Label.Size = New System.Drawing.Size(86, 13)
        Me.TResult4Label.TabIndex = 10
        Me.TResult4Label.Text = "Label4"
        '
        'TResult5Label
        '
        Me.TResult5Label.AutoSize = True
        Me.TResult5Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TResult5Label.Location = New System.Drawing.Point(187, 354)
        Me.TResult5Label.Name = "TResult5Label"
        Me.TResult5Label.Size = New System.Drawing.Size(86, 13)
        Me.TResult5Label.TabIndex = 9
        Me.TResult5Label.Text = "Label3"
        '
        'TResult6Label
        '
        Me.TResult6Label.AutoSize = True
        Me.TResult6Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TResult6Label.Location = New System.Drawing.Point(325, 354)
        Me.TResult6Label.Name = "TResult6Label"
        Me.TResult6Label.Size = New System.Drawing.Size(86, 13)
        Me.TResult6Label.TabIndex = 8
        Me.TResult6Label.Text = "Label2"
        '
        'LinearTempSplitContainer
        '
        Me.LinearTempSplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LinearTempSplitContainer.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.LinearTempSplitContainer.Location = New System.Drawing.Point(0, 0)
        Me.LinearTempSplitContainer.Name = "LinearTempSplitContainer"
        '
        'LinearTempSplitContainer.Panel1
        '
        Me.LinearTempSplitContainer.Panel1.BackColor = System.Drawing.Color.White
        Me.LinearTempSplitContainer.Panel1.BackgroundImage = My.Resources.Resources.TTemp
        Me.LinearTempSplitContainer.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LinearTempSplitContainer.Panel1.Controls.Add(Me.ImageSideTableLayoutPanel)
        Me.LinearTempSplitContainer.Panel1MinSize = 300
        '
        'LinearTempSplitContainer.Panel2
        '
        Me.LinearTempSplitContainer.Panel2.AutoScroll = True
        Me.LinearTempSplitContainer.Panel2.Controls.Add(Me.DataSideTableLayoutPanel)
        Me.LinearTempSplitContainer.Panel2MinSize = 200
        Me.LinearTempSplitContainer.Size = New System.Drawing.Size(700, 429)
        Me.LinearTempSplitContainer.SplitterDistance = 461
        Me.LinearTempSplitContainer.TabIndex = 1
        '
        'DataSideTableLayoutPanel
        '
        Me.DataSideTableLayoutPanel.AutoScroll = True
        Me.DataSideTableLayoutPanel.ColumnCount = 3
        Me.DataSideTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.DataSideTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DataSideTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.DataSideTableLayoutPanel.Controls.Add(Me.CoilTempTextBox, 1, 8)
        Me.DataSideTableLayoutPanel.Controls.Add(Me.CoilRiseTextBox, 1, 7)
        Me.DataSideTableLayoutPanel.Controls.Add(Me.Label13, 0, 7)
        Me.DataSideTableLayoutPanel.Controls.Add(Me.Label12, 0, 5)
        Me.DataSideTableLayoutPanel.Controls.Add(Me.Label11, 0, 3)
        Me.DataSideTableLayoutPanel.Controls.Add(Me.Label10, 0, 2)
        Me.DataSideTableLayoutPanel.Controls.Add(Me.Label9, 0, 1)
        Me.DataSideTableLayoutPanel.Controls.Add(Me.WidthTextBox, 1, 1)
        Me.DataSideTableLayoutPanel.Controls.Add(Me.LengthTextBox, 1, 2)
        Me.DataSideTableLayoutPanel.Controls.Add(Me.HeightTextBox, 1, 3)
        Me.DataSideTableLayoutPanel.Controls.Add(Me.Label7, 0, 0)
        Me.DataSideTableLayoutPanel.Controls.Add(Me.Label8, 0, 4)
        Me.DataSideTableLayoutPanel.Controls.Add(Me.AmbientTextBox, 1, 5)
        Me.DataSideTableLayoutPanel.Controls.Add(Me.MaterialComboBox, 1, 4)
        Me.DataSideTableLayoutPanel.Controls.Add(Me.Label14, 0, 8)
        Me.DataSideTableLayoutPanel.Controls.Add(Me.Label15, 2, 1)
        Me.DataSideTableLayoutPanel.Controls.Add(Me.Label16, 2, 2)
        Me.DataSideTableLayoutPanel.Controls.Add(Me.Label17, 2, 3)
        Me.DataSideTableLayoutPanel.Controls.Add(Me.Label18, 2, 5)
        Me.DataSideTableLayoutPanel.Controls.Add(Me.Label19, 2, 7)
        Me.DataSideTableLayoutPanel.Controls.Add(Me.Label20, 2, 8)
        Me.DataSideTableLayoutPanel.Controls.Add(Me.WarningLabel, 1, 9)
        Me.DataSideTableLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataSideTableLayoutPanel.Location = New System.Drawing.Point(0, 0)
        Me.DataSideTableLayoutPanel.Name = "DataSideTableLayoutPanel"
        Me.DataSideTableLayoutPanel.RowCount = 10
        Me.DataSideTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.DataSideTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.DataSideTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.DataSideTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.DataSideTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.DataSideTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.DataSideTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.DataSideTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.DataSideTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.DataSideTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DataSideTableLayoutPanel.Size = New System.Drawing.Size(235, 429)
        Me.DataSideTableLayoutPanel.TabIndex = 0
        '
        'CoilTempTextBox
        '
        Me.CoilTempTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CoilTempTextBox.Enabled = False
        Me.CoilTempTextBox.Location = New System.Drawing.Point(76, 243)
        Me.CoilTempTextBox.Name = "CoilTempTextBox"
        Me.CoilTempTextBox.Size = New System.Drawing.Size(127, 20)
        Me.CoilTempTextBox.TabIndex = 8
        '
        'CoilRiseTextBox
        '
        Me.CoilRiseTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CoilRiseTextBox.Enabled = False
        Me.CoilRiseTextBox.Location = New System.Drawing.Point(76, 210)
        Me.CoilRiseTextBox.Name = "CoilRiseTextBox"
        Me.CoilRiseTextBox.Size = New System.Drawing.Size(127, 20)
        Me.CoilRiseTextBox.TabIndex = 7
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Location = New System.Drawing.Point(3, 201)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(67, 39)
        Me.Label13.TabIndex = 13
        Me.Label13.Text = "Coil" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Temperature" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rise"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Location = New System.Drawing.Point(3, 155)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(67, 26)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "Ambient" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Temperature"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Location = New System.Drawing.Point(3, 102)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(67, 26)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "Height"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Location = New System.Drawing.Point(3, 76)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(67, 26)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "Length"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Location = New System.Drawing.Point(3, 50)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 26)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Width"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'WidthTextBox
        '
        Me.WidthTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WidthTextBox.Location = New System.Drawing.Point(76, 53)
        Me.WidthTextBox.Name = "WidthTextBox"
        Me.WidthTextBox.Size = New System.Drawing.Size(127, 20)
        Me.WidthTextBox.TabIndex = 2
        '
        'LengthTextBox
        '
        Me.LengthTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LengthTextBox.Location = New System.Drawing.Point(76, 79)
        Me.LengthTextBox.Name = "LengthTextBox"
        Me.LengthTextBox.Size = New System.Drawing.Size(127, 20)
        Me.LengthTextBox.TabIndex = 3
        '
        'HeightTextBox
        '
        Me.HeightTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HeightTextBox.Location = New System.Drawing.Point(76, 105)
        Me.HeightTextBox.Name = "HeightTextBox"
        Me.HeightTextBox.Size = New System.Drawing.Size(127, 20)
        Me.HeightTextBox.TabIndex = 4
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.DataSideTableLayoutPanel.SetColumnSpan(Me.Label7, 2)
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(3, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(200, 50)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Heatsink Information"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Location = New System.Drawing.Point(3, 128)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(67, 27)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Material"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AmbientTextBox
        '
        Me.AmbientTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AmbientTextBox.Location = New System.Drawing.Point(76, 158)
        Me.AmbientTextBox.Name = "AmbientTextBox"
        Me.AmbientTextBox.Size = New System.Drawing.Size(127, 20)
        Me.AmbientTextBox.TabIndex = 6
        '
        'MaterialComboBox
        '
        Me.MaterialComboBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MaterialComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MaterialComboBox.FormattingEnabled = True
        Me.MaterialComboBox.Items.AddRange(New Object() {"Aluminum", "Iron"})
        Me.MaterialComboBox.Location = New System.Drawing.Point(76, 131)
        Me.MaterialComboBox.Name = "MaterialComboBox"
        Me.MaterialComboBox.Size = New System.Drawing.Size(127, 21)
        Me.MaterialComboBox.TabIndex = 5
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Location = New System.Drawing.Point(3, 240)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(67, 26)
        Me.Label14.TabIndex = 14
        Me.Label14.Text = "Coil" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Temperature"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label15.Location = New System.Drawing.Point(209, 50)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(23, 26)
        Me.Label15.TabIndex = 17
        Me.Label15.Text = "mm"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Location = New System.Drawing.Point(209, 76)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(23, 26)
        Me.Label16.TabIndex = 18
        Me.Label16.Text = "mm"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label17.Location = New System.Drawing.Point(209, 102)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(23, 26)
        Me.Label17.TabIndex = 19
        Me.Label17.Text = "mm"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.Location = New System.Drawing.Point(209, 155)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(23, 26)
        Me.Label18.TabIndex = 20
        Me.Label18.Text = "C"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label19.Location = New System.Drawing.Point(209, 201)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(23, 39)
        Me.Label19.TabIndex = 21
        Me.Label19.Text = "C"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label20.Location = New System.Drawing.Point(209, 240)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(23, 26)
        Me.Label20.TabIndex = 22
        Me.Label20.Text = "C"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WarningLabel
        '
        Me.WarningLabel.AutoSize = True
        Me.WarningLabel.ForeColor = System.Drawing.Color.Red
        Me.WarningLabel.Location = New System.Drawing.Point(76, 266)
        Me.WarningLabel.Name = "WarningLabel"
        Me.WarningLabel.Size = New System.Drawing.Size(127, 65)
        Me.WarningLabel.TabIndex = 23
        Me.WarningLabel.Text = "The Coil temperature exceeds the allowable temperature of the coil. Increase heat " & _
            "sink size to avoid overheating."
        Me.WarningLabel.Visible = False
        '
        'LinearTempUserControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.LinearTempSplitContainer)
        Me.Name = "LinearTempUserControl"
        Me.Size = New System.Drawing.Size(700, 429)
        Me.ImageSideTableLayoutPanel.ResumeLayout(False)
        Me.ImageSideTableLayoutPanel.PerformLayout()
        Me.LinearTempSplitContainer.Panel1.ResumeLayout(False)
        Me.LinearTempSplitContainer.Panel2.ResumeLayout(False)
        CType(Me.LinearTempSplitContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LinearTempSplitContainer.ResumeLayout(False)
        Me.DataSideTableLayoutPanel.ResumeLayout(False)
        Me.DataSideTableLayoutPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ImageSideTableLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TResult3Label As System.Windows.Forms.Label
    Friend WithEvents TResult3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents LinearTempSplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents TResult1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents TResult2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents TResult4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents TResult5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents TResult6TextBox As System.Windows.Forms.TextBox
    Friend WithEvents TResult2Label As System.Windows.Forms.Label
    Friend WithEvents TResult1Label As System.Windows.Forms.Label
    Friend WithEvents TResult4Label As System.Windows.Forms.Label
    Friend WithEvents TResult5Label As System.Windows.Forms.Label
    Friend WithEvents TResult6Label As System.Windows.Forms.Label
    Friend WithEvents DataSideTableLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents CoilTempTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CoilRiseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents WidthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LengthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents AmbientTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MaterialComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Private WithEvents HeightTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WarningLabel As System.Windows.Forms.Label

End Class
