<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Units
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblUnitAngle = New System.Windows.Forms.Label()
        Me.lblUnitForce = New System.Windows.Forms.Label()
        Me.lblUnitInertia = New System.Windows.Forms.Label()
        Me.lblUnitMass = New System.Windows.Forms.Label()
        Me.lblUnitLength = New System.Windows.Forms.Label()
        Me.cbTorque = New System.Windows.Forms.ComboBox()
        Me.BindingSourceTorque = New System.Windows.Forms.BindingSource(Me.components)
        Me.ServoSizeDBDataSet = New FensaTra.ServoSizeDBDataSet()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnUS = New System.Windows.Forms.Button()
        Me.btnSI = New System.Windows.Forms.Button()
        Me.cbForce = New System.Windows.Forms.ComboBox()
        Me.BindingSourceForce = New System.Windows.Forms.BindingSource(Me.components)
        Me.cbInertia = New System.Windows.Forms.ComboBox()
        Me.BindingSourceInertia = New System.Windows.Forms.BindingSource(Me.components)
        Me.cbAngle = New System.Windows.Forms.ComboBox()
        Me.BindingSourceAngle = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblUnitTorque = New System.Windows.Forms.Label()
        Me.cbLength = New System.Windows.Forms.ComboBox()
        Me.BindingSourceLength = New System.Windows.Forms.BindingSource(Me.components)
        Me.cbMass = New System.Windows.Forms.ComboBox()
        Me.BindingSourceMass = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblUnitTime = New System.Windows.Forms.Label()
        Me.lblUnitDensity = New System.Windows.Forms.Label()
        Me.cbTime = New System.Windows.Forms.ComboBox()
        Me.BindingSourceTime = New System.Windows.Forms.BindingSource(Me.components)
        Me.cbDensity = New System.Windows.Forms.ComboBox()
        Me.BindingSourceDensity = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblWarning = New System.Windows.Forms.Label()
        Me.UnitTableAdapter = New FensaTra.ServoSizeDBDataSetTableAdapters.unitTableAdapter()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.BindingSourceTorque, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ServoSizeDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceForce, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceInertia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceLength, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceMass, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceDensity, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 6
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.555555!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.22222!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.22222!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.22222!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.22222!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.555555!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblUnitAngle, 3, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.lblUnitForce, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.lblUnitInertia, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblUnitMass, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblUnitLength, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.cbTorque, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.btnOK, 3, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.btnCancel, 4, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.btnUS, 2, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.btnSI, 1, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.cbForce, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.cbInertia, 4, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.cbAngle, 4, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.lblUnitTorque, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.cbLength, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.cbMass, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblUnitTime, 1, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.lblUnitDensity, 3, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.cbTime, 2, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.cbDensity, 4, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.lblWarning, 1, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 13
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(481, 273)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'lblUnitAngle
        '
        Me.lblUnitAngle.AutoSize = True
        Me.lblUnitAngle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUnitAngle.Location = New System.Drawing.Point(241, 147)
        Me.lblUnitAngle.Name = "lblUnitAngle"
        Me.lblUnitAngle.Size = New System.Drawing.Size(100, 27)
        Me.lblUnitAngle.TabIndex = 19
        Me.lblUnitAngle.Text = "Angle"
        Me.lblUnitAngle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUnitForce
        '
        Me.lblUnitForce.AutoSize = True
        Me.lblUnitForce.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUnitForce.Location = New System.Drawing.Point(29, 147)
        Me.lblUnitForce.Name = "lblUnitForce"
        Me.lblUnitForce.Size = New System.Drawing.Size(100, 27)
        Me.lblUnitForce.TabIndex = 18
        Me.lblUnitForce.Text = "Force"
        Me.lblUnitForce.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUnitInertia
        '
        Me.lblUnitInertia.AutoSize = True
        Me.lblUnitInertia.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUnitInertia.Location = New System.Drawing.Point(241, 102)
        Me.lblUnitInertia.Name = "lblUnitInertia"
        Me.lblUnitInertia.Size = New System.Drawing.Size(100, 27)
        Me.lblUnitInertia.TabIndex = 17
        Me.lblUnitInertia.Text = "Inertia"
        Me.lblUnitInertia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUnitMass
        '
        Me.lblUnitMass.AutoSize = True
        Me.lblUnitMass.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUnitMass.Location = New System.Drawing.Point(241, 57)
        Me.lblUnitMass.Name = "lblUnitMass"
        Me.lblUnitMass.Size = New System.Drawing.Size(100, 27)
        Me.lblUnitMass.TabIndex = 16
        Me.lblUnitMass.Text = "Mass"
        Me.lblUnitMass.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUnitLength
        '
        Me.lblUnitLength.AutoSize = True
        Me.lblUnitLength.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUnitLength.Location = New System.Drawing.Point(29, 57)
        Me.lblUnitLength.Name = "lblUnitLength"
        Me.lblUnitLength.Size = New System.Drawing.Size(100, 27)
        Me.lblUnitLength.TabIndex = 15
        Me.lblUnitLength.Text = "Length"
        Me.lblUnitLength.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbTorque
        '
        Me.cbTorque.DataSource = Me.BindingSourceTorque
        Me.cbTorque.DisplayMember = "unit_name"
        Me.cbTorque.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbTorque.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTorque.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbTorque.FormattingEnabled = True
        Me.cbTorque.Location = New System.Drawing.Point(135, 105)
        Me.cbTorque.Name = "cbTorque"
        Me.cbTorque.Size = New System.Drawing.Size(100, 21)
        Me.cbTorque.TabIndex = 9
        Me.cbTorque.ValueMember = "conversion"
        '
        'BindingSourceTorque
        '
        Me.BindingSourceTorque.DataMember = "unit"
        Me.BindingSourceTorque.DataSource = Me.ServoSizeDBDataSet
        Me.BindingSourceTorque.Filter = "item_id = 6"
        '
        'ServoSizeDBDataSet
        '
        Me.ServoSizeDBDataSet.DataSetName = "ServoSizeDBDataSet"
        Me.ServoSizeDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnOK.Location = New System.Drawing.Point(243, 242)
        Me.btnOK.Margin = New System.Windows.Forms.Padding(5)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(96, 26)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "Ok"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCancel.Location = New System.Drawing.Point(349, 242)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(5)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 26)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnUS
        '
        Me.btnUS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUS.Location = New System.Drawing.Point(137, 242)
        Me.btnUS.Margin = New System.Windows.Forms.Padding(5)
        Me.btnUS.Name = "btnUS"
        Me.btnUS.Size = New System.Drawing.Size(96, 26)
        Me.btnUS.TabIndex = 3
        Me.btnUS.Text = "US"
        Me.btnUS.UseVisualStyleBackColor = True
        '
        'btnSI
        '
        Me.btnSI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSI.Location = New System.Drawing.Point(31, 242)
        Me.btnSI.Margin = New System.Windows.Forms.Padding(5)
        Me.btnSI.Name = "btnSI"
        Me.btnSI.Size = New System.Drawing.Size(96, 26)
        Me.btnSI.TabIndex = 2
        Me.btnSI.Text = "SI"
        Me.btnSI.UseVisualStyleBackColor = True
        '
        'cbForce
        '
        Me.cbForce.DataSource = Me.BindingSourceForce
        Me.cbForce.DisplayMember = "unit_name"
        Me.cbForce.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbForce.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbForce.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbForce.FormattingEnabled = True
        Me.cbForce.Location = New System.Drawing.Point(135, 150)
        Me.cbForce.Name = "cbForce"
        Me.cbForce.Size = New System.Drawing.Size(100, 21)
        Me.cbForce.TabIndex = 6
        Me.cbForce.ValueMember = "conversion"
        '
        'BindingSourceForce
        '
        Me.BindingSourceForce.DataMember = "unit"
        Me.BindingSourceForce.DataSource = Me.ServoSizeDBDataSet
        Me.BindingSourceForce.Filter = "item_id = 10"
        '
        'cbInertia
        '
        Me.cbInertia.DataSource = Me.BindingSourceInertia
        Me.cbInertia.DisplayMember = "unit_name"
        Me.cbInertia.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbInertia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbInertia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbInertia.FormattingEnabled = True
        Me.cbInertia.Location = New System.Drawing.Point(347, 105)
        Me.cbInertia.Name = "cbInertia"
        Me.cbInertia.Size = New System.Drawing.Size(100, 21)
        Me.cbInertia.TabIndex = 8
        Me.cbInertia.ValueMember = "conversion"
        '
        'BindingSourceInertia
        '
        Me.BindingSourceInertia.DataMember = "unit"
        Me.BindingSourceInertia.DataSource = Me.ServoSizeDBDataSet
        Me.BindingSourceInertia.Filter = "item_id = 7"
        '
        'cbAngle
        '
        Me.cbAngle.DataSource = Me.BindingSourceAngle
        Me.cbAngle.DisplayMember = "unit_name"
        Me.cbAngle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbAngle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbAngle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbAngle.FormattingEnabled = True
        Me.cbAngle.Location = New System.Drawing.Point(347, 150)
        Me.cbAngle.Name = "cbAngle"
        Me.cbAngle.Size = New System.Drawing.Size(100, 21)
        Me.cbAngle.TabIndex = 13
        Me.cbAngle.ValueMember = "conversion"
        '
        'BindingSourceAngle
        '
        Me.BindingSourceAngle.DataMember = "unit"
        Me.BindingSourceAngle.DataSource = Me.ServoSizeDBDataSet
        Me.BindingSourceAngle.Filter = "item_id = 8"
        '
        'lblUnitTorque
        '
        Me.lblUnitTorque.AutoSize = True
        Me.lblUnitTorque.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUnitTorque.Location = New System.Drawing.Point(29, 102)
        Me.lblUnitTorque.Name = "lblUnitTorque"
        Me.lblUnitTorque.Size = New System.Drawing.Size(100, 27)
        Me.lblUnitTorque.TabIndex = 4
        Me.lblUnitTorque.Text = "Torque"
        Me.lblUnitTorque.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbLength
        '
        Me.cbLength.DataSource = Me.BindingSourceLength
        Me.cbLength.DisplayMember = "unit_name"
        Me.cbLength.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbLength.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbLength.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbLength.FormattingEnabled = True
        Me.cbLength.Location = New System.Drawing.Point(135, 60)
        Me.cbLength.Name = "cbLength"
        Me.cbLength.Size = New System.Drawing.Size(100, 21)
        Me.cbLength.TabIndex = 7
        Me.cbLength.ValueMember = "conversion"
        '
        'BindingSourceLength
        '
        Me.BindingSourceLength.DataMember = "unit"
        Me.BindingSourceLength.DataSource = Me.ServoSizeDBDataSet
        Me.BindingSourceLength.Filter = "item_id = 2"
        '
        'cbMass
        '
        Me.cbMass.DataSource = Me.BindingSourceMass
        Me.cbMass.DisplayMember = "unit_name"
        Me.cbMass.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbMass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMass.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbMass.FormattingEnabled = True
        Me.cbMass.Location = New System.Drawing.Point(347, 60)
        Me.cbMass.Name = "cbMass"
        Me.cbMass.Size = New System.Drawing.Size(100, 21)
        Me.cbMass.TabIndex = 5
        Me.cbMass.ValueMember = "conversion"
        '
        'BindingSourceMass
        '
        Me.BindingSourceMass.DataMember = "unit"
        Me.BindingSourceMass.DataSource = Me.ServoSizeDBDataSet
        Me.BindingSourceMass.Filter = "item_id = 5"
        '
        'lblUnitTime
        '
        Me.lblUnitTime.AutoSize = True
        Me.lblUnitTime.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUnitTime.Location = New System.Drawing.Point(29, 192)
        Me.lblUnitTime.Name = "lblUnitTime"
        Me.lblUnitTime.Size = New System.Drawing.Size(100, 27)
        Me.lblUnitTime.TabIndex = 20
        Me.lblUnitTime.Text = "Time"
        Me.lblUnitTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUnitDensity
        '
        Me.lblUnitDensity.AutoSize = True
        Me.lblUnitDensity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUnitDensity.Location = New System.Drawing.Point(241, 192)
        Me.lblUnitDensity.Name = "lblUnitDensity"
        Me.lblUnitDensity.Size = New System.Drawing.Size(100, 27)
        Me.lblUnitDensity.TabIndex = 21
        Me.lblUnitDensity.Text = "Density"
        Me.lblUnitDensity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbTime
        '
        Me.cbTime.DataSource = Me.BindingSourceTime
        Me.cbTime.DisplayMember = "unit_name"
        Me.cbTime.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTime.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbTime.FormattingEnabled = True
        Me.cbTime.Location = New System.Drawing.Point(135, 195)
        Me.cbTime.Name = "cbTime"
        Me.cbTime.Size = New System.Drawing.Size(100, 21)
        Me.cbTime.TabIndex = 22
        Me.cbTime.ValueMember = "conversion"
        '
        'BindingSourceTime
        '
        Me.BindingSourceTime.DataMember = "unit"
        Me.BindingSourceTime.DataSource = Me.ServoSizeDBDataSet
        Me.BindingSourceTime.Filter = "item_id = 1"
        '
        'cbDensity
        '
        Me.cbDensity.DataSource = Me.BindingSourceDensity
        Me.cbDensity.DisplayMember = "unit_name"
        Me.cbDensity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbDensity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbDensity.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbDensity.FormattingEnabled = True
        Me.cbDensity.Location = New System.Drawing.Point(347, 195)
        Me.cbDensity.Name = "cbDensity"
        Me.cbDensity.Size = New System.Drawing.Size(100, 21)
        Me.cbDensity.TabIndex = 23
        Me.cbDensity.ValueMember = "conversion"
        '
        'BindingSourceDensity
        '
        Me.BindingSourceDensity.DataMember = "unit"
        Me.BindingSourceDensity.DataSource = Me.ServoSizeDBDataSet
        Me.BindingSourceDensity.Filter = "item_id = 12"
        '
        'lblWarning
        '
        Me.lblWarning.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblWarning, 4)
        Me.lblWarning.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWarning.ForeColor = System.Drawing.Color.Red
        Me.lblWarning.Location = New System.Drawing.Point(29, 13)
        Me.lblWarning.Margin = New System.Windows.Forms.Padding(3, 3, 3, 0)
        Me.lblWarning.Name = "lblWarning"
        Me.lblWarning.Size = New System.Drawing.Size(418, 26)
        Me.lblWarning.TabIndex = 24
        Me.lblWarning.Text = "Caution: This action changes ALL of the units in your project. It is advised that" & _
    " you review all previously entered data before continuing. "
        '
        'UnitTableAdapter
        '
        Me.UnitTableAdapter.ClearBeforeFill = True
        '
        'Units
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(481, 273)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Units"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Set Global Units"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.BindingSourceTorque, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ServoSizeDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceForce, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceInertia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceLength, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceMass, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceDensity, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblUnitInertia As System.Windows.Forms.Label
    Friend WithEvents lblUnitMass As System.Windows.Forms.Label
    Friend WithEvents lblUnitLength As System.Windows.Forms.Label
    Friend WithEvents cbTorque As System.Windows.Forms.ComboBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnUS As System.Windows.Forms.Button
    Friend WithEvents btnSI As System.Windows.Forms.Button
    Friend WithEvents cbInertia As System.Windows.Forms.ComboBox
    Friend WithEvents lblUnitTorque As System.Windows.Forms.Label
    Friend WithEvents cbLength As System.Windows.Forms.ComboBox
    Friend WithEvents cbMass As System.Windows.Forms.ComboBox
    Friend WithEvents ServoSizeDBDataSet As FensaTra.ServoSizeDBDataSet
    Friend WithEvents BindingSourceLength As System.Windows.Forms.BindingSource
    Friend WithEvents UnitTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.unitTableAdapter
    Friend WithEvents lblUnitAngle As System.Windows.Forms.Label
    Friend WithEvents lblUnitForce As System.Windows.Forms.Label
    Friend WithEvents cbForce As System.Windows.Forms.ComboBox
    Friend WithEvents cbAngle As System.Windows.Forms.ComboBox
    Friend WithEvents BindingSourceMass As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourceTorque As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourceInertia As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourceForce As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourceAngle As System.Windows.Forms.BindingSource
    Friend WithEvents lblUnitTime As System.Windows.Forms.Label
    Friend WithEvents lblUnitDensity As System.Windows.Forms.Label
    Friend WithEvents cbTime As System.Windows.Forms.ComboBox
    Friend WithEvents BindingSourceTime As System.Windows.Forms.BindingSource
    Friend WithEvents cbDensity As System.Windows.Forms.ComboBox
    Friend WithEvents BindingSourceDensity As System.Windows.Forms.BindingSource
    Friend WithEvents lblWarning As System.Windows.Forms.Label
End Class
