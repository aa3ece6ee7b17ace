<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MagWayTable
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
        Me.MagWayDataGrid = New System.Windows.Forms.DataGridView()
        Me.MotorspidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PartNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CostDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LengthDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MagnetHeightDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CoilLengthDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HallCoolingDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Quantity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MotorStockBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ServoSizeDBDataSet = New FensaTra.ServoSizeDBDataSet()
        Me.ServoSizeDBDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnAccept = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.lblLength = New System.Windows.Forms.Label()
        Me.lblValue = New System.Windows.Forms.Label()
        Me.lblMtrTitle = New System.Windows.Forms.Label()
        Me.lblMotorName = New System.Windows.Forms.Label()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Motor_stockTableAdapter = New FensaTra.ServoSizeDBDataSetTableAdapters.motor_stockTableAdapter()
        CType(Me.MagWayDataGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MotorStockBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ServoSizeDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ServoSizeDBDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MagWayDataGrid
        '
        Me.MagWayDataGrid.AllowUserToAddRows = False
        Me.MagWayDataGrid.AllowUserToDeleteRows = False
        Me.MagWayDataGrid.AllowUserToResizeColumns = False
        Me.MagWayDataGrid.AllowUserToResizeRows = False
        Me.MagWayDataGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MagWayDataGrid.AutoGenerateColumns = False
        Me.MagWayDataGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MagWayDataGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MotorspidDataGridViewTextBoxColumn, Me.PartNoDataGridViewTextBoxColumn, Me.CostDataGridViewTextBoxColumn, Me.StockDataGridViewTextBoxColumn, Me.TypeDataGridViewTextBoxColumn, Me.LengthDataGridViewTextBoxColumn, Me.MagnetHeightDataGridViewTextBoxColumn, Me.CoilLengthDataGridViewTextBoxColumn, Me.HallCoolingDataGridViewTextBoxColumn, Me.Quantity})
        Me.MagWayDataGrid.DataSource = Me.MotorStockBindingSource
        Me.MagWayDataGrid.Location = New System.Drawing.Point(9, 53)
        Me.MagWayDataGrid.Margin = New System.Windows.Forms.Padding(2)
        Me.MagWayDataGrid.Name = "MagWayDataGrid"
        Me.MagWayDataGrid.RowTemplate.Height = 24
        Me.MagWayDataGrid.Size = New System.Drawing.Size(288, 121)
        Me.MagWayDataGrid.TabIndex = 0
        '
        'MotorspidDataGridViewTextBoxColumn
        '
        Me.MotorspidDataGridViewTextBoxColumn.DataPropertyName = "motorsp_id"
        Me.MotorspidDataGridViewTextBoxColumn.HeaderText = "motorsp_id"
        Me.MotorspidDataGridViewTextBoxColumn.Name = "MotorspidDataGridViewTextBoxColumn"
        Me.MotorspidDataGridViewTextBoxColumn.Visible = False
        '
        'PartNoDataGridViewTextBoxColumn
        '
        Me.PartNoDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.PartNoDataGridViewTextBoxColumn.DataPropertyName = "Part_No"
        Me.PartNoDataGridViewTextBoxColumn.HeaderText = "Part_No"
        Me.PartNoDataGridViewTextBoxColumn.Name = "PartNoDataGridViewTextBoxColumn"
        Me.PartNoDataGridViewTextBoxColumn.Width = 71
        '
        'CostDataGridViewTextBoxColumn
        '
        Me.CostDataGridViewTextBoxColumn.DataPropertyName = "Cost"
        Me.CostDataGridViewTextBoxColumn.HeaderText = "Cost"
        Me.CostDataGridViewTextBoxColumn.Name = "CostDataGridViewTextBoxColumn"
        Me.CostDataGridViewTextBoxColumn.Visible = False
        '
        'StockDataGridViewTextBoxColumn
        '
        Me.StockDataGridViewTextBoxColumn.DataPropertyName = "Stock"
        Me.StockDataGridViewTextBoxColumn.HeaderText = "Stock"
        Me.StockDataGridViewTextBoxColumn.Name = "StockDataGridViewTextBoxColumn"
        Me.StockDataGridViewTextBoxColumn.Visible = False
        '
        'TypeDataGridViewTextBoxColumn
        '
        Me.TypeDataGridViewTextBoxColumn.DataPropertyName = "Type"
        Me.TypeDataGridViewTextBoxColumn.HeaderText = "Type"
        Me.TypeDataGridViewTextBoxColumn.Name = "TypeDataGridViewTextBoxColumn"
        Me.TypeDataGridViewTextBoxColumn.Visible = False
        '
        'LengthDataGridViewTextBoxColumn
        '
        Me.LengthDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.LengthDataGridViewTextBoxColumn.DataPropertyName = "Length"
        Me.LengthDataGridViewTextBoxColumn.HeaderText = "Length"
        Me.LengthDataGridViewTextBoxColumn.Name = "LengthDataGridViewTextBoxColumn"
        Me.LengthDataGridViewTextBoxColumn.Width = 65
        '
        'MagnetHeightDataGridViewTextBoxColumn
        '
        Me.MagnetHeightDataGridViewTextBoxColumn.DataPropertyName = "Magnet_Height"
        Me.MagnetHeightDataGridViewTextBoxColumn.HeaderText = "Magnet_Height"
        Me.MagnetHeightDataGridViewTextBoxColumn.Name = "MagnetHeightDataGridViewTextBoxColumn"
        Me.MagnetHeightDataGridViewTextBoxColumn.Visible = False
        '
        'CoilLengthDataGridViewTextBoxColumn
        '
        Me.CoilLengthDataGridViewTextBoxColumn.DataPropertyName = "Coil_Length"
        Me.CoilLengthDataGridViewTextBoxColumn.HeaderText = "Coil_Length"
        Me.CoilLengthDataGridViewTextBoxColumn.Name = "CoilLengthDataGridViewTextBoxColumn"
        Me.CoilLengthDataGridViewTextBoxColumn.Visible = False
        '
        'HallCoolingDataGridViewTextBoxColumn
        '
        Me.HallCoolingDataGridViewTextBoxColumn.DataPropertyName = "Hall_Cooling"
        Me.HallCoolingDataGridViewTextBoxColumn.HeaderText = "Hall_Cooling"
        Me.HallCoolingDataGridViewTextBoxColumn.Name = "HallCoolingDataGridViewTextBoxColumn"
        Me.HallCoolingDataGridViewTextBoxColumn.Visible = False
        '
        'Quantity
        '
        Me.Quantity.HeaderText = "Quantity"
        Me.Quantity.Name = "Quantity"
        Me.Quantity.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'MotorStockBindingSource
        '
        Me.MotorStockBindingSource.DataMember = "motor_stock"
        Me.MotorStockBindingSource.DataSource = Me.ServoSizeDBDataSet
        Me.MotorStockBindingSource.Filter = "Type = 'M'"
        '
        'ServoSizeDBDataSet
        '
        Me.ServoSizeDBDataSet.DataSetName = "ServoSizeDBDataSet"
        Me.ServoSizeDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ServoSizeDBDataSetBindingSource
        '
        Me.ServoSizeDBDataSetBindingSource.DataSource = Me.ServoSizeDBDataSet
        Me.ServoSizeDBDataSetBindingSource.Position = 0
        '
        'btnAccept
        '
        Me.btnAccept.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAccept.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnAccept.Location = New System.Drawing.Point(9, 186)
        Me.btnAccept.Margin = New System.Windows.Forms.Padding(2)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(138, 28)
        Me.btnAccept.TabIndex = 2
        Me.btnAccept.Text = "Accept"
        Me.btnAccept.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(159, 186)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(2)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(138, 28)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'lblLength
        '
        Me.lblLength.AutoSize = True
        Me.lblLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLength.Location = New System.Drawing.Point(9, 30)
        Me.lblLength.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLength.Name = "lblLength"
        Me.lblLength.Size = New System.Drawing.Size(103, 20)
        Me.lblLength.TabIndex = 4
        Me.lblLength.Text = "Length (mm):"
        '
        'lblValue
        '
        Me.lblValue.AutoSize = True
        Me.lblValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValue.Location = New System.Drawing.Point(110, 30)
        Me.lblValue.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblValue.Name = "lblValue"
        Me.lblValue.Size = New System.Drawing.Size(18, 20)
        Me.lblValue.TabIndex = 5
        Me.lblValue.Tag = "0"
        Me.lblValue.Text = "0"
        '
        'lblMtrTitle
        '
        Me.lblMtrTitle.AutoSize = True
        Me.lblMtrTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMtrTitle.Location = New System.Drawing.Point(9, 7)
        Me.lblMtrTitle.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMtrTitle.Name = "lblMtrTitle"
        Me.lblMtrTitle.Size = New System.Drawing.Size(39, 20)
        Me.lblMtrTitle.TabIndex = 6
        Me.lblMtrTitle.Text = "Coil:"
        '
        'lblMotorName
        '
        Me.lblMotorName.AutoSize = True
        Me.lblMotorName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMotorName.Location = New System.Drawing.Point(52, 7)
        Me.lblMotorName.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMotorName.Name = "lblMotorName"
        Me.lblMotorName.Size = New System.Drawing.Size(18, 20)
        Me.lblMotorName.TabIndex = 7
        Me.lblMotorName.Tag = "0"
        Me.lblMotorName.Text = "0"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Part No"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Part No"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Stock"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Stock"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Type"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Length"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Length"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Length"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Quantity"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "Quantity"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Motor_stockTableAdapter
        '
        Me.Motor_stockTableAdapter.ClearBeforeFill = True
        '
        'MagWayTable
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(306, 238)
        Me.Controls.Add(Me.lblMotorName)
        Me.Controls.Add(Me.lblMtrTitle)
        Me.Controls.Add(Me.lblValue)
        Me.Controls.Add(Me.lblLength)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.MagWayDataGrid)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "MagWayTable"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Magnetic Ways"
        CType(Me.MagWayDataGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MotorStockBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ServoSizeDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ServoSizeDBDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MagWayDataGrid As System.Windows.Forms.DataGridView
    Friend WithEvents btnAccept As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lblLength As System.Windows.Forms.Label
    Friend WithEvents lblValue As System.Windows.Forms.Label
    Friend WithEvents ServoSizeDBDataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ServoSizeDBDataSet As FensaTra.ServoSizeDBDataSet
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblMtrTitle As System.Windows.Forms.Label
    Friend WithEvents lblMotorName As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MotorStockBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Motor_stockTableAdapter As FensaTra.ServoSizeDBDataSetTableAdapters.motor_stockTableAdapter
    Friend WithEvents MotorspidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PartNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CostDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StockDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LengthDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MagnetHeightDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CoilLengthDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HallCoolingDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Quantity As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
