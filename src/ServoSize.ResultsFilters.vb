' Drives the results and filter pages of the sizing form. It covers unit labels for the profile
' chart, the CSV profile switch, the row filter on the motor results grid, and the motor and drive
' pickers on the details page. Filter controls store their state in Project.Filters and then call
' ApplyFilters. ApplyFilters joins every clause with AND into DisplayTableBindingSource.Filter,
' then recomputes the lowest cost and reselects the detail motors. Series boxes go through
' FilterMotors, which calls PopulateModels first, because PopulateModels rebuilds the shared
' motorFilter string that ApplyFilters and the show-all button read. Motor choices made in the
' grid or the details combo end in RefreshMotorDetailsPage and RefreshDrives.
Imports FensaTra.FunctionsModule
Imports FensaTra.CalculationModule
Imports System.ComponentModel
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class ServoSize
    Inherits System.Windows.Forms.Form

    Private Sub cbProfileTime_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cbProfileTime.SelectedIndexChanged
        ' The Focused test means only a change the user makes refreshes the profile and stores the
        ' index. The table's time label at the end is updated for every change, including ones set
        ' from code.
        If cbProfileTime.Focused Then
            UpdateProfile()
            Project.Profile.SUnitIndex = cbProfileTime.SelectedIndex
        End If
        ProfileTable.TimeUnit = cbProfileTime.Text
    End Sub


    'unit conversion
    Private Sub DisplayUnits()
        'provide conversions for profile and results tables, if these are slow then consider changing table definitions

        With Project.Profile
            ' Project.Profile takes the combos' SelectedValue, while ProfileTable below takes
            ' their display Text, so the two objects hold different forms of the same unit.
            .LengthUnit = cbProfileLength.SelectedValue
            .TorqueUnit = cbProfileTorque.SelectedValue
            .TimeUnit = cbProfileTime.SelectedValue
        End With

        With ProfileTable
            .LengthUnit = cbProfileLength.Text
            .TorqueUnit = cbProfileTorque.Text
            .TimeUnit = cbProfileTime.Text
        End With

        ' Axis titles are built from the display strings, so any unit change also relabels the
        ' chart.
        SetPlotAxisTitles(ProfileTable.LengthUnit, ProfileTable.TimeUnit)

    End Sub

    ''' <summary>
    ''' Joins the names of the enabled series into one Y-axis title. For example, with Position and
    ''' Velocity on, "mm" and "s" give "Position (mm), Velocity (mm/s)". Motor speed is left out
    ''' when MechNumber is 5, and in that case the secondary axis shows force in N instead of torque
    ''' in Nm.
    ''' </summary>
    Private Sub SetPlotAxisTitles(ByVal LUnit As String, ByVal SUnit As String)
        Dim strY As String = ""

        'create y-axis title
        If ProfileChart.Series("Position").Enabled Then
            strY = "Position (" & LUnit & ")"
        End If

        If ProfileChart.Series("Velocity").Enabled Then
            ' The separator is added only when an earlier part is already in the title, so the
            ' title never starts with a comma.
            If strY.Length > 0 Then strY = strY & ", "
            strY = strY & "Velocity (" & LUnit & "/" & SUnit & ")"
        End If

        If ProfileChart.Series("Acceleration").Enabled Then
            If strY.Length > 0 Then strY = strY & ", "
            strY = strY & "Acceleration (" & LUnit & "/" & SUnit & "²)"
        End If

        If ProfileChart.Series("Jerk").Enabled Then
            If strY.Length > 0 Then strY = strY & ", "
            strY = strY & "Jerk (" & LUnit & "/" & SUnit & "³)"
        End If

        If ProfileChart.Series("Motor Speed").Enabled And Not (Project.MechNumber = 5) Then
            If strY.Length > 0 Then strY = strY & ", "
            strY = strY & "Motor Speed (RPM)"
        End If

        'set titles
        ProfileChart.ChartAreas(0).AxisY.Title = strY
        ProfileChart.ChartAreas(0).AxisX.Title = "Time (" & SUnit & ")"

        If Project.MechNumber = 5 Then
            ProfileChart.ChartAreas(0).AxisY2.Title = "Estimated Force (N)"
        Else
            ProfileChart.ChartAreas(0).AxisY2.Title = "Estimated Torque (Nm)"
        End If

    End Sub

    'csv switch
    Private Sub SwitchCSV(ByVal State As Boolean)

        ' Keeps the menu check, the lower panel, the table flag and the project flag in step, so
        ' every place that reads the CSV state sees the same value.
        ImportProfileToolStripMenuItem.Checked = State

        ProfileSplitContainer.Panel2Collapsed = Not State
        ProfileSplitContainer.SplitterDistance = ProfileSplitContainer.Height

        ProfileTable.UseCSV = State
        Project.Profile.EnableCSV = State

        ' Turning CSV off also clears the stored path, so a later switch back on does not reuse
        ' the old file.
        If Not State Then
            Project.CSVpath = ""
        End If

    End Sub

    Private Sub ImportProfileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportProfileToolStripMenuItem.Click
        ' ProfileTable.UseCSV is the state that gets flipped, so the menu click works even if the
        ' menu's own check mark is out of step.
        SwitchCSV(Not (ProfileTable.UseCSV))
    End Sub


    Private Sub ResultsRefreshButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResultsRefreshButton.Click
        ApplyFilters()
    End Sub

    Private Sub MotorResultDataTable_Sorted(ByVal sender As Object, ByVal e As System.EventArgs) Handles MotorResultDataTable.Sorted
        ' Sorting moves rows, so the current cell is cleared and HighlightMotors then reselects
        ' the rows of the motors in the details combo at their new positions.
        MotorResultDataTable.CurrentCell = Nothing
        HighlightMotors()
    End Sub

    Private Sub MotorResultDataTable_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles MotorResultDataTable.CellClick
        ' A row stays selected only when its first-column cell is selected, so only the first
        ' column decides which rows count as chosen.
        For Each row As DataGridViewRow In MotorResultDataTable.Rows
            row.Selected = row.Cells.Item(0).Selected
        Next

        ' Only a click on a data row in the first column refreshes the chosen motors; a RowIndex
        ' of -1 is the header.
        If e.ColumnIndex = 0 And e.RowIndex >= 0 Then
            MotorResultDataTable.Refresh()
            RefreshMotors()
        End If
    End Sub

    ' Mono's bound grid drops the earlier rows when a Ctrl+click moves its position, so they are kept from mouse down.
    Private CtrlRows As New List(Of DataGridViewRow)
    Private Sub MotorResultDataTable_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MotorResultDataTable.MouseDown
        ' Snapshot of the selection taken before the click changes it, read back in CellMouseUp.
        CtrlRows = MotorResultDataTable.SelectedRows.Cast(Of DataGridViewRow)().ToList()
    End Sub

    ''' <summary>Mono raises CellClick on mouse down before it selects the clicked cell alone, so the rows are chosen again on mouse up.</summary>
    Private Sub MotorResultDataTable_CellMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles MotorResultDataTable.CellMouseUp
        ' With Ctrl held, each row ends up selected if it was selected before XOR it is the
        ' clicked row in column 0, so the clicked row is toggled and the others are kept. For
        ' example, with rows 1 and 3 selected, a Ctrl+click on row 3 leaves only row 1 selected. A
        ' Ctrl+click in another column restores the earlier selection unchanged.
        If (ModifierKeys And Keys.Control) = Keys.Control And e.RowIndex >= 0 Then
            For Each r As DataGridViewRow In MotorResultDataTable.Rows
                r.Selected = CtrlRows.Contains(r) Xor (r.Index = e.RowIndex And e.ColumnIndex = 0)
            Next
        End If
        ' The normal click handling then runs with event args rebuilt from the mouse event, so the
        ' detail refresh happens after the selection is final.
        MotorResultDataTable_CellClick(sender, New DataGridViewCellEventArgs(e.ColumnIndex, e.RowIndex))
    End Sub


    'applies filters in filter page and refreshes results table
    Private Sub ApplyFilters()
        ' Each clause defaults to the literal TRUE, so the AND chain stays a valid filter
        ' expression whichever filters are off.
        Dim FOS As String = "TRUE"
        Dim iRatio As String = "TRUE"
        Dim Voltage As String = "TRUE"
        Dim Brake As String = "TRUE"
        Dim OilSeal As String = "TRUE"
        Dim Speed As String = "TRUE"
        Dim S7GB As String = "TRUE"

        'check filters
        If ckFOSFilter.Checked Then
            ' Both the rms and the max factor columns must lie strictly between the limits. With
            ' Min 100 and Max 300, a row with trmsfos 150 but tmaxfos 320 is filtered out.
            FOS = "trmsfos >  " & Project.Filters.MinTorque & " AND trmsfos < " & Project.Filters.MaxTorque & " AND tmaxfos >  " & _
            Project.Filters.MinTorque & " AND tmaxfos < " & Project.Filters.MaxTorque
        End If

        ' The inertia-ratio, brake and seal filters are not applied when MechNumber is 5.
        If ckIRatioFilter.Checked And Not Project.MechNumber = 5 Then
            iRatio = "iratioreq < " & Project.Filters.MaxIRatio
        End If

        ' The voltage clause is added only when a voltage is actually selected; otherwise it stays
        ' TRUE.
        If ckVoltage.Checked And Not IsNothing(cbVolFilter.SelectedValue) Then
            Voltage = "voltage = " & cbVolFilter.SelectedValue
        End If

        If ckBrake.Checked And Not Project.MechNumber = 5 Then
            Brake = "brake > 0"
        End If

        If ckSeal.Checked And Not Project.MechNumber = 5 Then
            OilSeal = "seal > 0"
        End If

        If ckSpeedFilter.Checked Then
            Speed = "vmaxfos <= 1"
        End If

        If Not ckS7GB.Checked Then
            ' With this box unchecked, motor specs whose id lies from 10000 to 14999 are excluded;
            ' when it is checked, the clause stays TRUE.
            S7GB = "motorsp_id < 10000 OR motorsp_id > 14999"
        End If

        ' The model clause is the selected name's OR list of motorid tests, or the whole
        ' motorFilter from PopulateModels when no name is selected.
        Dim Model As String = If(IsNothing(cbNameFilter.SelectedValue), motorFilter, cbNameFilter.SelectedValue)

        ' Each clause is wrapped in brackets, so the ORs inside the model and S7GB clauses cannot
        ' bind across the ANDs. A result looks like "(motorid = 0 OR motorid = 4) AND (TRUE) AND
        ' ...".
        DisplayTableBindingSource.Filter = "(" & Model & ") AND (" & FOS & ") AND (" & iRatio & ") AND (" & Voltage & ") AND (" & _
            Brake & ") AND (" & OilSeal & ") AND (" & Speed & ") AND (" & S7GB & ")"

        ' RowCount is read after the new filter is set, so the label reflects the filtered grid.
        noMotorLabel.Visible = (MotorResultDataTable.RowCount = 0)

        ' costScale runs after filtering so the minimum comes from the rows now shown.
        ' HighlightMotors then restores the detail motors' selection on the changed rows.
        costScale()
        HighlightMotors()

    End Sub

    'filters the motor model dropdown and motor result table and keeps the selected item of the combobox
    Private Sub FilterMotors()

        ' The selected value is saved first because PopulateModels rebinds the combo, which
        ' replaces its items and selection.
        Dim Selection As String = cbNameFilter.SelectedValue

        cbNameFilter.SelectedIndex = -1

        PopulateModels()

        ' The match is on the filter string, not the name. If a series change alters which motor
        ' ids share a name, the string differs and the combo falls back to index 0, the "All
        ' motors" entry.
        If Not IsNothing(Selection) AndAlso cbNameFilter.Items.Cast(Of KeyValuePair(Of String, String)).Any(Function(p) p.Value = Selection) Then
            cbNameFilter.SelectedValue = Selection
        Else
            cbNameFilter.SelectedIndex = 0
        End If

        'applies model or series filter as well as other filters
        ApplyFilters()

    End Sub

    ''' <summary>
    ''' Rebuilds the model combo and motorFilter from motors with mask 1. MechNumber 5 takes only
    ''' category 1. Other mechanisms take categories 3 and 5 when ckDD is on, and category 0 motors
    ''' whose series box is checked.
    ''' </summary>
    Private Sub PopulateModels()
        Dim comboSource As New Dictionary(Of String, String)()
        ' "All motors" is added first with a placeholder value, which is replaced once the loop
        ' has built motorFilter.
        comboSource.Add("All motors", "")

        ' Starting from "motorid = 0" keeps motorFilter a valid expression even when no motor
        ' qualifies and nothing gets appended.
        motorFilter = "motorid = 0"

        For i As Integer = 0 To (Me.ServoSizeDBDataSet.motor.Count() - 1)
            If Me.ServoSizeDBDataSet.motor(i).mask = 1 Then
                Dim Category As Integer = Me.ServoSizeDBDataSet.motor(i).category_id
                Dim Series As Integer = Me.ServoSizeDBDataSet.motor(i).series_id
                Dim motorId As Integer = Me.ServoSizeDBDataSet.motor(i).motor_id
                Dim motorName As String = Me.ServoSizeDBDataSet.motor(i).motor_name

                If Project.MechNumber = 5 Then
                    'linear mech
                    If Category = 1 Then AddMotorToFilter(comboSource, motorId, motorName)
                Else
                    If (Category = 3 Or Category = 5) And ckDD.Checked Then
                        AddMotorToFilter(comboSource, motorId, motorName)
                    ElseIf Category = 0 Then
                        'S-series
                        If Series = 7 And ckS7.Checked Then
                            AddMotorToFilter(comboSource, motorId, motorName)
                        ElseIf Series = 5 And ckSV.Checked Then
                            AddMotorToFilter(comboSource, motorId, motorName)
                        ElseIf Series = 3 And ckSIII.Checked Then
                            AddMotorToFilter(comboSource, motorId, motorName)
                        ElseIf Series = 2 And ckSII.Checked Then
                            AddMotorToFilter(comboSource, motorId, motorName)
                        ElseIf Series = 1 And ckSI.Checked Then
                            AddMotorToFilter(comboSource, motorId, motorName)
                        ElseIf Series = 101 And ckSJ.Checked Then
                            AddMotorToFilter(comboSource, motorId, motorName)
                        End If
                    End If
                End If
            End If
        Next

        ' Assigning to an existing key updates its value in place, so the entry keeps its
        ' position.
        comboSource("All motors") = motorFilter
        cbNameFilter.DisplayMember = "Key"
        cbNameFilter.ValueMember = "Value"

        ' The binding source lists KeyValuePair items, which is why FilterMotors casts the combo
        ' items to that type.
        cbNameFilter.DataSource = New BindingSource(comboSource, Nothing)

    End Sub
    ''' <summary>
    ''' Appends the id to the shared motorFilter and to the entry for its name. Motors that share a
    ''' name are merged: ids 4 and 9 under one name give "motorid = 4 OR motorid = 9".
    ''' </summary>
    Private Sub AddMotorToFilter(ByRef comboSource As Dictionary(Of String, String), ByVal motorId As Integer, ByVal motorName As String)
        motorFilter = motorFilter & " OR motorid = " & motorId
        If Not comboSource.ContainsKey(motorName) Then
            comboSource.Add(motorName, "motorid = " & motorId)
        Else
            comboSource(motorName) = comboSource(motorName) & " OR motorid = " & motorId
        End If
    End Sub

    Private Sub btnShowAllMotors_Click(sender As Object, e As EventArgs) Handles btnShowAllMotors.Click
        ' Shows every motor the series boxes allow, dropping all other clauses. It does not update
        ' the no-motor label or the cost minimum.
        DisplayTableBindingSource.Filter = "(" & motorFilter & ")"
    End Sub

    Private Sub cbNameFilter_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cbNameFilter.SelectedIndexChanged

        Project.Filters.Model = cbNameFilter.Text

        ApplyFilters()

    End Sub

    'calculates min cost to set bottom of range in results table
    Private Sub costScale()

        ' If no grid row has a positive cost, this starting value is what gets written to mincost.
        Dim MinCost As Double = 10000000000 'ridiculously high value to start with

        ' Scans only the grid's rows, so the minimum is the smallest positive cost among the rows
        ' the current filter shows; zero or negative costs are skipped.
        For Each gridRow As DataGridViewRow In Me.MotorResultDataTable.Rows
            'cost is calculated automatically in the results table
            If gridRow.Cells(motorcostColumn.Name).Value < MinCost And gridRow.Cells(motorcostColumn.Name).Value > 0 Then
                MinCost = gridRow.Cells(motorcostColumn.Name).Value
            End If
        Next

        ' The minimum is written into every DisplayTable row, including rows the filter hides.
        For Each row In Me.ServoSizeDBDataSet.DisplayTable
            row.mincost = MinCost
        Next

    End Sub

    Private Sub ckFOS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckFOS.CheckedChanged

        ' The project flag is stored even while the form is hidden, but the columns change only
        ' once it is visible. Each column needs both this box and its quantity's menu item to be
        ' on.
        Project.Filters.Visibility.FOSValues = ckFOS.Checked

        If Me.Visible Then
            'results table columns - may be moved to results page later for speed
            TrmsfosColumn.Visible = ckFOS.Checked And RatedTorqueToolStripMenuItem.Checked
            TmaxfosColumn.Visible = ckFOS.Checked And PeakTorqueToolStripMenuItem.Checked
            VrmsfosColumn.Visible = ckFOS.Checked And RatedSpeedToolStripMenuItem.Checked
            VmaxfosColumn.Visible = ckFOS.Checked And PeakSpeedToolStripMenuItem.Checked
            IratiofosColumn.Visible = ckFOS.Checked And InertiaRatioToolStripMenuItem.Checked
        End If

    End Sub

    Private Sub ckAppData_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckAppData.CheckedChanged

        ' Same pattern as the factor columns, here for the required-value columns.
        Project.Filters.Visibility.ReqValues = ckAppData.Checked

        If Me.Visible Then
            'results table columns
            TrmsreqColumn.Visible = ckAppData.Checked And RatedTorqueToolStripMenuItem.Checked
            TmaxreqColumn.Visible = ckAppData.Checked And PeakTorqueToolStripMenuItem.Checked
            VrmsreqColumn.Visible = ckAppData.Checked And RatedSpeedToolStripMenuItem.Checked
            VmaxreqColumn.Visible = ckAppData.Checked And PeakSpeedToolStripMenuItem.Checked
            IratioreqColumn.Visible = ckAppData.Checked And InertiaRatioToolStripMenuItem.Checked
        End If

    End Sub

    'visible menu item click methods
    Private Sub MotorPowerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MotorPowerToolStripMenuItem.Click

        Try
            ' Any exception is caught and ignored, so a failed column update leaves the stored
            ' flag already changed.
            Project.Filters.Visibility.Power = MotorPowerToolStripMenuItem.Checked

            'results table column
            PowerColumn.Visible = Project.Filters.Visibility.Power
        Catch ex As Exception

        End Try

    End Sub

    Private Sub RatedTorqueToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RatedTorqueToolStripMenuItem.Click

        Try
            ' Checked is read after the click has toggled it. The rated column follows State
            ' alone, while the factor and required columns also need their check box.
            Dim State As Boolean = RatedTorqueToolStripMenuItem.Checked

            Project.Filters.Visibility.RatedTorque = State

            'results table columns
            TrmsratColumn.Visible = State
            TrmsfosColumn.Visible = ckFOS.Checked And State
            TrmsreqColumn.Visible = ckAppData.Checked And State
        Catch ex As Exception

        End Try

    End Sub

    Private Sub PeakTorqueToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PeakTorqueToolStripMenuItem.Click

        Try
            Dim State As Boolean = PeakTorqueToolStripMenuItem.Checked

            Project.Filters.Visibility.PeakTorque = State

            'results table columns
            TmaxratColumn.Visible = State
            TmaxfosColumn.Visible = ckFOS.Checked And State
            TmaxreqColumn.Visible = ckAppData.Checked And State
        Catch ex As Exception

        End Try

    End Sub

    Private Sub RatedSpeedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RatedSpeedToolStripMenuItem.Click

        Try
            Dim State As Boolean = RatedSpeedToolStripMenuItem.Checked

            Project.Filters.Visibility.RatedSpeed = State

            'results table columns
            VrmsratColumn.Visible = State
            VrmsfosColumn.Visible = ckFOS.Checked And State
            VrmsreqColumn.Visible = ckAppData.Checked And State
        Catch ex As Exception

        End Try

    End Sub

    Private Sub PeakSpeedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PeakSpeedToolStripMenuItem.Click

        Try
            Dim State As Boolean = PeakSpeedToolStripMenuItem.Checked

            Project.Filters.Visibility.PeakSpeed = State

            'results table columns
            VmaxratColumn.Visible = State
            VmaxfosColumn.Visible = ckFOS.Checked And State
            VmaxreqColumn.Visible = ckAppData.Checked And State
        Catch ex As Exception

        End Try

    End Sub

    Private Sub InertiaRatioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InertiaRatioToolStripMenuItem.Click

        Try
            Dim State As Boolean = InertiaRatioToolStripMenuItem.Checked

            Project.Filters.Visibility.IRatio = State

            'results table columns
            IratioratColumn.Visible = State
            IratiofosColumn.Visible = ckFOS.Checked And State
            IratioreqColumn.Visible = ckAppData.Checked And State
        Catch ex As Exception

        End Try

    End Sub

    '########## Filter parameters (check boxes and text changed) ##########

    Private Sub ckFOSFilter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckFOSFilter.CheckedChanged
        ' The filter check boxes store their state and reapply at once.
        Project.Filters.Torque = ckFOSFilter.Checked
        ApplyFilters()
    End Sub

    Private Sub ckIRatioFilter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckIRatioFilter.CheckedChanged
        Project.Filters.IRatio = ckIRatioFilter.Checked
        ApplyFilters()
    End Sub

    Private Sub ckSpeedFilter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckSpeedFilter.CheckedChanged
        Project.Filters.Speed = ckSpeedFilter.Checked
        ApplyFilters()
    End Sub

    Private Sub tbRTFilterMin_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbRTFilterMin.TextChanged

        ' Only typing, while the box has focus, applies the value. TestValue returning NaN puts
        ' the stored value back in the box. Valid input is rounded to an Integer by CInt, so 12.7
        ' becomes 13.
        If tbRTFilterMin.Focused Then

            Dim Value As Double = TestValue(tbRTFilterMin.Text)

            If Not Double.IsNaN(Value) Then
                Project.Filters.MinTorque = CInt(Value)
            Else
                tbRTFilterMin.Text = Project.Filters.MinTorque
            End If


            ' Entering a limit turns the torque filter on. If the box was unchecked, its
            ' CheckedChanged handler also runs ApplyFilters, so filtering can happen twice.
            ckFOSFilter.Checked = True

            Project.Filters.Torque = ckFOSFilter.Checked

            ApplyFilters()

        End If

    End Sub

    Private Sub tbRTFilterMax_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbRTFilterMax.TextChanged

        If tbRTFilterMax.Focused Then

            Dim Value As Double = TestValue(tbRTFilterMax.Text)

            If Not Double.IsNaN(Value) Then
                Project.Filters.MaxTorque = CInt(Value)
            Else
                tbRTFilterMax.Text = Project.Filters.MaxTorque
            End If


            ckFOSFilter.Checked = True

            Project.Filters.Torque = ckFOSFilter.Checked

            ApplyFilters()

        End If

    End Sub

    Private Sub tbIRatioFilter_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbIRatioFilter.TextChanged

        ' Same flow as the torque limits, for the largest inertia ratio; this also switches the
        ' ratio filter on.
        If tbIRatioFilter.Focused Then

            Dim Value As Double = TestValue(tbIRatioFilter.Text)

            If Not Double.IsNaN(Value) Then
                Project.Filters.MaxIRatio = CInt(Value)
            Else
                tbIRatioFilter.Text = Project.Filters.MaxIRatio
            End If


            ckIRatioFilter.Checked = True

            Project.Filters.IRatio = ckIRatioFilter.Checked

            ApplyFilters()

        End If

    End Sub

    '########################################
    'series
    Private Sub ckSV_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ckSV.Click
        ' The series boxes handle Click rather than CheckedChanged, so Checked values set from
        ' code do not trigger a rebuild. Each stores its flag and then rebuilds the model list and
        ' filter.
        Project.Filters.Series.Sigma5 = ckSV.Checked
        FilterMotors()
    End Sub

    Private Sub ckS7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ckS7.Click
        Project.Filters.Series.Sigma7 = ckS7.Checked
        FilterMotors()
    End Sub

    Private Sub ckDD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ckDD.Click
        Project.Filters.Series.DirectDrive = ckDD.Checked
        FilterMotors()
    End Sub

    Private Sub ckSI_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ckSI.Click
        Project.Filters.Series.Sigma = ckSI.Checked
        FilterMotors()
    End Sub

    Private Sub ckSII_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ckSII.Click
        Project.Filters.Series.SigmaII = ckSII.Checked
        FilterMotors()
    End Sub

    Private Sub ckSIII_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ckSIII.Click
        Project.Filters.Series.SigmaIII = ckSIII.Checked
        FilterMotors()
    End Sub

    Private Sub ckSJ_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ckSJ.Click
        Project.Filters.Series.Junma = ckSJ.Checked
        FilterMotors()
    End Sub

    Private Sub ckS7GB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ckS7GB.Click
        Project.Filters.Series.Sigma7Gearmotor = ckS7GB.Checked
        FilterMotors()
    End Sub

    Private Sub ckS7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ckS7.CheckedChanged
        ' The S7GB box is enabled only while S7 is checked, yet ApplyFilters reads its Checked
        ' state whether or not it is enabled.
        ckS7GB.Enabled = ckS7.Checked
    End Sub

    '########################################
    'motor options

    Private Sub ckBrake_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckBrake.CheckedChanged
        ' Results are recalculated and marked dirty before filtering, so the filter sees values
        ' that account for the brake option.
        Project.Filters.Brake = ckBrake.Checked

        CalcResultValues()

        ResultsDirty = True

        ApplyFilters()
    End Sub

    '########################################
    'drive options

    Private Sub cbVolFilter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbVolFilter.SelectedIndexChanged
        Project.Filters.Voltage = If(ckVoltage.Checked = True, cbVolFilter.SelectedValue, 0)

        ApplyFilters()

    End Sub

    Private Sub ckVoltage_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckVoltage.CheckedChanged

        Project.Filters.Voltage = If(ckVoltage.Checked = True, cbVolFilter.SelectedValue, 0)

        cbVolFilter.Enabled = ckVoltage.Checked

        ApplyFilters()

    End Sub

    '########################################
    'observations

    Private Sub ckSeal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckSeal.CheckedChanged

        ' The dirty flag is set and ratings are changed before ApplyFilters runs, because the
        ' filter works on the rated torque values.
        Project.Filters.OilSeal = ckSeal.Checked

        'need to change ratings before filtering
        ResultsDirty = True

        DerateTorques()
        ApplyFilters()

        'derate series
        TorqueSpeedChart.Series("Derating").Enabled = ckSeal.Checked
    End Sub

    ''' <summary>
    ''' With the seal option on, rated and peak torques become the spec values scaled by
    ''' oilseal_compensation as a percentage: a torque of 2.0 with 90 gives 1.8. With it off, the
    ''' spec values are copied back. Either way, only rows whose spec has a positive torque and a
    ''' positive compensation are changed.
    ''' </summary>
    Private Sub DerateTorques()
        'degrade torques if necessary
        'note these will be updated if sizing is re-run
        If ckSeal.Checked Then 'option to de-rate is enabled
            For Each row In ServoSizeDBDataSet.DisplayTable
                Dim SpecRow = ServoSizeDBDataSet.motorspec.FindBymotorsp_id(row.motorsp_id)

                If SpecRow.torque > 0 And SpecRow.oilseal_compensation > 0 Then
                    row.trmsrat = SpecRow.torque * (SpecRow.oilseal_compensation / 100.0)
                    row.tmaxrat = SpecRow.max_torque * (SpecRow.oilseal_compensation / 100.0)
                End If
            Next
        Else 'enable motor torques
            For Each row In ServoSizeDBDataSet.DisplayTable
                Dim SpecRow = ServoSizeDBDataSet.motorspec.FindBymotorsp_id(row.motorsp_id)

                If SpecRow.torque > 0 And SpecRow.oilseal_compensation > 0 Then
                    row.trmsrat = SpecRow.torque
                    row.tmaxrat = SpecRow.max_torque
                End If
            Next
        End If
    End Sub

    '########################################
    'motor details
    Private Sub HighlightMotors()

        ' Runs only when the details combo has items and SelectedMotorBindingSource has a
        ' non-empty filter. It clears the grid selection, then selects each visible row whose
        ' motorsp_id matches any motor in the combo.
        If DetailsMotorComboBox.Items.Count > 0 And Not IsNothing(SelectedMotorBindingSource.Filter) AndAlso SelectedMotorBindingSource.Filter.Length > 0 Then
            MotorResultDataTable.ClearSelection()

            For Each r As DataGridViewRow In MotorResultDataTable.Rows
                If r.Visible = True Then
                    For Each motor As DataRowView In DetailsMotorComboBox.Items
                        If CType(motor.Row, ServoSizeDBDataSet.motorspecRow).motorsp_id = r.Cells(MotorspidColumn.Name).Value Then
                            r.Selected = True
                        End If
                    Next
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' The motor id comes from the combo value first, then from a single selected grid row; if
    ''' neither is available it stays 0. The drives are refreshed before MatchDriveOptions and the
    ''' torque curve, which come after them.
    ''' </summary>
    Private Sub RefreshMotorDetailsPage()
        Dim motorsp_id As Integer

        If DetailsMotorComboBox.Items.Count > 0 And Not IsNothing(SelectedMotorBindingSource.Filter) AndAlso SelectedMotorBindingSource.Filter.Length > 0 Then
            If Not IsNothing(DetailsMotorComboBox.SelectedValue) Then
                motorsp_id = DetailsMotorComboBox.SelectedValue
            ElseIf MotorResultDataTable.SelectedRows.Count = 1 Then
                motorsp_id = MotorResultDataTable.SelectedRows(0).Cells(MotorspidColumn.Name).Value
            End If

            RefreshMotorDetails(motorsp_id)
            RefreshDrives()
            MatchDriveOptions(True)

            RefreshTorqueCurve()
        End If
    End Sub

    Private Sub DetailsMotorComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DetailsMotorComboBox.SelectedIndexChanged
        RefreshMotorDetailsPage()
    End Sub

    ''' <summary>
    ''' Builds an OR list of the servosp_ids that ModelMotor links to the selected motor. It starts
    ''' from "servosp_id = 0", so the filter stays valid even when no drive is linked.
    ''' </summary>
    Private Sub RefreshDrives()

        Dim DriveFilter As String = "servosp_id = 0"

        ' The voltage key is read before the drive list is filtered again, so it can be reselected
        ' afterwards when the option list changes.
        Dim ModelVolKey As Integer = DetailsOption4ComboBox.SelectedValue

        For i As Integer = 0 To (Me.ServoSizeDBDataSet.ModelMotor.Count() - 1)
            If Me.ServoSizeDBDataSet.ModelMotor(i).motorsp_id = DetailsMotorComboBox.SelectedValue Then
                DriveFilter = DriveFilter & " OR servosp_id = " & Me.ServoSizeDBDataSet.ModelMotor(i).servosp_id
            End If
        Next

        Dim isLinearOrDirectDrive As Boolean = False
        If Not IsNothing(DetailsMotorComboBox.SelectedValue) Then
            ' Motors whose category_id is above 0 also get the ModelFilter clause on their drives;
            ' category 0 motors take only the linked-drive and mask tests.
            isLinearOrDirectDrive = (Me.ServoSizeDBDataSet.motor.FindBymotor_id(Me.ServoSizeDBDataSet.motorspec.FindBymotorsp_id(DetailsMotorComboBox.SelectedValue).motor_id).category_id > 0)
        End If

        If isLinearOrDirectDrive Then
            ' Only drives with mask 1 are offered, whichever branch builds the filter.
            DriveBindingSource.Filter = "(" & DriveFilter & ") AND (" & ModelFilter & ") AND mask = 1 "
        Else
            DriveBindingSource.Filter = "(" & DriveFilter & ") AND mask = 1 "
        End If
        ' Mono leaves the bound combo unselected after its list changes; .NET shows the first drive.
        If DetailsDriveComboBox.SelectedIndex < 0 And DetailsDriveComboBox.Items.Count > 0 Then DetailsDriveComboBox.SelectedIndex = 0


        If DetailsDriveComboBox.Items.Count > 0 Then

            RefreshOptions()
            ' Mono leaves the bound combo unselected after its list changes; .NET shows the first voltage.
            If DetailsOption4ComboBox.SelectedIndex < 0 And DetailsOption4ComboBox.Items.Count > 0 Then DetailsOption4ComboBox.SelectedIndex = 0

            ' Reselects the voltage option whose voltage_id matches the saved key. If none
            ' matches, the option chosen by the index fallback stays selected.
            For Each rowView As DataRowView In DetailsOption4ComboBox.Items
                Dim OptionRow As ServoSizeDBDataSet.model_voltageRow = rowView.Row
                If OptionRow.voltage_id = ModelVolKey Then
                    DetailsOption4ComboBox.SelectedItem = rowView
                End If
            Next

            ' Runs only when a drive exists, after the voltage selection has been restored.
            MatchDriveOptions(False)

        End If

    End Sub

End Class
