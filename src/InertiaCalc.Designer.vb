<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InertiaCalc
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
        Me.lbParts = New System.Windows.Forms.ListBox()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.btnDuplicate = New System.Windows.Forms.Button()
        Me.btnRemove = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.lblName = New System.Windows.Forms.Label()
        Me.lblType = New System.Windows.Forms.Label()
        Me.lblDensity = New System.Windows.Forms.Label()
        Me.lblField1 = New System.Windows.Forms.Label()
        Me.lblField2 = New System.Windows.Forms.Label()
        Me.lblField3 = New System.Windows.Forms.Label()
        Me.lblField4 = New System.Windows.Forms.Label()
        Me.lblQuantity = New System.Windows.Forms.Label()
        Me.lblRatio = New System.Windows.Forms.Label()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.lblTotalVal = New System.Windows.Forms.Label()
        Me.tbName = New System.Windows.Forms.TextBox()
        Me.tbMass = New FensaTra.CustomTextBox()
        Me.tbDensity = New FensaTra.CustomTextBox()
        Me.tbQuantity = New FensaTra.CustomTextBox()
        Me.tbRatio = New FensaTra.CustomTextBox()
        Me.tbField1 = New FensaTra.CustomTextBox()
        Me.tbField2 = New FensaTra.CustomTextBox()
        Me.tbField3 = New FensaTra.CustomTextBox()
        Me.tbField4 = New FensaTra.CustomTextBox()
        Me.ckSubtract = New System.Windows.Forms.CheckBox()
        Me.rbMass = New System.Windows.Forms.RadioButton()
        Me.rbDensity = New System.Windows.Forms.RadioButton()
        Me.cbType = New System.Windows.Forms.ComboBox()
        Me.cbMaterial = New System.Windows.Forms.ComboBox()
        Me.cbUnit0 = New System.Windows.Forms.ComboBox()
        Me.cbUnit1 = New System.Windows.Forms.ComboBox()
        Me.cbUnit2 = New System.Windows.Forms.ComboBox()
        Me.cbUnit3 = New System.Windows.Forms.ComboBox()
        Me.cbUnit4 = New System.Windows.Forms.ComboBox()
        Me.cbMassUnit = New System.Windows.Forms.ComboBox()
        Me.cbDensityUnit = New System.Windows.Forms.ComboBox()
        Me.cbTotalUnit = New System.Windows.Forms.ComboBox()
        Me.BindingSourceLength1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceLength2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceLength3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceLength4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceInertia0 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceMass = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceDensity = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceTotal = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceMaterial = New System.Windows.Forms.BindingSource(Me.components)
        Me.ServoSizeDBDataSet = New FensaTra.ServoSizeDBDataSet()
        Me.UnitTableAdapter = New FensaTra.ServoSizeDBDataSetTableAdapters.unitTableAdapter()
        Me.MaterialTableAdapter = New FensaTra.ServoSizeDBDataSetTableAdapters.materialTableAdapter()
        CType(Me.BindingSourceLength1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceLength2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceLength3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceLength4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceInertia0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceMass, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceDensity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceMaterial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ServoSizeDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbParts
        '
        Me.lbParts.FormattingEnabled = True
        Me.lbParts.Location = New System.Drawing.Point(12, 12)
        Me.lbParts.Name = "lbParts"
        Me.lbParts.Size = New System.Drawing.Size(175, 238)
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(12, 258)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(55, 23)
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnDuplicate
        '
        Me.btnDuplicate.Location = New System.Drawing.Point(70, 258)
        Me.btnDuplicate.Name = "btnDuplicate"
        Me.btnDuplicate.Size = New System.Drawing.Size(62, 23)
        Me.btnDuplicate.Text = "Duplicate"
        Me.btnDuplicate.UseVisualStyleBackColor = True
        '
        'btnRemove
        '
        Me.btnRemove.Location = New System.Drawing.Point(135, 258)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(52, 23)
        Me.btnRemove.Text = "Remove"
        Me.btnRemove.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(354, 295)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(435, 295)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Location = New System.Drawing.Point(200, 15)
        Me.lblName.Name = "lblName"
        Me.lblName.Text = "Name"
        '
        'tbName
        '
        Me.tbName.Location = New System.Drawing.Point(310, 12)
        Me.tbName.Name = "tbName"
        Me.tbName.Size = New System.Drawing.Size(200, 20)
        '
        'lblType
        '
        Me.lblType.AutoSize = True
        Me.lblType.Location = New System.Drawing.Point(200, 42)
        Me.lblType.Name = "lblType"
        Me.lblType.Text = "Shape"
        '
        'cbType
        '
        Me.cbType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbType.FormattingEnabled = True
        Me.cbType.Items.AddRange(New Object() {"Cylinder", "Box", "Custom"})
        Me.cbType.Location = New System.Drawing.Point(310, 39)
        Me.cbType.Name = "cbType"
        Me.cbType.Size = New System.Drawing.Size(90, 21)
        '
        'ckSubtract
        '
        Me.ckSubtract.AutoSize = True
        Me.ckSubtract.Location = New System.Drawing.Point(405, 41)
        Me.ckSubtract.Name = "ckSubtract"
        Me.ckSubtract.Text = "Subtract"
        Me.ckSubtract.UseVisualStyleBackColor = True
        '
        'rbMass
        '
        Me.rbMass.AutoSize = True
        Me.rbMass.Location = New System.Drawing.Point(200, 67)
        Me.rbMass.Name = "rbMass"
        Me.rbMass.Text = "Mass"
        Me.rbMass.UseVisualStyleBackColor = True
        '
        'rbDensity
        '
        Me.rbDensity.AutoSize = True
        Me.rbDensity.Location = New System.Drawing.Point(200, 94)
        Me.rbDensity.Name = "rbDensity"
        Me.rbDensity.Text = "Material"
        Me.rbDensity.UseVisualStyleBackColor = True
        '
        'tbMass
        '
        Me.tbMass.Location = New System.Drawing.Point(310, 66)
        Me.tbMass.Name = "tbMass"
        Me.tbMass.Size = New System.Drawing.Size(90, 20)
        '
        'cbMaterial
        '
        Me.cbMaterial.DataSource = Me.BindingSourceMaterial
        Me.cbMaterial.DisplayMember = "material_name"
        Me.cbMaterial.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMaterial.FormattingEnabled = True
        Me.cbMaterial.Location = New System.Drawing.Point(310, 93)
        Me.cbMaterial.Name = "cbMaterial"
        Me.cbMaterial.Size = New System.Drawing.Size(200, 21)
        Me.cbMaterial.ValueMember = "density"
        '
        'BindingSourceMaterial
        '
        Me.BindingSourceMaterial.DataMember = "material"
        Me.BindingSourceMaterial.DataSource = Me.ServoSizeDBDataSet
        '
        'lblDensity
        '
        Me.lblDensity.AutoSize = True
        Me.lblDensity.Location = New System.Drawing.Point(200, 123)
        Me.lblDensity.Name = "lblDensity"
        Me.lblDensity.Text = "Density"
        '
        'tbDensity
        '
        Me.tbDensity.Location = New System.Drawing.Point(310, 120)
        Me.tbDensity.Name = "tbDensity"
        Me.tbDensity.Size = New System.Drawing.Size(90, 20)
        '
        'lblField1
        '
        Me.lblField1.AutoSize = True
        Me.lblField1.Location = New System.Drawing.Point(200, 150)
        Me.lblField1.Name = "lblField1"
        Me.lblField1.Text = "Field 1"
        '
        'tbField1
        '
        Me.tbField1.Location = New System.Drawing.Point(310, 147)
        Me.tbField1.Name = "tbField1"
        Me.tbField1.Size = New System.Drawing.Size(90, 20)
        '
        'cbUnit1
        '
        Me.cbUnit1.DataSource = Me.BindingSourceLength1
        Me.cbUnit1.DisplayMember = "unit_name"
        Me.cbUnit1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbUnit1.FormattingEnabled = True
        Me.cbUnit1.Location = New System.Drawing.Point(405, 147)
        Me.cbUnit1.Name = "cbUnit1"
        Me.cbUnit1.Size = New System.Drawing.Size(105, 21)
        Me.cbUnit1.ValueMember = "conversion"
        '
        'BindingSourceLength1
        '
        Me.BindingSourceLength1.DataMember = "unit"
        Me.BindingSourceLength1.DataSource = Me.ServoSizeDBDataSet
        Me.BindingSourceLength1.Filter = "item_id = 2"
        '
        'lblField2
        '
        Me.lblField2.AutoSize = True
        Me.lblField2.Location = New System.Drawing.Point(200, 177)
        Me.lblField2.Name = "lblField2"
        Me.lblField2.Text = "Field 2"
        '
        'tbField2
        '
        Me.tbField2.Location = New System.Drawing.Point(310, 174)
        Me.tbField2.Name = "tbField2"
        Me.tbField2.Size = New System.Drawing.Size(90, 20)
        '
        'cbUnit2
        '
        Me.cbUnit2.DataSource = Me.BindingSourceLength2
        Me.cbUnit2.DisplayMember = "unit_name"
        Me.cbUnit2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbUnit2.FormattingEnabled = True
        Me.cbUnit2.Location = New System.Drawing.Point(405, 174)
        Me.cbUnit2.Name = "cbUnit2"
        Me.cbUnit2.Size = New System.Drawing.Size(105, 21)
        Me.cbUnit2.ValueMember = "conversion"
        '
        'BindingSourceLength2
        '
        Me.BindingSourceLength2.DataMember = "unit"
        Me.BindingSourceLength2.DataSource = Me.ServoSizeDBDataSet
        Me.BindingSourceLength2.Filter = "item_id = 2"
        '
        'lblField3
        '
        Me.lblField3.AutoSize = True
        Me.lblField3.Location = New System.Drawing.Point(200, 204)
        Me.lblField3.Name = "lblField3"
        Me.lblField3.Text = "Field 3"
        '
        'tbField3
        '
        Me.tbField3.Location = New System.Drawing.Point(310, 201)
        Me.tbField3.Name = "tbField3"
        Me.tbField3.Size = New System.Drawing.Size(90, 20)
        '
        'cbUnit3
        '
        Me.cbUnit3.DataSource = Me.BindingSourceLength3
        Me.cbUnit3.DisplayMember = "unit_name"
        Me.cbUnit3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbUnit3.FormattingEnabled = True
        Me.cbUnit3.Location = New System.Drawing.Point(405, 201)
        Me.cbUnit3.Name = "cbUnit3"
        Me.cbUnit3.Size = New System.Drawing.Size(105, 21)
        Me.cbUnit3.ValueMember = "conversion"
        '
        'BindingSourceLength3
        '
        Me.BindingSourceLength3.DataMember = "unit"
        Me.BindingSourceLength3.DataSource = Me.ServoSizeDBDataSet
        Me.BindingSourceLength3.Filter = "item_id = 2"
        '
        'lblField4
        '
        Me.lblField4.AutoSize = True
        Me.lblField4.Location = New System.Drawing.Point(200, 231)
        Me.lblField4.Name = "lblField4"
        Me.lblField4.Text = "Field 4"
        '
        'tbField4
        '
        Me.tbField4.Location = New System.Drawing.Point(310, 228)
        Me.tbField4.Name = "tbField4"
        Me.tbField4.Size = New System.Drawing.Size(90, 20)
        '
        'cbUnit4
        '
        Me.cbUnit4.DataSource = Me.BindingSourceLength4
        Me.cbUnit4.DisplayMember = "unit_name"
        Me.cbUnit4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbUnit4.FormattingEnabled = True
        Me.cbUnit4.Location = New System.Drawing.Point(405, 228)
        Me.cbUnit4.Name = "cbUnit4"
        Me.cbUnit4.Size = New System.Drawing.Size(105, 21)
        Me.cbUnit4.ValueMember = "conversion"
        '
        'BindingSourceLength4
        '
        Me.BindingSourceLength4.DataMember = "unit"
        Me.BindingSourceLength4.DataSource = Me.ServoSizeDBDataSet
        Me.BindingSourceLength4.Filter = "item_id = 2"
        '
        'cbUnit0
        '
        Me.cbUnit0.DataSource = Me.BindingSourceInertia0
        Me.cbUnit0.DisplayMember = "unit_name"
        Me.cbUnit0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbUnit0.FormattingEnabled = True
        Me.cbUnit0.Location = New System.Drawing.Point(405, 147)
        Me.cbUnit0.Name = "cbUnit0"
        Me.cbUnit0.Size = New System.Drawing.Size(105, 21)
        Me.cbUnit0.ValueMember = "conversion"
        '
        'BindingSourceInertia0
        '
        Me.BindingSourceInertia0.DataMember = "unit"
        Me.BindingSourceInertia0.DataSource = Me.ServoSizeDBDataSet
        Me.BindingSourceInertia0.Filter = "item_id = 7"
        '
        'cbMassUnit
        '
        Me.cbMassUnit.DataSource = Me.BindingSourceMass
        Me.cbMassUnit.DisplayMember = "unit_name"
        Me.cbMassUnit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMassUnit.FormattingEnabled = True
        Me.cbMassUnit.Location = New System.Drawing.Point(405, 66)
        Me.cbMassUnit.Name = "cbMassUnit"
        Me.cbMassUnit.Size = New System.Drawing.Size(105, 21)
        Me.cbMassUnit.ValueMember = "conversion"
        '
        'BindingSourceMass
        '
        Me.BindingSourceMass.DataMember = "unit"
        Me.BindingSourceMass.DataSource = Me.ServoSizeDBDataSet
        Me.BindingSourceMass.Filter = "item_id = 5"
        '
        'cbDensityUnit
        '
        Me.cbDensityUnit.DataSource = Me.BindingSourceDensity
        Me.cbDensityUnit.DisplayMember = "unit_name"
        Me.cbDensityUnit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbDensityUnit.FormattingEnabled = True
        Me.cbDensityUnit.Location = New System.Drawing.Point(405, 120)
        Me.cbDensityUnit.Name = "cbDensityUnit"
        Me.cbDensityUnit.Size = New System.Drawing.Size(105, 21)
        Me.cbDensityUnit.ValueMember = "conversion"
        '
        'BindingSourceDensity
        '
        Me.BindingSourceDensity.DataMember = "unit"
        Me.BindingSourceDensity.DataSource = Me.ServoSizeDBDataSet
        Me.BindingSourceDensity.Filter = "item_id = 12"
        '
        'cbTotalUnit
        '
        Me.cbTotalUnit.DataSource = Me.BindingSourceTotal
        Me.cbTotalUnit.DisplayMember = "unit_name"
        Me.cbTotalUnit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTotalUnit.FormattingEnabled = True
        Me.cbTotalUnit.Location = New System.Drawing.Point(200, 296)
        Me.cbTotalUnit.Name = "cbTotalUnit"
        Me.cbTotalUnit.Size = New System.Drawing.Size(105, 21)
        Me.cbTotalUnit.ValueMember = "conversion"
        '
        'BindingSourceTotal
        '
        Me.BindingSourceTotal.DataMember = "unit"
        Me.BindingSourceTotal.DataSource = Me.ServoSizeDBDataSet
        Me.BindingSourceTotal.Filter = "item_id = 7"
        '
        'lblQuantity
        '
        Me.lblQuantity.AutoSize = True
        Me.lblQuantity.Location = New System.Drawing.Point(200, 258)
        Me.lblQuantity.Name = "lblQuantity"
        Me.lblQuantity.Text = "Quantity"
        '
        'tbQuantity
        '
        Me.tbQuantity.Location = New System.Drawing.Point(310, 255)
        Me.tbQuantity.Name = "tbQuantity"
        Me.tbQuantity.Size = New System.Drawing.Size(40, 20)
        '
        'lblRatio
        '
        Me.lblRatio.AutoSize = True
        Me.lblRatio.Location = New System.Drawing.Point(360, 258)
        Me.lblRatio.Name = "lblRatio"
        Me.lblRatio.Text = "Ratio"
        '
        'tbRatio
        '
        Me.tbRatio.Location = New System.Drawing.Point(405, 255)
        Me.tbRatio.Name = "tbRatio"
        Me.tbRatio.Size = New System.Drawing.Size(60, 20)
        '
        'lblTotal
        '
        Me.lblTotal.AutoSize = True
        Me.lblTotal.Location = New System.Drawing.Point(12, 300)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Text = "Total inertia:"
        '
        'lblTotalVal
        '
        Me.lblTotalVal.AutoSize = True
        Me.lblTotalVal.Location = New System.Drawing.Point(95, 300)
        Me.lblTotalVal.Name = "lblTotalVal"
        Me.lblTotalVal.Text = "0"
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
        'MaterialTableAdapter
        '
        Me.MaterialTableAdapter.ClearBeforeFill = True
        '
        'InertiaCalc
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(522, 330)
        Me.Controls.Add(Me.lbParts)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnDuplicate)
        Me.Controls.Add(Me.btnRemove)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.tbName)
        Me.Controls.Add(Me.lblType)
        Me.Controls.Add(Me.cbType)
        Me.Controls.Add(Me.ckSubtract)
        Me.Controls.Add(Me.rbMass)
        Me.Controls.Add(Me.tbMass)
        Me.Controls.Add(Me.cbMassUnit)
        Me.Controls.Add(Me.rbDensity)
        Me.Controls.Add(Me.cbMaterial)
        Me.Controls.Add(Me.lblDensity)
        Me.Controls.Add(Me.tbDensity)
        Me.Controls.Add(Me.cbDensityUnit)
        Me.Controls.Add(Me.lblField1)
        Me.Controls.Add(Me.tbField1)
        Me.Controls.Add(Me.cbUnit1)
        Me.Controls.Add(Me.lblField2)
        Me.Controls.Add(Me.tbField2)
        Me.Controls.Add(Me.cbUnit2)
        Me.Controls.Add(Me.lblField3)
        Me.Controls.Add(Me.tbField3)
        Me.Controls.Add(Me.cbUnit3)
        Me.Controls.Add(Me.lblField4)
        Me.Controls.Add(Me.tbField4)
        Me.Controls.Add(Me.cbUnit4)
        Me.Controls.Add(Me.cbUnit0)
        Me.Controls.Add(Me.lblQuantity)
        Me.Controls.Add(Me.tbQuantity)
        Me.Controls.Add(Me.lblRatio)
        Me.Controls.Add(Me.tbRatio)
        Me.Controls.Add(Me.lblTotal)
        Me.Controls.Add(Me.lblTotalVal)
        Me.Controls.Add(Me.cbTotalUnit)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "InertiaCalc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Inertia Calculator"
        CType(Me.BindingSourceLength1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceLength2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceLength3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceLength4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceInertia0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceMass, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceDensity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceMaterial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ServoSizeDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbParts As System.Windows.Forms.ListBox
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnDuplicate As System.Windows.Forms.Button
    Friend WithEvents btnRemove As System.Windows.Forms.Button
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents tbName As System.Windows.Forms.TextBox
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents cbType As System.Windows.Forms.ComboBox
    Friend WithEvents ckSubtract As System.Windows.Forms.CheckBox
    Friend WithEvents rbMass As System.Windows.Forms.RadioButton
    Friend WithEvents tbMass As FensaTra.CustomTextBox
    Friend WithEvents cbMassUnit As System.Windows.Forms.ComboBox
    Friend WithEvents rbDensity As System.Windows.Forms.RadioButton
    Friend WithEvents cbMaterial As System.Windows.Forms.ComboBox
    Friend WithEvents lblDensity As System.Windows.Forms.Label
    Friend WithEvents tbDensity As FensaTra.CustomTextBox
    Friend WithEvents cbDensityUnit As System.Windows.Forms.ComboBox
    Friend WithEvents lblField1 As System.Windows.Forms.Label
    Friend WithEvents tbField1 As FensaTra.CustomTextBox
    Friend WithEvents cbUnit1 As System.Windows.Forms.ComboBox
    Friend WithEvents lblField2 As System.Windows.Forms.Label
    Friend WithEvents tbField2 As FensaTra.CustomTextBox
    Friend WithEvents cbUnit2 As System.Windows.Forms.ComboBox
    Friend WithEvents lblField3 As System.Windows.Forms.Label
    Friend WithEvents tbField3 As FensaTra.CustomTextBox
    Friend WithEvents cbUnit3 As System.Windows.Forms.ComboBox
    Friend WithEvents lblField4 As System.Windows.Forms.Label
    Friend WithEvents tbField4 As FensaTra.CustomTextBox
    Friend WithEvents cbUnit4 As System.Windows.Forms.ComboBox
    Friend WithEvents cbUnit0 As System.Windows.Forms.ComboBox
    Friend WithEvents lblQuantity As System.Windows.Forms.Label
    Friend WithEvents tbQuantity As FensaTra.CustomTextBox
    Friend WithEvents lblRatio As System.Windows.Forms.Label
    Friend WithEvents tbRatio As FensaTra.CustomTextBox
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents lblTotalVal As System.Windows.Forms.Label
    Friend WithEvents cbTotalUnit As System.Windows.Forms.ComboBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents BindingSourceLength1 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourceLength2 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourceLength3 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourceLength4 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourceInertia0 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourceMass As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourceDensity As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourceTotal As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSourceMaterial As System.Windows.Forms.BindingSource
    Friend WithEvents ServoSizeDBDataSet As FensaTra.ServoSizeDBDataSet
    Friend WithEvents UnitTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.unitTableAdapter
    Friend WithEvents MaterialTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.materialTableAdapter
End Class
