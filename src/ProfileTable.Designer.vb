Imports FensaTra.StructuresModule

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProfileTable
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProfileTable))
        Me.SplitContainer = New System.Windows.Forms.SplitContainer()
        Me.ProfileDataTable = New System.Windows.Forms.DataGridView()
        Me.TypeColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TimeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PositionColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TorqueColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tlpTypeWizard = New System.Windows.Forms.TableLayoutPanel()
        Me.lblDuration = New System.Windows.Forms.Label()
        Me.lblDistance = New System.Windows.Forms.Label()
        Me.lblVelocity = New System.Windows.Forms.Label()
        Me.tbDuration = New System.Windows.Forms.TextBox()
        Me.tbDistance = New System.Windows.Forms.TextBox()
        Me.tbVelocity = New System.Windows.Forms.TextBox()
        Me.cbAccel = New System.Windows.Forms.ComboBox()
        Me.lblAccel = New System.Windows.Forms.Label()
        Me.lblDecel = New System.Windows.Forms.Label()
        Me.tbAccel = New System.Windows.Forms.TextBox()
        Me.tbDecel = New System.Windows.Forms.TextBox()
        Me.tbJerk = New System.Windows.Forms.TextBox()
        Me.cbJerk = New System.Windows.Forms.ComboBox()
        Me.lblJerk = New System.Windows.Forms.Label()
        Me.LockAccel = New System.Windows.Forms.Button()
        Me.LockDistance = New System.Windows.Forms.Button()
        Me.LockDuration = New System.Windows.Forms.Button()
        Me.LockVelocity = New System.Windows.Forms.Button()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RowHeaderMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.InsertRowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteRowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.SplitContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer.Panel1.SuspendLayout()
        Me.SplitContainer.Panel2.SuspendLayout()
        Me.SplitContainer.SuspendLayout()
        CType(Me.ProfileDataTable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tlpTypeWizard.SuspendLayout()
        Me.RowHeaderMenuStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer
        '
        Me.SplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer.Name = "SplitContainer"
        Me.SplitContainer.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer.Panel1
        '
        Me.SplitContainer.Panel1.Controls.Add(Me.ProfileDataTable)
        '
        'SplitContainer.Panel2
        '
        Me.SplitContainer.Panel2.Controls.Add(Me.tlpTypeWizard)
        Me.SplitContainer.Panel2MinSize = 175
        Me.SplitContainer.Size = New System.Drawing.Size(400, 600)
        Me.SplitContainer.SplitterDistance = 400
        Me.SplitContainer.TabIndex = 0
        '
        'ProfileDataTable
        '
        Me.ProfileDataTable.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ProfileDataTable.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TypeColumn, Me.TimeColumn, Me.PositionColumn, Me.TorqueColumn})
        Me.ProfileDataTable.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProfileDataTable.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.ProfileDataTable.Location = New System.Drawing.Point(0, 0)
        Me.ProfileDataTable.Name = "ProfileDataTable"
        Me.ProfileDataTable.RowHeadersWidth = 25
        Me.ProfileDataTable.Size = New System.Drawing.Size(400, 400)
        Me.ProfileDataTable.TabIndex = 0
        '
        'TypeColumn
        '
        Me.TypeColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.TypeColumn.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.TypeColumn.HeaderText = "Type"
        Me.TypeColumn.Name = "TypeColumn"
        '
        'TimeColumn
        '
        Me.TimeColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.TimeColumn.HeaderText = "Time"
        Me.TimeColumn.Name = "TimeColumn"
        Me.TimeColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PositionColumn
        '
        Me.PositionColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PositionColumn.HeaderText = "Position"
        Me.PositionColumn.Name = "PositionColumn"
        Me.PositionColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TorqueColumn
        '
        Me.TorqueColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.TorqueColumn.HeaderText = "Torque"
        Me.TorqueColumn.Name = "TorqueColumn"
        Me.TorqueColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'tlpTypeWizard
        '
        Me.tlpTypeWizard.ColumnCount = 6
        Me.tlpTypeWizard.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tlpTypeWizard.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpTypeWizard.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpTypeWizard.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpTypeWizard.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpTypeWizard.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpTypeWizard.Controls.Add(Me.lblDuration, 1, 0)
        Me.tlpTypeWizard.Controls.Add(Me.lblDistance, 1, 2)
        Me.tlpTypeWizard.Controls.Add(Me.lblVelocity, 1, 4)
        Me.tlpTypeWizard.Controls.Add(Me.tbDuration, 1, 1)
        Me.tlpTypeWizard.Controls.Add(Me.tbDistance, 1, 3)
        Me.tlpTypeWizard.Controls.Add(Me.tbVelocity, 1, 5)
        Me.tlpTypeWizard.Controls.Add(Me.cbAccel, 4, 0)
        Me.tlpTypeWizard.Controls.Add(Me.lblAccel, 3, 1)
        Me.tlpTypeWizard.Controls.Add(Me.lblDecel, 3, 2)
        Me.tlpTypeWizard.Controls.Add(Me.tbAccel, 4, 1)
        Me.tlpTypeWizard.Controls.Add(Me.tbDecel, 4, 2)
        Me.tlpTypeWizard.Controls.Add(Me.tbJerk, 4, 5)
        Me.tlpTypeWizard.Controls.Add(Me.cbJerk, 4, 4)
        Me.tlpTypeWizard.Controls.Add(Me.lblJerk, 3, 5)
        Me.tlpTypeWizard.Controls.Add(Me.LockAccel, 3, 0)
        Me.tlpTypeWizard.Controls.Add(Me.LockDistance, 0, 3)
        Me.tlpTypeWizard.Controls.Add(Me.LockDuration, 0, 1)
        Me.tlpTypeWizard.Controls.Add(Me.LockVelocity, 0, 5)
        Me.tlpTypeWizard.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpTypeWizard.Location = New System.Drawing.Point(0, 0)
        Me.tlpTypeWizard.Name = "tlpTypeWizard"
        Me.tlpTypeWizard.RowCount = 7
        Me.tlpTypeWizard.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpTypeWizard.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpTypeWizard.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpTypeWizard.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpTypeWizard.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpTypeWizard.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpTypeWizard.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpTypeWizard.Size = New System.Drawing.Size(400, 196)
        Me.tlpTypeWizard.TabIndex = 0
        Me.tlpTypeWizard.Tag = "0"
        '
        'lblDuration
        '
        Me.lblDuration.AutoSize = True
        Me.lblDuration.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDuration.Location = New System.Drawing.Point(33, 0)
        Me.lblDuration.Name = "lblDuration"
        Me.lblDuration.Size = New System.Drawing.Size(137, 27)
        Me.lblDuration.TabIndex = 0
        Me.lblDuration.Text = "Duration"
        Me.lblDuration.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblDistance
        '
        Me.lblDistance.AutoSize = True
        Me.lblDistance.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDistance.Location = New System.Drawing.Point(33, 53)
        Me.lblDistance.Name = "lblDistance"
        Me.lblDistance.Size = New System.Drawing.Size(137, 26)
        Me.lblDistance.TabIndex = 1
        Me.lblDistance.Text = "Distance"
        Me.lblDistance.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblVelocity
        '
        Me.lblVelocity.AutoSize = True
        Me.lblVelocity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVelocity.Location = New System.Drawing.Point(33, 105)
        Me.lblVelocity.Name = "lblVelocity"
        Me.lblVelocity.Size = New System.Drawing.Size(137, 27)
        Me.lblVelocity.TabIndex = 2
        Me.lblVelocity.Text = "Peak Velocity"
        Me.lblVelocity.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'tbDuration
        '
        Me.tbDuration.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbDuration.Location = New System.Drawing.Point(33, 30)
        Me.tbDuration.Name = "tbDuration"
        Me.tbDuration.Size = New System.Drawing.Size(137, 20)
        Me.tbDuration.TabIndex = 3
        Me.tbDuration.Text = "1"
        '
        'tbDistance
        '
        Me.tbDistance.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbDistance.Location = New System.Drawing.Point(33, 82)
        Me.tbDistance.Name = "tbDistance"
        Me.tbDistance.Size = New System.Drawing.Size(137, 20)
        Me.tbDistance.TabIndex = 4
        Me.tbDistance.Text = "1"
        '
        'tbVelocity
        '
        Me.tbVelocity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbVelocity.Location = New System.Drawing.Point(33, 135)
        Me.tbVelocity.Name = "tbVelocity"
        Me.tbVelocity.Size = New System.Drawing.Size(137, 20)
        Me.tbVelocity.TabIndex = 5
        Me.tbVelocity.Text = "0"
        '
        'cbAccel
        '
        Me.cbAccel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbAccel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbAccel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbAccel.FormattingEnabled = True
        Me.cbAccel.Items.AddRange(New Object() {"Time (s)", "% of Move", "Rate (m/s²)"})
        Me.cbAccel.Location = New System.Drawing.Point(240, 3)
        Me.cbAccel.Name = "cbAccel"
        Me.cbAccel.Size = New System.Drawing.Size(137, 21)
        Me.cbAccel.TabIndex = 6
        '
        'lblAccel
        '
        Me.lblAccel.AutoSize = True
        Me.lblAccel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAccel.Location = New System.Drawing.Point(196, 27)
        Me.lblAccel.Name = "lblAccel"
        Me.lblAccel.Size = New System.Drawing.Size(38, 26)
        Me.lblAccel.TabIndex = 8
        Me.lblAccel.Text = "Accel."
        Me.lblAccel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDecel
        '
        Me.lblDecel.AutoSize = True
        Me.lblDecel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDecel.Location = New System.Drawing.Point(196, 53)
        Me.lblDecel.Name = "lblDecel"
        Me.lblDecel.Size = New System.Drawing.Size(38, 26)
        Me.lblDecel.TabIndex = 9
        Me.lblDecel.Text = "Decel."
        Me.lblDecel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbAccel
        '
        Me.tbAccel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbAccel.Location = New System.Drawing.Point(240, 30)
        Me.tbAccel.Name = "tbAccel"
        Me.tbAccel.Size = New System.Drawing.Size(137, 20)
        Me.tbAccel.TabIndex = 7
        Me.tbAccel.Text = "1"
        '
        'tbDecel
        '
        Me.tbDecel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbDecel.Location = New System.Drawing.Point(240, 56)
        Me.tbDecel.Name = "tbDecel"
        Me.tbDecel.Size = New System.Drawing.Size(137, 20)
        Me.tbDecel.TabIndex = 8
        Me.tbDecel.Text = "1"
        '
        'tbJerk
        '
        Me.tbJerk.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbJerk.Location = New System.Drawing.Point(240, 135)
        Me.tbJerk.Name = "tbJerk"
        Me.tbJerk.Size = New System.Drawing.Size(137, 20)
        Me.tbJerk.TabIndex = 10
        Me.tbJerk.Text = "0"
        '
        'cbJerk
        '
        Me.cbJerk.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbJerk.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbJerk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbJerk.FormattingEnabled = True
        Me.cbJerk.Items.AddRange(New Object() {"Time (s)", "% of Accel/Decel"})
        Me.cbJerk.Location = New System.Drawing.Point(240, 108)
        Me.cbJerk.Name = "cbJerk"
        Me.cbJerk.Size = New System.Drawing.Size(137, 21)
        Me.cbJerk.TabIndex = 9
        '
        'lblJerk
        '
        Me.lblJerk.AutoSize = True
        Me.lblJerk.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblJerk.Location = New System.Drawing.Point(196, 132)
        Me.lblJerk.Name = "lblJerk"
        Me.lblJerk.Size = New System.Drawing.Size(38, 26)
        Me.lblJerk.TabIndex = 10
        Me.lblJerk.Text = "Jerk"
        Me.lblJerk.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LockAccel
        '
        Me.LockAccel.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LockAccel.BackgroundImage = CType(resources.GetObject("LockAccel.BackgroundImage"), System.Drawing.Image)
        Me.LockAccel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.LockAccel.FlatAppearance.BorderSize = 0
        Me.LockAccel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LockAccel.Location = New System.Drawing.Point(213, 1)
        Me.LockAccel.Margin = New System.Windows.Forms.Padding(0)
        Me.LockAccel.Name = "LockAccel"
        Me.LockAccel.Size = New System.Drawing.Size(24, 24)
        Me.LockAccel.TabIndex = 15
        Me.LockAccel.Tag = "True"
        Me.LockAccel.UseVisualStyleBackColor = True
        '
        'LockDistance
        '
        Me.LockDistance.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LockDistance.BackgroundImage = CType(resources.GetObject("LockDistance.BackgroundImage"), System.Drawing.Image)
        Me.LockDistance.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.LockDistance.FlatAppearance.BorderSize = 0
        Me.LockDistance.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LockDistance.Location = New System.Drawing.Point(6, 80)
        Me.LockDistance.Margin = New System.Windows.Forms.Padding(0)
        Me.LockDistance.Name = "LockDistance"
        Me.LockDistance.Size = New System.Drawing.Size(24, 24)
        Me.LockDistance.TabIndex = 16
        Me.LockDistance.Tag = "True"
        Me.LockDistance.UseVisualStyleBackColor = True
        '
        'LockDuration
        '
        Me.LockDuration.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LockDuration.BackgroundImage = CType(resources.GetObject("LockDuration.BackgroundImage"), System.Drawing.Image)
        Me.LockDuration.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.LockDuration.FlatAppearance.BorderSize = 0
        Me.LockDuration.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LockDuration.Location = New System.Drawing.Point(6, 28)
        Me.LockDuration.Margin = New System.Windows.Forms.Padding(0)
        Me.LockDuration.Name = "LockDuration"
        Me.LockDuration.Size = New System.Drawing.Size(24, 24)
        Me.LockDuration.TabIndex = 14
        Me.LockDuration.Tag = "True"
        Me.LockDuration.UseVisualStyleBackColor = True
        '
        'LockVelocity
        '
        Me.LockVelocity.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LockVelocity.BackgroundImage = CType(resources.GetObject("LockVelocity.BackgroundImage"), System.Drawing.Image)
        Me.LockVelocity.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.LockVelocity.FlatAppearance.BorderSize = 0
        Me.LockVelocity.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LockVelocity.Location = New System.Drawing.Point(6, 133)
        Me.LockVelocity.Margin = New System.Windows.Forms.Padding(0)
        Me.LockVelocity.Name = "LockVelocity"
        Me.LockVelocity.Size = New System.Drawing.Size(24, 24)
        Me.LockVelocity.TabIndex = 17
        Me.LockVelocity.Tag = "True"
        Me.LockVelocity.UseVisualStyleBackColor = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn1.HeaderText = "Time"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.HeaderText = "Position"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.HeaderText = "Torque"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'RowHeaderMenuStrip
        '
        Me.RowHeaderMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InsertRowToolStripMenuItem, Me.DeleteRowToolStripMenuItem})
        Me.RowHeaderMenuStrip.Name = "ContextMenuStrip1"
        Me.RowHeaderMenuStrip.Size = New System.Drawing.Size(167, 70)
        '
        'InsertRowToolStripMenuItem
        '
        Me.InsertRowToolStripMenuItem.Name = "InsertRowToolStripMenuItem"
        Me.InsertRowToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.InsertRowToolStripMenuItem.Text = "Insert Row Above"
        '
        'DeleteRowToolStripMenuItem
        '
        Me.DeleteRowToolStripMenuItem.Name = "DeleteRowToolStripMenuItem"
        Me.DeleteRowToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.DeleteRowToolStripMenuItem.Text = "Delete Row"
        '
        'ProfileTable
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainer)
        Me.Name = "ProfileTable"
        Me.Size = New System.Drawing.Size(400, 600)
        Me.SplitContainer.Panel1.ResumeLayout(False)
        Me.SplitContainer.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer.ResumeLayout(False)
        CType(Me.ProfileDataTable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpTypeWizard.ResumeLayout(False)
        Me.tlpTypeWizard.PerformLayout()
        Me.RowHeaderMenuStrip.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents ProfileDataTable As System.Windows.Forms.DataGridView
    Friend WithEvents tlpTypeWizard As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblDuration As System.Windows.Forms.Label
    Friend WithEvents lblDistance As System.Windows.Forms.Label
    Friend WithEvents lblVelocity As System.Windows.Forms.Label
    Friend WithEvents tbDuration As System.Windows.Forms.TextBox
    Friend WithEvents tbDistance As System.Windows.Forms.TextBox
    Friend WithEvents tbVelocity As System.Windows.Forms.TextBox
    Friend WithEvents cbAccel As System.Windows.Forms.ComboBox
    Friend WithEvents lblAccel As System.Windows.Forms.Label
    Friend WithEvents lblDecel As System.Windows.Forms.Label
    Friend WithEvents tbAccel As System.Windows.Forms.TextBox
    Friend WithEvents tbDecel As System.Windows.Forms.TextBox
    Friend WithEvents tbJerk As System.Windows.Forms.TextBox
    Friend WithEvents cbJerk As System.Windows.Forms.ComboBox
    Friend WithEvents lblJerk As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LockAccel As System.Windows.Forms.Button
    Friend WithEvents LockDistance As System.Windows.Forms.Button
    Friend WithEvents LockDuration As System.Windows.Forms.Button
    Friend WithEvents LockVelocity As System.Windows.Forms.Button
    Friend WithEvents TypeColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents TimeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PositionColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TorqueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RowHeaderMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents InsertRowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteRowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
