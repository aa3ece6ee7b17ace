<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Transmission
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
        Me.dgvComponents = New System.Windows.Forms.DataGridView()
        Me.colName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colType = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.colMotorSide = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colLoadSide = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colRatio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colInertia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colInertiaCalc = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.colTorque = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colEfficiency = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colReset = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.lblTotals = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        CType(Me.dgvComponents, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvComponents
        '
        Me.dgvComponents.AllowUserToAddRows = False
        Me.dgvComponents.AllowUserToDeleteRows = False
        Me.dgvComponents.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvComponents.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colName, Me.colType, Me.colMotorSide, Me.colLoadSide, Me.colRatio, Me.colInertia, Me.colInertiaCalc, Me.colTorque, Me.colEfficiency, Me.colReset})
        Me.dgvComponents.DefaultCellStyle.Format = "G6"
        Me.dgvComponents.Location = New System.Drawing.Point(12, 12)
        Me.dgvComponents.Name = "dgvComponents"
        Me.dgvComponents.RowHeadersVisible = False
        Me.dgvComponents.Size = New System.Drawing.Size(708, 160)
        '
        'colName
        '
        Me.colName.HeaderText = "Name"
        Me.colName.Name = "colName"
        Me.colName.Width = 120
        '
        'colType
        '
        Me.colType.HeaderText = "Type"
        Me.colType.Name = "colType"
        Me.colType.Items.AddRange(New Object() {"None", "Gearbox", "Belt", "Chain", "Coupling", "Other"})
        Me.colType.Width = 80
        '
        'colMotorSide
        '
        Me.colMotorSide.HeaderText = "Motor side"
        Me.colMotorSide.Name = "colMotorSide"
        Me.colMotorSide.ValueType = GetType(System.Double)
        Me.colMotorSide.Width = 65
        '
        'colLoadSide
        '
        Me.colLoadSide.HeaderText = "Load side"
        Me.colLoadSide.Name = "colLoadSide"
        Me.colLoadSide.ValueType = GetType(System.Double)
        Me.colLoadSide.Width = 65
        '
        'colRatio
        '
        Me.colRatio.HeaderText = "Ratio"
        Me.colRatio.Name = "colRatio"
        Me.colRatio.ReadOnly = True
        Me.colRatio.ValueType = GetType(System.Double)
        Me.colRatio.Width = 50
        '
        'colInertia
        '
        Me.colInertia.HeaderText = "Inertia"
        Me.colInertia.Name = "colInertia"
        Me.colInertia.ValueType = GetType(System.Double)
        Me.colInertia.Width = 95
        '
        'colInertiaCalc
        '
        Me.colInertiaCalc.HeaderText = ""
        Me.colInertiaCalc.Name = "colInertiaCalc"
        Me.colInertiaCalc.Text = "..."
        Me.colInertiaCalc.UseColumnTextForButtonValue = True
        Me.colInertiaCalc.Width = 25
        '
        'colTorque
        '
        Me.colTorque.HeaderText = "Added torque"
        Me.colTorque.Name = "colTorque"
        Me.colTorque.ValueType = GetType(System.Double)
        Me.colTorque.Width = 95
        '
        'colEfficiency
        '
        Me.colEfficiency.HeaderText = "Efficiency"
        Me.colEfficiency.Name = "colEfficiency"
        Me.colEfficiency.ValueType = GetType(System.Double)
        Me.colEfficiency.Width = 60
        '
        'colReset
        '
        Me.colReset.HeaderText = ""
        Me.colReset.Name = "colReset"
        Me.colReset.Text = "Reset"
        Me.colReset.UseColumnTextForButtonValue = True
        Me.colReset.Width = 50
        '
        'lblTotals
        '
        Me.lblTotals.AutoSize = True
        Me.lblTotals.Location = New System.Drawing.Point(12, 185)
        Me.lblTotals.Name = "lblTotals"
        Me.lblTotals.Text = "Totals"
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(564, 210)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(645, 210)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'Transmission
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(732, 245)
        Me.Controls.Add(Me.dgvComponents)
        Me.Controls.Add(Me.lblTotals)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Transmission"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Transmission Calculator"
        CType(Me.dgvComponents, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgvComponents As System.Windows.Forms.DataGridView
    Friend WithEvents colName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colType As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents colMotorSide As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colLoadSide As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colRatio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colInertia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colInertiaCalc As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents colTorque As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colEfficiency As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colReset As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents lblTotals As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
