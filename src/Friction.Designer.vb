<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Friction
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Friction))
        Me.btnAccept = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.lblMatA = New System.Windows.Forms.Label()
        Me.lblMatB = New System.Windows.Forms.Label()
        Me.lblCoFstr = New System.Windows.Forms.Label()
        Me.lblCoFVal = New System.Windows.Forms.Label()
        Me.cbMatA = New System.Windows.Forms.ComboBox()
        Me.FrictionBindingSourceA = New System.Windows.Forms.BindingSource(Me.components)
        Me.ServoSizeDBDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ServoSizeDBDataSet = New FensaTra.ServoSizeDBDataSet()
        Me.cbMatB = New System.Windows.Forms.ComboBox()
        Me.FrictionBindingSourceB = New System.Windows.Forms.BindingSource(Me.components)
        Me.ckLubrication = New System.Windows.Forms.CheckBox()
        Me.Friction_materialsTableAdapter = New FensaTra.ServoSizeDBDataSetTableAdapters.friction_materialsTableAdapter()
        Me.FrictionBindingSourceVal = New System.Windows.Forms.BindingSource(Me.components)
        Me.Friction_valuesTableAdapter = New FensaTra.ServoSizeDBDataSetTableAdapters.friction_valuesTableAdapter()
        Me.MechanismRadioButton = New System.Windows.Forms.RadioButton()
        Me.MaterialRadioButton = New System.Windows.Forms.RadioButton()
        Me.cbMech = New System.Windows.Forms.ComboBox()
        Me.FrictionmechanismsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FrictionmaterialsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Friction_mechanismsTableAdapter = New FensaTra.ServoSizeDBDataSetTableAdapters.friction_mechanismsTableAdapter()
        CType(Me.FrictionBindingSourceA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ServoSizeDBDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ServoSizeDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FrictionBindingSourceB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FrictionBindingSourceVal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FrictionmechanismsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FrictionmaterialsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAccept
        '
        Me.btnAccept.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAccept.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnAccept.Location = New System.Drawing.Point(115, 188)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(75, 23)
        Me.btnAccept.TabIndex = 0
        Me.btnAccept.Text = "Accept"
        Me.btnAccept.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(196, 188)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'lblMatA
        '
        Me.lblMatA.AutoSize = True
        Me.lblMatA.Location = New System.Drawing.Point(37, 32)
        Me.lblMatA.Name = "lblMatA"
        Me.lblMatA.Size = New System.Drawing.Size(54, 13)
        Me.lblMatA.TabIndex = 2
        Me.lblMatA.Text = "Material A"
        '
        'lblMatB
        '
        Me.lblMatB.AutoSize = True
        Me.lblMatB.Location = New System.Drawing.Point(37, 59)
        Me.lblMatB.Name = "lblMatB"
        Me.lblMatB.Size = New System.Drawing.Size(54, 13)
        Me.lblMatB.TabIndex = 3
        Me.lblMatB.Text = "Material B"
        '
        'lblCoFstr
        '
        Me.lblCoFstr.AutoSize = True
        Me.lblCoFstr.Location = New System.Drawing.Point(37, 156)
        Me.lblCoFstr.Name = "lblCoFstr"
        Me.lblCoFstr.Size = New System.Drawing.Size(109, 13)
        Me.lblCoFstr.TabIndex = 4
        Me.lblCoFstr.Text = "Coefficient of Friction:"
        '
        'lblCoFVal
        '
        Me.lblCoFVal.AutoSize = True
        Me.lblCoFVal.Location = New System.Drawing.Point(163, 156)
        Me.lblCoFVal.Name = "lblCoFVal"
        Me.lblCoFVal.Size = New System.Drawing.Size(34, 13)
        Me.lblCoFVal.TabIndex = 5
        Me.lblCoFVal.Text = "count"
        '
        'cbMatA
        '
        Me.cbMatA.DataSource = Me.FrictionBindingSourceA
        Me.cbMatA.DisplayMember = "Material_str"
        Me.cbMatA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMatA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbMatA.FormattingEnabled = True
        Me.cbMatA.Location = New System.Drawing.Point(97, 29)
        Me.cbMatA.Name = "cbMatA"
        Me.cbMatA.Size = New System.Drawing.Size(159, 21)
        Me.cbMatA.TabIndex = 6
        Me.cbMatA.ValueMember = "ID"
        '
        'FrictionBindingSourceA
        '
        Me.FrictionBindingSourceA.DataMember = "friction_materials"
        Me.FrictionBindingSourceA.DataSource = Me.ServoSizeDBDataSetBindingSource
        Me.FrictionBindingSourceA.Filter = "ID < 10"
        '
        'ServoSizeDBDataSetBindingSource
        '
        Me.ServoSizeDBDataSetBindingSource.DataSource = Me.ServoSizeDBDataSet
        Me.ServoSizeDBDataSetBindingSource.Position = 0
        '
        'ServoSizeDBDataSet
        '
        Me.ServoSizeDBDataSet.DataSetName = "ServoSizeDBDataSet"
        Me.ServoSizeDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cbMatB
        '
        Me.cbMatB.DataSource = Me.FrictionBindingSourceB
        Me.cbMatB.DisplayMember = "Material_str"
        Me.cbMatB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMatB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbMatB.FormattingEnabled = True
        Me.cbMatB.Location = New System.Drawing.Point(97, 56)
        Me.cbMatB.Name = "cbMatB"
        Me.cbMatB.Size = New System.Drawing.Size(159, 21)
        Me.cbMatB.TabIndex = 7
        Me.cbMatB.ValueMember = "ID"
        '
        'FrictionBindingSourceB
        '
        Me.FrictionBindingSourceB.DataMember = "friction_materials"
        Me.FrictionBindingSourceB.DataSource = Me.ServoSizeDBDataSetBindingSource
        Me.FrictionBindingSourceB.Filter = "ID = 0 OR ID = 1 OR ID = 11"
        '
        'ckLubrication
        '
        Me.ckLubrication.AutoSize = True
        Me.ckLubrication.Checked = True
        Me.ckLubrication.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckLubrication.Location = New System.Drawing.Point(110, 83)
        Me.ckLubrication.Name = "ckLubrication"
        Me.ckLubrication.Size = New System.Drawing.Size(76, 17)
        Me.ckLubrication.TabIndex = 8
        Me.ckLubrication.Text = "Lubricated"
        Me.ckLubrication.UseVisualStyleBackColor = True
        '
        'Friction_materialsTableAdapter
        '
        Me.Friction_materialsTableAdapter.ClearBeforeFill = True
        '
        'FrictionBindingSourceVal
        '
        Me.FrictionBindingSourceVal.DataMember = "friction_values"
        Me.FrictionBindingSourceVal.DataSource = Me.ServoSizeDBDataSetBindingSource
        Me.FrictionBindingSourceVal.Filter = ""
        '
        'Friction_valuesTableAdapter
        '
        Me.Friction_valuesTableAdapter.ClearBeforeFill = True
        '
        'MechanismRadioButton
        '
        Me.MechanismRadioButton.AutoSize = True
        Me.MechanismRadioButton.Location = New System.Drawing.Point(12, 115)
        Me.MechanismRadioButton.Name = "MechanismRadioButton"
        Me.MechanismRadioButton.Size = New System.Drawing.Size(82, 17)
        Me.MechanismRadioButton.TabIndex = 10
        Me.MechanismRadioButton.Text = "Mechanism:"
        Me.MechanismRadioButton.UseVisualStyleBackColor = True
        '
        'MaterialRadioButton
        '
        Me.MaterialRadioButton.AutoSize = True
        Me.MaterialRadioButton.Checked = True
        Me.MaterialRadioButton.Location = New System.Drawing.Point(12, 12)
        Me.MaterialRadioButton.Name = "MaterialRadioButton"
        Me.MaterialRadioButton.Size = New System.Drawing.Size(70, 17)
        Me.MaterialRadioButton.TabIndex = 11
        Me.MaterialRadioButton.TabStop = True
        Me.MaterialRadioButton.Text = "Materials:"
        Me.MaterialRadioButton.UseVisualStyleBackColor = True
        '
        'cbMech
        '
        Me.cbMech.DataSource = Me.FrictionmechanismsBindingSource
        Me.cbMech.DisplayMember = "Material_str"
        Me.cbMech.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMech.Enabled = False
        Me.cbMech.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbMech.FormattingEnabled = True
        Me.cbMech.Location = New System.Drawing.Point(97, 115)
        Me.cbMech.Name = "cbMech"
        Me.cbMech.Size = New System.Drawing.Size(159, 21)
        Me.cbMech.TabIndex = 13
        Me.cbMech.ValueMember = "Friction_value"
        '
        'FrictionmechanismsBindingSource
        '
        Me.FrictionmechanismsBindingSource.DataMember = "friction_mechanisms"
        Me.FrictionmechanismsBindingSource.DataSource = Me.ServoSizeDBDataSetBindingSource
        '
        'FrictionmaterialsBindingSource
        '
        Me.FrictionmaterialsBindingSource.DataMember = "friction_materials"
        Me.FrictionmaterialsBindingSource.DataSource = Me.ServoSizeDBDataSetBindingSource
        '
        'Friction_mechanismsTableAdapter
        '
        Me.Friction_mechanismsTableAdapter.ClearBeforeFill = True
        '
        'Friction
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(283, 223)
        Me.Controls.Add(Me.cbMech)
        Me.Controls.Add(Me.MaterialRadioButton)
        Me.Controls.Add(Me.MechanismRadioButton)
        Me.Controls.Add(Me.ckLubrication)
        Me.Controls.Add(Me.cbMatB)
        Me.Controls.Add(Me.cbMatA)
        Me.Controls.Add(Me.lblCoFVal)
        Me.Controls.Add(Me.lblCoFstr)
        Me.Controls.Add(Me.lblMatB)
        Me.Controls.Add(Me.lblMatA)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAccept)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Friction"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Friction Calculator"
        CType(Me.FrictionBindingSourceA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ServoSizeDBDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ServoSizeDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FrictionBindingSourceB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FrictionBindingSourceVal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FrictionmechanismsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FrictionmaterialsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnAccept As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lblMatA As System.Windows.Forms.Label
    Friend WithEvents lblMatB As System.Windows.Forms.Label
    Friend WithEvents lblCoFstr As System.Windows.Forms.Label
    Friend WithEvents lblCoFVal As System.Windows.Forms.Label
    Friend WithEvents cbMatA As System.Windows.Forms.ComboBox
    Friend WithEvents cbMatB As System.Windows.Forms.ComboBox
    Friend WithEvents ckLubrication As System.Windows.Forms.CheckBox
    Friend WithEvents ServoSizeDBDataSet As FensaTra.ServoSizeDBDataSet
    Friend WithEvents ServoSizeDBDataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FrictionBindingSourceA As System.Windows.Forms.BindingSource
    Friend WithEvents Friction_materialsTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.friction_materialsTableAdapter
    Friend WithEvents FrictionBindingSourceVal As System.Windows.Forms.BindingSource
    Friend WithEvents Friction_valuesTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.friction_valuesTableAdapter
    Friend WithEvents FrictionBindingSourceB As System.Windows.Forms.BindingSource
    Friend WithEvents MechanismRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MaterialRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents cbMech As System.Windows.Forms.ComboBox
    Friend WithEvents FrictionmaterialsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FrictionmechanismsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Friction_mechanismsTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.friction_mechanismsTableAdapter
End Class
