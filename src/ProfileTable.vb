''' <summary>
''' Edits a motion profile as a grid of moves with a side panel of per-move parameters, and turns it
''' into sampled plot data. _TableData holds one entry per grid row: row 0 is the fixed start
''' position, the last row is the grid's placeholder, and each row between is a move whose
''' WizardValues hold its duration, distance, velocity, acceleration and jerk settings. Grid edits
''' reach CellChange and panel edits reach the text and combo handlers; both then run FillBreakout,
''' FillTable and UpdatePlot, which rebuilds _PlotData and raises PlotEvent. PlotCSV instead fills
''' _PlotData from CSV samples while UseCSV locks the grid.
''' </summary>
Public Class ProfileTable

    Public Event PlotEvent() '//-- Forces plotting profile table data
    ''' <summary>
    ''' Time, length and torque unit texts, used only to build column headers, panel labels and
    ''' combo item texts; a unit not yet set adds nothing to a label.
    ''' </summary>
    Private _SUnit, _LUnit, _TUnit As String
    ''' <summary>
    ''' Samples handed to PlotEvent listeners through PlotData; UpdatePlot and PlotCSV replace its
    ''' contents, and an empty list means there is nothing valid to draw.
    ''' </summary>
    Private _PlotData As New List(Of ProfileDataStruct)
    ''' <summary>
    ''' Indexed exactly like the grid rows, including the start row at 0 and the placeholder at the
    ''' end, so every handler can use a grid row index directly here.
    ''' </summary>
    Private _TableData As New List(Of TableClass)
    Private _Dirty As Boolean = False
    ''' <summary>
    ''' True while the grid shows CSV data: the grid is read-only and grey, and the parameter panel
    ''' is collapsed.
    ''' </summary>
    Private _UseCSV As Boolean = False
    ''' <summary>
    ''' Set while this code writes cells itself, so that CellValueChanged ignores those writes
    ''' instead of handling them as user edits.
    ''' </summary>
    Private _Filling As Boolean = False

    ''' <summary>
    ''' Setting this also loads the chosen row into the panel; an index outside _TableData or an
    ''' entry that is Nothing disables the panel instead of reading it.
    ''' </summary>
    Private Property CurrentRow() As Integer
        Get
            Return _CRow
        End Get
        Set(ByVal Value As Integer)
            _CRow = Value
            If _CRow >= 0 And _CRow < _TableData.Count Then
                If Not IsNothing(_TableData.Item(_CRow)) Then
                    ' EnableBreakout runs first so the controls are enabled or disabled for the
                    ' row's type before FillBreakout writes values into them.
                    EnableBreakout(_TableData.Item(_CRow).Type)
                    FillBreakout(_TableData.Item(_CRow).WizardValues)
                Else
                    tlpTypeWizard.Enabled = False
                End If
            Else
                tlpTypeWizard.Enabled = False
            End If
        End Set
    End Property
    ''' <summary>
    ''' Row shown in the panel, or -1 for none; the panel handlers only act when it is above 0, so
    ''' the start row is never edited through the panel.
    ''' </summary>
    Private _CRow As Integer = -1
    Public Property UseCSV() As Boolean
        Get
            Return _UseCSV
        End Get
        Set(ByVal value As Boolean)
            _UseCSV = value
            ' Collapsing Panel2 hides the parameter panel while CSV data is shown, and turning CSV
            ' off brings it back.
            SplitContainer.Panel2Collapsed = _UseCSV
            ProfileDataTable.ReadOnly = _UseCSV
            If _UseCSV Then
                ProfileDataTable.ForeColor = Color.Gray
            Else
                ProfileDataTable.ForeColor = Color.Black
            End If
        End Set
    End Property

    Public Property TimeUnit() As String
        Get
            Return _SUnit
        End Get
        Set(ByVal Value As String)
            _SUnit = Value
            ' Headers are only touched once the grid has columns, since the unit may be set before
            ' they exist.
            If (ProfileDataTable.Columns.Count > 0) Then TimeColumn.HeaderText = "Time (" & _SUnit & ")"
            lblDuration.Text = "Duration (" & _SUnit & ")"
            ' Velocity and rate texts need both units, so the TimeUnit and LengthUnit setters each
            ' rebuild them with whichever other unit is current.
            lblVelocity.Text = "Velocity (" & _LUnit & "/" & _SUnit & ")"
            ' Items 0 of both combos and item 2 of cbAccel are renamed in place, so those combos
            ' must already hold at least those items when a unit is set.
            cbAccel.Items(0) = "Time (" & _SUnit & ")"
            cbJerk.Items(0) = "Time (" & _SUnit & ")"
            cbAccel.Items(2) = "Rate (" & _LUnit & "/" & _SUnit & "²)"
        End Set
    End Property

    ''' <summary>
    ''' Mirrors TimeUnit for the length unit; the velocity label and acceleration rate item are
    ''' rebuilt here too because they combine both units.
    ''' </summary>
    Public Property LengthUnit() As String
        Get
            Return _LUnit
        End Get
        Set(ByVal Value As String)
            _LUnit = Value
            If (ProfileDataTable.Columns.Count > 0) Then PositionColumn.HeaderText = "Position (" & _LUnit & ")"
            lblDistance.Text = "Distance (" & _LUnit & ")"
            lblVelocity.Text = "Velocity (" & _LUnit & "/" & _SUnit & ")"
            cbAccel.Items(2) = "Rate (" & _LUnit & "/" & _SUnit & "²)"
        End Set
    End Property
    ''' <summary>
    ''' Only the torque column header depends on this unit.
    ''' </summary>
    Public Property TorqueUnit() As String
        Get
            Return _TUnit
        End Get
        Set(ByVal Value As String)
            _TUnit = Value
            If (ProfileDataTable.Columns.Count > 0) Then TorqueColumn.HeaderText = "External Force (" & _TUnit & ")"
        End Set
    End Property

    ''' <summary>
    ''' The live list, not a copy: listeners read it during PlotEvent, and the next replot
    ''' overwrites it.
    ''' </summary>
    Public ReadOnly Property PlotData() As List(Of ProfileDataStruct)
        Get
            Return _PlotData
        End Get
    End Property

    ''' <summary>
    ''' The live list that matches the grid rows; code outside that changes it must keep its length
    ''' equal to the grid's RowCount.
    ''' </summary>
    Public ReadOnly Property TableData() As List(Of TableClass)
        Get
            Return _TableData
        End Get
    End Property

    Public ReadOnly Property Dirty() As Boolean
        Get
            Return _Dirty
        End Get
    End Property
    '//-- Prepares the table and inputs data from the mainform

    Private Sub ProfileTable_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The type strings come from new move instances, so the combo text matches what CellChange
        ' and EnableBreakout compare against.
        ' Mono's combo editor would look up the empty current cell in the new items and throw.
        ProfileDataTable.CurrentCell = Nothing
        TypeColumn.Items.Add(New AccelerationClass().TypeString)
        TypeColumn.Items.Add(New DwellClass().TypeString)
        TypeColumn.Items.Add(New TriangleClass().TypeString)
        TypeColumn.Items.Add(New TrapezoidClass().TypeString)
        ' The grid needs the start row plus the placeholder. Growing RowCount fires RowsAdded,
        ' which fills _TableData before SetFirstLine reads item 0.
        ' Mono may keep rows made before all columns existed, and adds its placeholder row without
        ' RowsAdded: start from a fresh placeholder and give it its entry, unless a project opened
        ' before this tab was first shown already filled the rows.
        If _TableData.Count = 0 Then ProfileDataTable.Rows.Clear()
        If ProfileDataTable.RowCount < 2 Then ProfileDataTable.RowCount = 2
        Do While _TableData.Count < ProfileDataTable.RowCount
            _TableData.Add(New TableClass(0R, 0R, Nothing, 0R))
        Loop
        ' Mono has moved the focus into the grid by now: the start row's values must not come back as edits.
        _Filling = True
        SetFirstLine()
        _Filling = False

    End Sub

#Region "DataTable Manipulation"

    ''' <summary>
    ''' While the grid is read-only because CSV data is shown, a click offers to leave CSV mode; on
    ''' OK the grid becomes editable and UpdatePlot replaces the CSV samples with samples built from
    ''' the table.
    ''' </summary>
    Private Sub ProfileDataTable_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ProfileDataTable.MouseClick
        If ProfileDataTable.ReadOnly Then
            If MsgBox("In order to utilize user made data the use of the .CSV file must be terminated. To make edits to the .CSV data please change data in the Ixbeza Cam Editor and load in the changed data. Is this ok?", MsgBoxStyle.OkCancel, "Editing of .CSV not allowed") = MsgBoxResult.Ok Then
                UseCSV = False
                UpdatePlot()
            End If
        End If
    End Sub

#Region "User Changes Text Box Value"

    ''' <summary>
    ''' Runs on every keystroke. The Focused check skips the writes FillBreakout makes, which would
    ''' otherwise loop back here, and _CRow &gt; 0 keeps the start row out of the panel.
    ''' </summary>
    Private Sub tbDuration_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbDuration.TextChanged
        If tbDuration.Focused And _CRow > 0 Then
            Dim value As Double
            If Double.TryParse(tbDuration.Text, value) Then
                ' Typing a duration clears lock slot 0, and SetLock redraws its icon before the
                ' new value is stored.
                _TableData.Item(_CRow).WizardValues.setLock(0) = False
                SetLock(0)
                _TableData.Item(_CRow).WizardValues.Duration = value
            End If
            ' After a valid parse, or with the old value kept after a failed one, the whole move
            ' is checked: if valid, the panel, grid and plot are refreshed; if not, the grid is
            ' redrawn to show the red row, the box turns red and an empty plot is published.
            If _TableData.Item(_CRow).WizardValues.AllValid Then
                FillBreakout(_TableData.Item(_CRow).WizardValues)
                FillTable()
                UpdatePlot()
            Else
                FillTable()
                tbDuration.ForeColor = Color.Red
                _PlotData.Clear()
                RaiseEvent PlotEvent()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as tbDuration_TextChanged, but for the distance, using lock slot 1.
    ''' </summary>
    Private Sub tbDistance_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbDistance.TextChanged
        If tbDistance.Focused And _CRow > 0 Then
            Dim value As Double
            If Double.TryParse(tbDistance.Text, value) Then
                _TableData.Item(_CRow).WizardValues.setLock(1) = False
                SetLock(1)
                _TableData.Item(_CRow).WizardValues.Distance = value
            End If
            If _TableData.Item(_CRow).WizardValues.AllValid Then
                FillBreakout(_TableData.Item(_CRow).WizardValues)
                FillTable()
                UpdatePlot()
            Else
                FillTable()
                tbDistance.ForeColor = Color.Red
                _PlotData.Clear()
                RaiseEvent PlotEvent()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as tbDuration_TextChanged, but for the peak velocity, using lock slot 2.
    ''' </summary>
    Private Sub tbVelocity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbVelocity.TextChanged
        If tbVelocity.Focused And _CRow > 0 Then
            Dim value As Double
            If Double.TryParse(tbVelocity.Text, value) Then
                _TableData.Item(_CRow).WizardValues.setLock(2) = False
                SetLock(2)
                _TableData.Item(_CRow).WizardValues.PeakVelocity = value
            End If
            If _TableData.Item(_CRow).WizardValues.AllValid Then
                FillBreakout(_TableData.Item(_CRow).WizardValues)
                FillTable()
                UpdatePlot()
            Else
                FillTable()
                tbVelocity.ForeColor = Color.Red
                _PlotData.Clear()
                RaiseEvent PlotEvent()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The combo's selected index is stored directly as AccelType. The Focused check and the
    ''' inequality skip the changes FillBreakout makes itself when it syncs the combo to a row.
    ''' </summary>
    Private Sub cbAccel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAccel.SelectedIndexChanged
        If _CRow > 0 Then
            If Not IsNothing(_TableData.Item(_CRow).WizardValues) Then
                If cbAccel.Focused Then
                    If _TableData.Item(_CRow).WizardValues.AccelType <> cbAccel.SelectedIndex Then
                        _TableData.Item(_CRow).WizardValues.AccelType = cbAccel.SelectedIndex
                        FillBreakout(_TableData.Item(_CRow).WizardValues)
                        FillTable()
                        UpdatePlot()
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Works like cbAccel_SelectedIndexChanged, with the selected index stored as JerkType.
    ''' </summary>
    Private Sub cbJerk_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbJerk.SelectedIndexChanged
        If _CRow > 0 Then
            If Not IsNothing(_TableData.Item(_CRow).WizardValues) Then
                If cbJerk.Focused Then
                    If _TableData.Item(_CRow).WizardValues.JerkType <> cbJerk.SelectedIndex Then
                        _TableData.Item(_CRow).WizardValues.JerkType = cbJerk.SelectedIndex
                        FillBreakout(_TableData.Item(_CRow).WizardValues)
                        FillTable()
                        UpdatePlot()
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as tbDuration_TextChanged for the acceleration, using lock slot 3.
    ''' </summary>
    Private Sub tbAccel_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbAccel.TextChanged
        If tbAccel.Focused And _CRow > 0 Then
            Dim value As Double = 0R
            If Double.TryParse(tbAccel.Text, value) Then
                _TableData.Item(_CRow).WizardValues.setLock(3) = False
                SetLock(3)
                _TableData.Item(_CRow).WizardValues.Acceleration = value
            End If
            If _TableData.Item(_CRow).WizardValues.AllValid Then
                FillBreakout(_TableData.Item(_CRow).WizardValues)
                FillTable()
                UpdatePlot()
            Else
                FillTable()
                tbAccel.ForeColor = Color.Red
                _PlotData.Clear()
                RaiseEvent PlotEvent()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Deceleration shares lock slot 3 with acceleration, so typing either one clears that one
    ''' lock.
    ''' </summary>
    Private Sub tbDecel_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbDecel.TextChanged
        If tbDecel.Focused And _CRow > 0 Then
            Dim value As Double = 0R
            If Double.TryParse(tbDecel.Text, value) Then
                _TableData.Item(_CRow).WizardValues.setLock(3) = False
                SetLock(3)
                _TableData.Item(_CRow).WizardValues.Deceleration = value
            End If
            If _TableData.Item(_CRow).WizardValues.AllValid Then
                FillBreakout(_TableData.Item(_CRow).WizardValues)
                FillTable()
                UpdatePlot()
            Else
                FillTable()
                tbDecel.ForeColor = Color.Red
                _PlotData.Clear()
                RaiseEvent PlotEvent()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Jerk has no lock slot, and a parsed value below zero is ignored; the move is still rechecked
    ''' and redrawn with its previous jerk.
    ''' </summary>
    Private Sub tbJerk_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbJerk.TextChanged
        If tbJerk.Focused And _CRow > 0 Then
            Dim value As Double
            If Double.TryParse(tbJerk.Text, value) Then
                ' Zero is accepted; only negative values are dropped.
                If value >= 0R Then
                    _TableData.Item(_CRow).WizardValues.Jerk = value
                End If
            End If
            If _TableData.Item(_CRow).WizardValues.AllValid Then
                FillBreakout(_TableData.Item(_CRow).WizardValues)
                FillTable()
                UpdatePlot()
            Else
                FillTable()
                tbJerk.ForeColor = Color.Red
                _PlotData.Clear()
                RaiseEvent PlotEvent()
            End If
        End If
    End Sub

    ''' <summary>
    ''' When focus leaves a box holding text that does not parse, for example "" or "-", the box is
    ''' reset to the value stored for the current row. FillBreakout does not overwrite such text, so
    ''' this is what clears it.
    ''' </summary>
    Private Sub tbDuration_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbDuration.Leave
        Dim value As Double
        If Not Double.TryParse(tbDuration.Text, value) Then
            tbDuration.Text = _TableData.Item(_CRow).WizardValues.Duration
        End If
    End Sub

    ''' <summary>
    ''' Resets unparsable distance text to the stored distance when the box loses focus.
    ''' </summary>
    Private Sub tbDistance_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbDistance.Leave
        Dim value As Double
        If Not Double.TryParse(tbDistance.Text, value) Then
            tbDistance.Text = _TableData.Item(_CRow).WizardValues.Distance
        End If
    End Sub

    ''' <summary>
    ''' Resets unparsable velocity text to the stored peak velocity when the box loses focus.
    ''' </summary>
    Private Sub tbVelocity_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbVelocity.Leave
        Dim value As Double
        If Not Double.TryParse(tbVelocity.Text, value) Then
            tbVelocity.Text = _TableData.Item(_CRow).WizardValues.PeakVelocity
        End If
    End Sub

    ''' <summary>
    ''' Resets unparsable acceleration text to the stored acceleration when the box loses focus.
    ''' </summary>
    Private Sub tbAccel_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbAccel.Leave
        Dim value As Double
        If Not Double.TryParse(tbAccel.Text, value) Then
            tbAccel.Text = _TableData.Item(_CRow).WizardValues.Acceleration
        End If
    End Sub

    ''' <summary>
    ''' Resets unparsable deceleration text to the stored deceleration when the box loses focus.
    ''' </summary>
    Private Sub tbDecel_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbDecel.Leave
        Dim value As Double
        If Not Double.TryParse(tbDecel.Text, value) Then
            tbDecel.Text = _TableData.Item(_CRow).WizardValues.Deceleration
        End If
    End Sub

    ''' <summary>
    ''' Resets unparsable jerk text to the stored jerk when the box loses focus.
    ''' </summary>
    Private Sub tbJerk_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbJerk.Leave
        Dim value As Double
        If Not Double.TryParse(tbJerk.Text, value) Then
            tbJerk.Text = _TableData.Item(_CRow).WizardValues.Jerk
        End If
    End Sub

#End Region


#Region "DataTable Changes"

    Private Sub ProfileDataTable_RowsRemoved(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles ProfileDataTable.RowsRemoved

        ' _TableData is indexed like the grid rows, so every removed row must go at the same index
        ' here. At least two rows are kept so the start row and the placeholder always exist.
        ' Mono also reports dropping its placeholder row, which never had an entry or which it puts
        ' back at once while the grid is first created, and the rows it clears while disposing.
        If Disposing OrElse Not ProfileDataTable.Created OrElse e.RowIndex >= _TableData.Count Then Exit Sub
        ' The same index is removed from the list as from the grid, so row i and entry i keep
        ' matching.
        _TableData.RemoveAt(e.RowIndex)
        ' If removal left fewer than two rows, the grid is grown back; the new rows get entries
        ' through RowsAdded, and SetFirstLine then rebuilds row 0 from entry 0.
        If ProfileDataTable.RowCount < 2 Then
            ProfileDataTable.RowCount = 2
            SetFirstLine()
        End If
        ' The plot is rebuilt from the remaining moves; UpdatePlot also recomputes every later
        ' row's time and position.
        UpdatePlot()

    End Sub


    ''' <summary>
    ''' A click in the type column (index 0) opens the combo editor at once, while the other columns
    ''' need a keystroke or F2 before editing starts.
    ''' </summary>
    Private Sub ProfileDataTable_CellMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles ProfileDataTable.CellMouseClick
        If e.ColumnIndex = 0 Then
            ProfileDataTable.EditMode = DataGridViewEditMode.EditOnEnter
        Else
            ProfileDataTable.EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2
        End If
    End Sub

    Private Sub ProfileDataTable_RowsAdded(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles ProfileDataTable.RowsAdded
        ' Every grid row, including the placeholder, gets a matching entry. When the added row is
        ' the last one it is the new placeholder, so the row above it, which has just become a
        ' real move, receives the defaults. An inserted row receives them itself. Rows that Mono
        ' holds before Load have no entries; PopulateTableValues then brings the list.
        If e.RowIndex > _TableData.Count Then Exit Sub
        _TableData.Insert(e.RowIndex, New TableClass(0R, 0R, Nothing, 0R))
        ' Example: with rows start, move and placeholder, typing into the placeholder adds a row
        ' at index 3 and makes the count 4, so 3 = 4 - 1 and row 2, the former placeholder, gets
        ' the defaults.
        If e.RowIndex = TableData.Count - 1 Then
            NewRowValues(e.RowIndex - 1)
        Else
            NewRowValues(e.RowIndex)
        End If
    End Sub

    ''' <summary>Mono adds its placeholder rows without RowsAdded; it raises UserAddedRow instead.</summary>
    Private Sub ProfileDataTable_UserAddedRow(ByVal sender As Object, ByVal e As DataGridViewRowEventArgs) Handles ProfileDataTable.UserAddedRow
        ' The count check stops a second entry being added when RowsAdded has already run for this
        ' row.
        If _TableData.Count < ProfileDataTable.RowCount Then ProfileDataTable_RowsAdded(sender, New DataGridViewRowsAddedEventArgs(ProfileDataTable.RowCount - 1, 1))
    End Sub

    ''' <summary>
    ''' A full-row selection picks that row; otherwise the row of the first selected cell; with
    ''' nothing selected, -1 disables the panel.
    ''' </summary>
    Private Sub ProfileDataTable_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProfileDataTable.SelectionChanged
        If ProfileDataTable.SelectedRows.Count = 1 Then
            CurrentRow = ProfileDataTable.SelectedRows.Item(0).Index
            ProfileDataTable.EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2
            ' Committing any open edit here makes a pending cell value reach CellValueChanged
            ' before the user works on another row.
            ProfileDataTable.EndEdit()
        ElseIf ProfileDataTable.SelectedRows.Count = 0 And ProfileDataTable.SelectedCells.Count > 0 Then
            ' Cell selections without whole rows still choose a current row, through the first
            ' selected cell.
            CurrentRow = ProfileDataTable.SelectedCells.Item(0).RowIndex
        Else
            CurrentRow = -1
        End If

    End Sub

    ''' <summary>
    ''' Only user edits get through: code writes are dropped by _Filling, and the focus test drops
    ''' changes made while the grid is not focused, except for the commit forced in
    ''' ProfileDataTable_Leave.
    ''' </summary>
    Private Sub ProfileDataTable_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ProfileDataTable.CellValueChanged
        If _Filling Then Exit Sub
        ' Negative indexes belong to header cells, which hold no table data.
        If (ProfileDataTable.ContainsFocus Or _ForceEndEdit) And e.RowIndex >= 0 And e.ColumnIndex >= 0 Then
            CellChange(e.RowIndex, e.ColumnIndex)
        End If
    End Sub

    ''' <summary>
    ''' Handling this event keeps the grid from showing its own error dialog when a cell value
    ''' cannot be converted.
    ''' </summary>
    Private Sub ProfileDataTable_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles ProfileDataTable.DataError
        e.Cancel = False
    End Sub

    ''' <summary>
    ''' Before the grid deletes the selected rows, the times of the rows from each deleted move
    ''' onward are moved earlier by that move's duration, so the later moves keep their own
    ''' durations.
    ''' </summary>
    Private Sub ProfileDataTable_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ProfileDataTable.KeyDown
        If e.KeyCode = Keys.Delete Then
            If ProfileDataTable.SelectedRows.Count > 0 Then
                For Each sel As DataGridViewRow In ProfileDataTable.SelectedRows
                    If sel.Index > 0 Then
                        ' The duration is the gap to the row above, rounded to a whole number by
                        ' CInt. Example: times 2 and 5 give a gap of 3, so a row at 9 becomes 6.
                        Dim diff As Integer = CInt(_TableData.Item(sel.Index).Time - _TableData.Item(sel.Index - 1).Time)
                        ' The loop stops at Count - 2 so the placeholder is never shifted.
                        For i As Integer = _TableData.Count - 2 To sel.Index Step -1
                            _TableData.Item(i).Time -= diff
                        Next
                    Else
                        ' Marking the key handled stops the grid's own delete, so any selection
                        ' that includes the start row deletes nothing.
                        e.Handled = True
                    End If
                Next
                UpdatePlot()
            End If
        End If
    End Sub

#End Region

#Region "Lock Button Click"
    Private Sub LockDuration_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LockDuration.Click
        ' The Tag holds the flag SetLock last showed; the click stores its opposite in the row's
        ' Wizard, and SetLock then redraws the icon from the stored flag.
        _TableData.Item(_CRow).WizardValues.setLock(0) = Not CBool(LockDuration.Tag)
        SetLock(0)
    End Sub

    Private Sub LockDistance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LockDistance.Click
        _TableData.Item(_CRow).WizardValues.setLock(1) = Not CBool(LockDistance.Tag)
        SetLock(1)
    End Sub

    Private Sub LockVelocity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LockVelocity.Click
        _TableData.Item(_CRow).WizardValues.setLock(2) = Not CBool(LockVelocity.Tag)
        SetLock(2)
    End Sub

    Private Sub LockAccel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LockAccel.Click
        _TableData.Item(_CRow).WizardValues.setLock(3) = Not CBool(LockAccel.Tag)
        SetLock(3)
    End Sub

#End Region

#Region "Cell Values Changed"

    ''' <summary>
    ''' The caller's list is padded in place and then used directly as _TableData, so later edits
    ''' here change that same list.
    ''' </summary>
    Public Sub PopulateTableValues(ByVal TableInput As List(Of FensaTra.TableClass))
        ' Padding gives at least the start row and the placeholder, so a list with zero or one
        ' entry still yields two rows.
        Do Until TableInput.Count > 1
            TableInput.Add(New TableClass(0R, 0R, Nothing, 0R))
        Loop
        ' The grid is resized while the old list is still in _TableData, so the RowsAdded and
        ' RowsRemoved handlers edit the old list, which is then dropped.
        ProfileDataTable.RowCount = TableInput.Count

        _TableData = TableInput
        FillTable()
        UpdatePlot()
    End Sub

    ''' <summary>
    ''' Copies one edited cell into _TableData and the row's Wizard, then refreshes the panel and
    ''' plot. UpdatePlot recomputes times and positions from the Wizard durations and distances, so
    ''' time and position edits only last through the Duration and Distance they set.
    ''' </summary>
    Private Sub CellChange(ByVal Row As Integer, ByVal Col As Integer)
        Dim Value As Double
        ' Row 0 is read-only except for its position cell, so any edit there is the start
        ' position.
        If Row = 0 Then
            If Double.TryParse(ProfileDataTable.Rows(Row).Cells(Col).Value, Value) Then
                _TableData.Item(Row).Position = Value
            End If
        ElseIf Col = 0 Then
            '//-- Set motion type
            _TableData.Item(Row).Type = ProfileDataTable.Rows(Row).Cells(Col).EditedFormattedValue
            ' A row whose Time is still 0 keeps its Wizard duration; otherwise the duration
            ' becomes the gap to the previous row's time.
            If _TableData.Item(Row).Time <> 0R Then _TableData.Item(Row).WizardValues.Duration = _TableData.Item(Row).Time - _TableData.Item(Row - 1).Time
            '//-- Only update position if the type is not dwell
            If _TableData.Item(Row).Type <> New DwellClass().TypeString Then
                ' Distance becomes the gap between this row's position and the previous one; for a
                ' dwell move it is left as it is.
                _TableData.Item(Row).WizardValues.Distance = _TableData.Item(Row).Position - _TableData.Item(Row - 1).Position
            End If
        Else
            If Double.TryParse(ProfileDataTable.Rows(Row).Cells(Col).Value, Value) Then
                Select Case Col
                    Case 1
                        '//-- Set Time - Make sure the user doesn't try to make the time smaller than the previous
                        If Value > _TableData.Item(Row - 1).Time Then
                            ' Example: with the previous time 2, entering 5 sets Time 5 and
                            ' Duration 3; entering 2 or less only shows the message and changes
                            ' nothing.
                            _TableData.Item(Row).Time = Value
                            _TableData.Item(Row).WizardValues.Duration = _TableData.Item(Row).Time - _TableData.Item(Row - 1).Time
                        Else
                            MsgBox("Duration must be greater than 0", MsgBoxStyle.Critical, "Data error")
                        End If
                    Case 2
                        '//-- Set Position
                        _TableData.Item(Row).Position = Value
                        ' Example: positions 10 above and 25 here give Distance 15.
                        _TableData.Item(Row).WizardValues.Distance = _TableData.Item(Row).Position - _TableData.Item(Row - 1).Position
                    Case 3
                        '//-- Set Torque
                        _TableData.Item(Row).Torque = Value
                End Select
            End If
        End If
        ' This runs even when the text did not parse, so the panel and plot are refreshed from the
        ' stored values either way.
        FillBreakout(_TableData.Item(Row).WizardValues)
        UpdatePlot()
    End Sub

    ''' <summary>
    ''' Parses CSV text of time and position pairs, one per line, into plot samples, then derives
    ''' the other quantities through the list overload.
    ''' </summary>
    Public Sub PlotCSV(ByVal CSVData As String)
        Dim Separator As Char = ","
        ' Lines are split only on carriage returns, so a line feed left after one stays at the
        ' start of the next line.
        Dim Lines = CSVData.Split(Chr(13))
        Dim Words = Lines(0).Split(Separator)

        ' A first field equal to 0 means the data starts from the beginning and the old samples
        ' are cleared; any other first value appends to the samples already held.
        If Words(0) = 0 Then _PlotData.Clear()
        Dim PDS As New ProfileDataStruct

        ' The last piece after the final separator is never read, and lines with fewer than two
        ' fields or an empty first field are skipped.
        For i As Integer = 0 To Lines.Length - 2
            Words = Lines(i).Split(Separator)
            If Words.Length >= 2 And Not String.IsNullOrWhiteSpace(Words(0)) Then
                PDS.Time = Words(0)
                PDS.Position = Words(1)
                _PlotData.Add(PDS)
            End If
        Next
        ' Derivatives are recomputed over the whole list, including samples kept from an earlier
        ' call.
        PlotCSV(_PlotData)
    End Sub

    ''' <summary>
    ''' Works on the given list itself, which becomes _PlotData, and needs at least three samples.
    ''' Velocity comes from position by second-order finite differences; acceleration and jerk come
    ''' from central differences only.
    ''' </summary>
    Public Sub PlotCSV(ByVal data As List(Of ProfileDataStruct))
        Dim PDS As New ProfileDataStruct

        _PlotData = data

        '//-- First line
        PDS = _PlotData.Item(0)
        ' One-sided second-order difference at the first sample. Example: positions 0, 1, 4 at
        ' times 0, 1, 2 (position = t²) give (0 + 4 - 4) / 2 = 0, the exact velocity at t = 0.
        PDS.Velocity = (-3 * _PlotData.Item(0).Position + 4 * _PlotData.Item(1).Position - _PlotData.Item(2).Position) / (_PlotData.Item(2).Time - _PlotData.Item(0).Time)
        _PlotData.Item(0) = PDS

        '//-- Velocity
        For i As Integer = 1 To _PlotData.Count - 2
            PDS = _PlotData.Item(i)
            ' Central difference over the neighbours. In the same example, sample 1 gets (4 - 0) /
            ' (2 - 0) = 2. Interior torque is also reset to 0 here.
            PDS.Velocity = (_PlotData.Item(i + 1).Position - _PlotData.Item(i - 1).Position) / (_PlotData.Item(i + 1).Time - _PlotData.Item(i - 1).Time)
            PDS.Torque = 0R
            _PlotData.Item(i) = PDS
        Next

        '//-- Last line
        PDS = _PlotData.Item(_PlotData.Count - 1)
        ' Mirror of the first-sample formula at the end. In the example, (12 - 4 + 0) / 2 = 4, the
        ' exact velocity at t = 2.
        PDS.Velocity = (3 * _PlotData.Item(_PlotData.Count - 1).Position - 4 * _PlotData.Item(_PlotData.Count - 2).Position + _PlotData.Item(_PlotData.Count - 3).Position) / (_PlotData.Item(_PlotData.Count - 1).Time - _PlotData.Item(_PlotData.Count - 3).Time)
        _PlotData.Item(_PlotData.Count - 1) = PDS

        '//-- Acceleration
        For i As Integer = 1 To _PlotData.Count - 2
            PDS = _PlotData.Item(i)
            ' Acceleration is the central difference of the velocities just found, so it runs
            ' after the last-sample velocity is set; the first and last samples keep their
            ' existing acceleration.
            PDS.Acceleration = (_PlotData.Item(i + 1).Velocity - _PlotData.Item(i - 1).Velocity) / (_PlotData.Item(i + 1).Time - _PlotData.Item(i - 1).Time)
            _PlotData.Item(i) = PDS
        Next

        '//-- Jerk
        For i As Integer = 1 To _PlotData.Count - 2
            PDS = _PlotData.Item(i)
            ' Jerk is the central difference of acceleration, and again only interior samples are
            ' set.
            PDS.Jerk = (_PlotData.Item(i + 1).Acceleration - _PlotData.Item(i - 1).Acceleration) / (_PlotData.Item(i + 1).Time - _PlotData.Item(i - 1).Time)
            _PlotData.Item(i) = PDS
        Next
        RaiseEvent PlotEvent()
    End Sub

    Public Sub ClearCSV()
        _PlotData.Clear()
        RaiseEvent PlotEvent()
    End Sub

    ''' <summary>
    ''' Rebuilds _PlotData from the table: one sample at the start position, then each move adds its
    ''' own samples through AddValues, in row order.
    ''' </summary>
    Private Sub UpdatePlot()
        '//-- Clear plot data
        _PlotData.Clear()
        Dim PDS As New ProfileDataStruct
        ' The first sample carries only the start position, and the moves add onto it in order.
        PDS.Position = _TableData.Item(0).Position
        _PlotData.Add(PDS)

        '//-- Add values for each move
        For i As Integer = 1 To _TableData.Count - 2
            ' One missing or invalid move empties the whole plot: listeners get the event with no
            ' samples, and FillTable is skipped.
            If IsNothing(_TableData.Item(i).WizardValues) OrElse Not _TableData.Item(i).WizardValues.AllValid Then
                _PlotData.Clear()
                RaiseEvent PlotEvent()
                Exit Sub
            End If
            ' Rows 1 to Count - 2 are the moves; the placeholder row is left out.
            _TableData.Item(i).WizardValues.AddValues(_PlotData, _TableData.Item(i).Torque)
        Next
        ' PlotEvent goes out before FillTable, so listeners see the new samples while the grid
        ' still shows its previous times and positions.
        RaiseEvent PlotEvent()
        FillTable()

    End Sub

    ''' <summary>
    ''' Rebuilds row 0 as the fixed start row: no type, time 0, torque 0, and the position from
    ''' entry 0. Callers that run it where its writes could come back as edits set _Filling around
    ''' it.
    ''' </summary>
    Private Sub SetFirstLine()
        ProfileDataTable.Rows(0).Cells(0).Value = Nothing
        ProfileDataTable.Rows(0).Cells(1).Value = 0
        ProfileDataTable.Rows(0).Cells(2).Value = _TableData.Item(0).Position
        ProfileDataTable.Rows(0).Cells(3).Value = 0

        ' The whole row is read-only except the position cell, which keeps a white background so
        ' it stands out as editable.
        ProfileDataTable.Rows(0).ReadOnly = True
        ProfileDataTable.Rows(0).Cells(2).ReadOnly = False
        ProfileDataTable.Rows(0).DefaultCellStyle.BackColor = Color.LightGray
        ProfileDataTable.Rows(0).Cells(2).Style.BackColor = Color.White
        ' Hides the combo box in the start row's type cell, since the start row has no move type.
        DirectCast(ProfileDataTable.Rows(0).Cells(0), DataGridViewComboBoxCell).DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing
        ProfileDataTable.ClearSelection()

    End Sub
#End Region

#End Region


#Region "Handles values for Breakout"

    '//-- Enables/Desables controls in breakout based on type selection
    Private Sub EnableBreakout(ByVal Type As String)
        ' A Nothing type, such as on the start row, disables the whole panel.
        If Not IsNothing(Type) Then
            ' Every control and lock button is switched back on first, so the cases below only
            ' have to turn off what their move type does not use.
            For Each c As Control In tlpTypeWizard.Controls
                c.Enabled = True
            Next
            LockDuration.Visible = True
            LockDistance.Visible = True
            LockVelocity.Visible = True
            LockAccel.Visible = True

            ' Each case compares against the TypeString of a new instance, the same strings the
            ' type column offers; any other text disables the panel.
            Select Case Type
                Case New AccelerationClass().TypeString
                    tlpTypeWizard.Enabled = True
                    lblDecel.Enabled = False
                    tbDecel.Enabled = False
                ' A dwell move only uses its duration: all locks are hidden and the distance,
                ' velocity, acceleration, deceleration and jerk inputs are disabled.
                Case New DwellClass().TypeString
                    '//-- Disable locks for dwell move
                    LockDuration.Visible = False
                    LockDistance.Visible = False
                    LockVelocity.Visible = False
                    LockAccel.Visible = False
                    tlpTypeWizard.Enabled = True
                    lblDistance.Enabled = False
                    tbDistance.Enabled = False
                    lblVelocity.Enabled = False
                    tbVelocity.Enabled = False
                    lblAccel.Enabled = False
                    lblDecel.Enabled = False
                    cbAccel.Enabled = False
                    tbAccel.Enabled = False
                    tbDecel.Enabled = False
                    lblJerk.Enabled = False
                    cbJerk.Enabled = False
                    tbJerk.Enabled = False
                ' A triangle move keeps every input but hides the acceleration lock.
                Case New TriangleClass().TypeString
                    LockAccel.Visible = False
                    tlpTypeWizard.Enabled = True
                Case New TrapezoidClass().TypeString
                    tlpTypeWizard.Enabled = True
                Case Else
                    tlpTypeWizard.Enabled = False
            End Select

        Else
            tlpTypeWizard.Enabled = False
        End If

    End Sub

    '//-- Handles all text box, combo box, and check box actions for the breakout box
    Private Sub FillBreakout(ByVal WizardData As Wizard)
        ' A box is only rewritten when its text is numeric and differs from the stored value as a
        ' number, so "2.50" typed for 2.5 stays as typed, and text still being typed, such as "-",
        ' is left for the Leave handler.
        If Not IsNothing(WizardData) Then
            '//-- Put data into textboxes if the value is different
            If IsNumeric(tbDuration.Text) AndAlso tbDuration.Text <> WizardData.Duration Then tbDuration.Text = WizardData.Duration
            If IsNumeric(tbDistance.Text) AndAlso tbDistance.Text <> WizardData.Distance Then tbDistance.Text = WizardData.Distance
            If IsNumeric(tbVelocity.Text) AndAlso tbVelocity.Text <> WizardData.PeakVelocity Then tbVelocity.Text = WizardData.PeakVelocity
            ' Setting SelectedIndex here raises the combo's SelectedIndexChanged, but that handler
            ' ignores it because the combo is not focused.
            If cbAccel.SelectedIndex <> WizardData.AccelType Then cbAccel.SelectedIndex = WizardData.AccelType
            If IsNumeric(tbAccel.Text) AndAlso tbAccel.Text <> WizardData.Acceleration Then tbAccel.Text = WizardData.Acceleration
            If IsNumeric(tbDecel.Text) AndAlso tbDecel.Text <> WizardData.Deceleration Then tbDecel.Text = WizardData.Deceleration
            If cbJerk.SelectedIndex <> WizardData.JerkType Then cbJerk.SelectedIndex = WizardData.JerkType
            If IsNumeric(tbJerk.Text) AndAlso tbJerk.Text <> WizardData.Jerk Then tbJerk.Text = WizardData.Jerk


            ' Slots 0 to 4 of Valid colour the duration, distance, velocity, acceleration and jerk
            ' boxes; slot 3 covers both acceleration and deceleration.
            If WizardData.Valid(0) Then
                tbDuration.ForeColor = Color.Black
            Else
                tbDuration.ForeColor = Color.Red
            End If
            If WizardData.Valid(1) Then
                tbDistance.ForeColor = Color.Black
            Else
                tbDistance.ForeColor = Color.Red
            End If
            If WizardData.Valid(2) Then
                tbVelocity.ForeColor = Color.Black
            Else
                tbVelocity.ForeColor = Color.Red
            End If
            If WizardData.Valid(3) Then
                tbAccel.ForeColor = Color.Black
                tbDecel.ForeColor = Color.Black
            Else
                tbAccel.ForeColor = Color.Red
                tbDecel.ForeColor = Color.Red
            End If
            If WizardData.Valid(4) Then
                tbJerk.ForeColor = Color.Black
            Else
                tbJerk.ForeColor = Color.Red
            End If

            '//-- Attempt to set lock icon
            For i As Integer = 0 To 3
                ' The four lock icons are redrawn for slots 0 to 3; jerk has no lock.
                SetLock(i)
            Next
        End If

    End Sub

    '//-- Recalculates table data based on input
    Private Sub CalculateTableData()
        ' Rebuilds each move's time and position as running sums of the Wizard durations and
        ' distances, starting from time 0 and entry 0's position. Every move row must have
        ' WizardValues.
        Dim CurrentTime As Double = 0R
        Dim CurrentPosition As Double = _TableData.Item(0).Position

        ' Example: a start position of 10, with durations 2 and 3 and distances 5 and -2, gives
        ' row 1 time 2 at 15 and row 2 time 5 at 13.
        For i As Integer = 1 To _TableData.Count - 2
            CurrentTime += _TableData.Item(i).WizardValues.Duration
            CurrentPosition += _TableData.Item(i).WizardValues.Distance
            _TableData.Item(i).Time = CurrentTime
            _TableData.Item(i).Position = CurrentPosition
        Next
    End Sub

    '//-- Updates table values for display
    Private Sub FillTable()
        ' Mono raises CellValueChanged even for an unchanged value; those writes must not come back.
        _Filling = True
        ' Times and positions are recomputed before being copied, so the grid always shows the
        ' running sums rather than any value typed earlier.
        CalculateTableData()
        ProfileDataTable.Rows(0).Cells(PositionColumn.Index).Value = _TableData.Item(0).Position
        ' The placeholder row is never written, and a move row is painted red when its Wizard is
        ' invalid.
        For i As Integer = 1 To _TableData.Count - 2

            ProfileDataTable.Rows(i).Cells(TypeColumn.Index).Value = _TableData.Item(i).Type
            ProfileDataTable.Rows(i).Cells(TimeColumn.Index).Value = _TableData.Item(i).Time
            ProfileDataTable.Rows(i).Cells(PositionColumn.Index).Value = _TableData.Item(i).Position
            ProfileDataTable.Rows(i).Cells(TorqueColumn.Index).Value = _TableData.Item(i).Torque

            ' The row colour is the grid-wide sign of an invalid move, matching the red boxes in
            ' the panel.
            If _TableData.Item(i).WizardValues.AllValid Then
                ProfileDataTable.Rows(i).DefaultCellStyle.BackColor = Color.White
            Else
                ProfileDataTable.Rows(i).DefaultCellStyle.BackColor = Color.Red
            End If

        Next
        _Filling = False
    End Sub

    ''' <summary>
    ''' Defaults for a new move row: an acceleration move if it has no Wizard yet, the time one unit
    ''' after the row above, the same position, and torque 0. Row 0 is never changed.
    ''' </summary>
    Private Sub NewRowValues(ByVal Row As Integer)
        If Row > 0 Then
            ' An existing Wizard is kept, so only a fresh entry gets the acceleration type.
            If IsNothing(_TableData.Item(Row).WizardValues) Then
                _TableData.Item(Row).WizardValues = New AccelerationClass()
                ProfileDataTable.Rows(Row).Cells(0).Value = New AccelerationClass().TypeString
            End If
            ' Example: a row above at time 4 and position 7 gives time 5 and position 7.
            ProfileDataTable.Rows(Row).Cells(1).Value = ProfileDataTable.Rows(Row - 1).Cells(1).Value + 1
            ProfileDataTable.Rows(Row).Cells(2).Value = ProfileDataTable.Rows(Row - 1).Cells(2).Value
            ProfileDataTable.Rows(Row).Cells(3).Value = 0
        End If
    End Sub


#Region "Close/Open Locks"

    ''' <summary>
    ''' Redraws one lock button from the flag stored for slot Number of the current row: 0 duration,
    ''' 1 distance, 2 velocity, 3 acceleration. Nothing is drawn when there is no valid current row
    ''' or it has no Wizard.
    ''' </summary>
    Private Sub SetLock(ByVal Number As Integer)
        If _CRow >= 0 And _CRow < _TableData.Count Then
            If Not IsNothing(_TableData.Item(_CRow).WizardValues) Then
                ' The Tag keeps this flag so the lock click handlers can flip it.
                Dim Lock As Boolean = _TableData.Item(_CRow).WizardValues.setLock(Number)
                Select Case Number
                    Case 0
                        LockDuration.Tag = Lock
                        ' The locked image shows when the stored flag is False, and the unlocked
                        ' image when it is True.
                        If Not Lock Then
                            LockDuration.BackgroundImage = My.Resources.locked
                        Else
                            LockDuration.BackgroundImage = My.Resources.unlocked
                        End If
                    Case 1
                        LockDistance.Tag = Lock
                        If Not Lock Then
                            LockDistance.BackgroundImage = My.Resources.locked
                        Else
                            LockDistance.BackgroundImage = My.Resources.unlocked
                        End If
                    Case 2
                        LockVelocity.Tag = Lock
                        If Not Lock Then
                            LockVelocity.BackgroundImage = My.Resources.locked
                        Else
                            LockVelocity.BackgroundImage = My.Resources.unlocked
                        End If
                    Case 3
                        LockAccel.Tag = Lock
                        If Not Lock Then
                            LockAccel.BackgroundImage = My.Resources.locked
                        Else
                            LockAccel.BackgroundImage = My.Resources.unlocked
                        End If
                End Select

            End If
        End If

    End Sub
#End Region

#End Region


    ''' <summary>
    ''' Set only during ProfileDataTable_Leave, so that the edit committed as the focus leaves still
    ''' reaches CellChange although the grid no longer has the focus.
    ''' </summary>
    Private _ForceEndEdit As Boolean = False

    Private Sub ProfileDataTable_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProfileDataTable.Leave
        ' The flag must be set before EndEdit, since committing raises CellValueChanged at once.
        _ForceEndEdit = True
        ProfileDataTable.EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2
        ProfileDataTable.EndEdit()
        ' Setting the property to its own value runs its setter again, reloading the panel with
        ' the values the committed edit produced.
        CurrentRow = CurrentRow
        _ForceEndEdit = False
    End Sub

    ''' <summary>
    ''' Inserts an empty row above the first selected row; RowsAdded then adds its entry and
    ''' defaults.
    ''' </summary>
    Private Sub InsertRowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsertRowToolStripMenuItem.Click
        For Each row As DataGridViewRow In ProfileDataTable.Rows
            If row.Selected Then
                ProfileDataTable.Focus()
                ' With the focus in the grid, the default cell values NewRowValues writes pass the
                ' CellValueChanged check and go through CellChange.
                ProfileDataTable.Rows.Insert(row.Index, 1)
                Exit Sub
            End If
        Next
    End Sub

    ''' <summary>
    ''' Removes the first selected row; RowsRemoved then drops its entry and replots.
    ''' </summary>
    Private Sub DeleteRowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteRowToolStripMenuItem.Click
        For Each row As DataGridViewRow In ProfileDataTable.Rows
            If row.Selected Then
                ProfileDataTable.Focus()
                ProfileDataTable.Rows.Remove(row)
                ' Only the row whose header was clicked is selected; Mono's row list cannot go on after a removal.
                Exit Sub
            End If
        Next
    End Sub

    Private Sub ProfileDataTable_CellMouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles ProfileDataTable.CellMouseDown
        ' The row menu appears only on a right click on the header of a move row, never the start
        ' row or the placeholder, and that row alone is selected so the menu items act on it.
        If e.ColumnIndex = -1 And e.RowIndex > 0 And e.Button = Windows.Forms.MouseButtons.Right And e.RowIndex < ProfileDataTable.Rows.Count - 1 Then
            ProfileDataTable.ContextMenuStrip = RowHeaderMenuStrip
            ProfileDataTable.ClearSelection()
            ProfileDataTable.Rows(e.RowIndex).Selected = True
        Else
            ProfileDataTable.ContextMenuStrip = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Mono raises no CellMouseDown on a row header, only MouseDown. After a message box shown
    ''' from the main window's tab change, Mono also leaves the focus nowhere and a click does not
    ''' bring it into the grid, so the grid takes it here: the edit the click begins then reaches
    ''' CellValueChanged and the keyboard.
    ''' </summary>
    Private Sub ProfileDataTable_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles ProfileDataTable.MouseDown
        ' The focus is taken before the hit test, so the click's edit counts as a user edit.
        If Not ProfileDataTable.ContainsFocus Then ProfileDataTable.Focus()
        ' A hit on a row header is passed on as a cell mouse-down with column -1, the form
        ' ProfileDataTable_CellMouseDown checks for.
        Dim hit As DataGridView.HitTestInfo = ProfileDataTable.HitTest(e.X, e.Y)
        If hit.Type = DataGridViewHitTestType.RowHeader Then ProfileDataTable_CellMouseDown(sender, New DataGridViewCellMouseEventArgs(-1, hit.RowIndex, e.X, e.Y, e))
    End Sub
End Class
