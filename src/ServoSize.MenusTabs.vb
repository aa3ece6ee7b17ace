' Connects the main sizing form's menus, toolbar buttons, calculator buttons and tab changes to
' the shared Project model. Dialog handlers copy results from the friction, inertia, transmission
' and units dialogs into Project and the load text boxes. Stored values are divided by the unit
' combo's SelectedValue for display, and ProfileDirty is set so the profile is rebuilt later. Tab
' changes act as a gate: later tabs need a valid load and mechanism, then a profile of at least
' two points, then a selected motor. The ProfileDirty and ResultsDirty flags decide when
' UpdateProfile and CalcResultValues run again. The PDF and CSV exports read the same controls and
' Project data.
Partial Public Class ServoSize
    Inherits System.Windows.Forms.Form

#Region "Load Profile"

#Region "Load Page"
#End Region

#Region "Filter Ones"
#End Region

#Region "Selected Motor"
#End Region

#End Region

#Region "FileControl"
    ''' <summary>
    ''' The menu and toolbar Save, Open and New entries each route to one shared routine, so each
    ''' pair always behaves the same.
    ''' </summary>
    Private Sub SaveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveToolStripMenuItem.Click
        SaveFile()
    End Sub
    Private Sub ToolStripSave_Click(sender As Object, e As EventArgs) Handles ToolStripSave.Click
        SaveFile()
    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveAsToolStripMenuItem.Click
        SaveAsFile()
    End Sub

    Private Sub OpenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenToolStripMenuItem.Click
        OpenFile()
    End Sub

    Private Sub ToolStripOpen_Click(sender As Object, e As EventArgs) Handles ToolStripOpen.Click
        OpenFile()
    End Sub

    Private Sub CloseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub
    Private Sub NewToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NewToolStripMenuItem.Click
        NewProject()
    End Sub

    Private Sub ToolStripNew_Click(sender As Object, e As EventArgs) Handles ToolStripNew.Click
        NewProject()
    End Sub

    Private Sub ToolStripHelp_Click(sender As Object, e As EventArgs) Handles ToolStripHelp.Click
        DisplayHelp()
    End Sub

    Private Sub GettingStartedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GettingStartedToolStripMenuItem.Click
        MsgBox("There is no help for you")
    End Sub

    Private Sub HelpFilesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HelpFilesToolStripMenuItem.Click
        DisplayHelp()
    End Sub

    ''' <summary>
    ''' The clicked dropdown item's Tag is passed as it is to OpenRecentFile; the item's display
    ''' text is not used.
    ''' </summary>
    Private Sub RecentFilesToolStripMenuItem_DropDownItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles RecentFilesToolStripMenuItem.DropDownItemClicked
        OpenRecentFile(e.ClickedItem.Tag)
    End Sub
#End Region

#Region "Exports"

    Private Sub ToolStripPDF_Click(sender As Object, e As EventArgs) Handles ToolStripPDF.Click
        ' Gathers everything the report needs in one call: both charts, the selected-motor group
        ' box, the regen requirement strings with the lblRequired enabled state, the load table
        ' from GetLoadDetails and the mechanism picture.
        Call WritePDF(Project, ProfileChart, cbProfileLength.Text, cbProfileTorque.Text, cbProfileTime.Text, TorqueSpeedChart, gbSelectedMotor, {lblRequired.Enabled, lblRegenResReq.Text, lblRegenCapReq.Text}, GetLoadDetails(), pbMechanism.Image)
    End Sub

    ''' <summary>
    ''' Builds twelve strings forming four label/value/unit column triplets (main load, counter
    ''' values, mechanism fields, transmission), each cell holding one line per row joined by
    ''' vbCrLf. CDbl throws on text that is not numeric, so the load text boxes must hold numbers.
    ''' G5 keeps five significant digits, for example 1234.5678 becomes "1234.6".
    ''' </summary>
    Private Function GetLoadDetails() As String()
        Dim details(11) As String
        details(0) = lblLoad1.Text & vbCrLf & lblLoad2.Text & vbCrLf & lblLoad3a.Text & vbCrLf & lblLoad4.Text
        details(1) = CDbl(tbLoad1.Text).ToString("G5") & vbCrLf & CDbl(tbLoad2.Text).ToString("G5") & vbCrLf & CDbl(tbLoad3a.Text).ToString("G5") & vbCrLf & CDbl(tbLoad4.Text).ToString("G5")
        details(2) = cbLoad1.Text & vbCrLf & cbLoad2.Text & vbCrLf & cbLoad3.Text & vbCrLf & cbLoad4.Text
        details(3) = lblCounter1.Text & vbCrLf & lblCounter2.Text & vbCrLf & lblCounter3.Text
        details(4) = CDbl(tbCounter1.Text).ToString("G5") & vbCrLf & CDbl(tbCounter2.Text).ToString("G5") & vbCrLf & CDbl(tbCounter3.Text).ToString("G5")
        details(5) = cbCounter1.Text & vbCrLf & cbCounter2.Text & vbCrLf & cbCounter3.Text
        details(6) = lblLoad5.Text & vbCrLf & lblLoad6.Text
        details(7) = CDbl(tbLoad5.Text).ToString("G5") & vbCrLf & CDbl(tbLoad6.Text).ToString("G5")
        details(8) = cbLoad5.Text & vbCrLf & cbLoad6.Text
        ' Mechanism 5 reports only fields 5 and 6; other mechanisms add rows 7 and 8, but only row
        ' 7 gets a unit, so field 8 appears without one.
        If Project.MechNumber <> 5 Then
            details(6) = details(6) & vbCrLf & lblLoad7.Text & vbCrLf & lblLoad8.Text
            details(7) = details(7) & vbCrLf & CDbl(tbLoad7.Text).ToString("G5") & vbCrLf & CDbl(tbLoad8.Text).ToString("G5")
            details(8) = details(8) & vbCrLf & cbLoad7.Text
        End If
        details(9) = lblLoad9.Text & vbCrLf & lblLoad10.Text & vbCrLf & lblLoad11.Text & vbCrLf & lblLoad12.Text
        details(10) = CDbl(tbLoad9.Text).ToString("G5") & vbCrLf & CDbl(tbLoad10.Text).ToString("G5") & vbCrLf & CDbl(tbLoad11.Text).ToString("G5") & vbCrLf & CDbl(tbLoad12.Text).ToString("G5")
        ' The leading empty line leaves the gear-ratio row without a unit, so cbLoad10 and
        ' cbLoad11 line up with rows 10 and 11. Row 12 also gets no unit.
        details(11) = vbCrLf & cbLoad10.Text & vbCrLf & cbLoad11.Text
        Return details
    End Function

    Private Sub ExportCSV()
        Dim header As String
        ' Mechanism 5 exports force in newtons and motor velocity in m/s. Every other mechanism
        ' exports torque in Nm with motor speed in RPM and acceleration in rad/s². The load
        ' columns use the profile's current length and time unit texts.
        If Project.MechNumber = 5 Then
            header = "Time (s), Load Velocity (" & cbProfileLength.Text & "/" & cbProfileTime.Text & "), Load Acceleration (" & cbProfileLength.Text & "/" & cbProfileTime.Text & "²), Motor Velocity (m/s), Motor Acceleration (m/s²), Total Force (N), Load (N), Mechanism (N), Rotor (N), Transmission (N), Friction (N), Gravity (N), External (N)"
        Else
            header = "Time (s), Load Velocity (" & cbProfileLength.Text & "/" & cbProfileTime.Text & "), Load Acceleration (" & cbProfileLength.Text & "/" & cbProfileTime.Text & "²), Motor Velocity (RPM), Motor Acceleration (rad/s²), Total Torque (Nm), Load (Nm), Mechanism (Nm), Rotor (Nm), Transmission (Nm), Friction (Nm), Gravity (Nm), External (Nm)"
        End If
        ' The header must list columns in the order SaveCSV writes the profile, angular and torque
        ' series.
        SaveCSV(header, Project.Profile.ProfileData, Project.Profile.AngularData, Project.Profile.Torque)
    End Sub

#End Region

#Region "toolstrip"
    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        Dim frmAbout As New About
        frmAbout.ShowDialog()
    End Sub

    ''' <summary>
    ''' Applies the default units chosen in the Units dialog to every unit combo and to all stored
    ''' inertia and transmission items; nothing changes if the dialog is cancelled.
    ''' </summary>
    Private Sub UnitsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UnitsToolStripMenuItem.Click
        Dim UnitsForm As New Units
        If UnitsForm.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim DefaultUnits As Dictionary(Of String, Integer) = UnitsForm.DefaultUnits
            Dim dropdown As ComboBox = Nothing

            For a As Integer = 1 To 12
                ' Load combos are looked up by keys 1 to 12; TryGetValue skips any missing key.
                ' The combo's BindingSource Filter text is the key into DefaultUnits, so each unit
                ' family must appear in that dictionary or the indexer throws.
                If LoadComboBoxes.TryGetValue(a, dropdown) Then
                    dropdown.SelectedIndex = DefaultUnits(CType(dropdown.DataSource, BindingSource).Filter)
                End If
            Next

            ' Each profile unit index is written back to Project.Profile right after its combo
            ' changes, so the profile calculation uses the same unit as the display.
            cbProfileLength.SelectedIndex = DefaultUnits(CType(cbProfileLength.DataSource, BindingSource).Filter)
            Project.Profile.LUnitIndex = cbProfileLength.SelectedIndex
            cbProfileTime.SelectedIndex = DefaultUnits(CType(cbProfileTime.DataSource, BindingSource).Filter)
            Project.Profile.SUnitIndex = cbProfileTime.SelectedIndex
            cbProfileTorque.SelectedIndex = DefaultUnits(CType(cbProfileTorque.DataSource, BindingSource).Filter)
            Project.Profile.TUnitIndex = cbProfileTorque.SelectedIndex

            ' Slots 1 to 4 of every inertia item take the length default (key "item_id = 2");
            ' slots 5 and 6 take the defaults stored under "item_id = 12" and "item_id = 5".
            Dim LengthUnit As Integer = DefaultUnits("item_id = 2")
            For Each inertia As SumInertiaClass In Project.InertiaVals
                For Each item As InertiaClass In inertia.Items
                    item.Unit(1) = LengthUnit
                    item.Unit(2) = LengthUnit
                    item.Unit(3) = LengthUnit
                    item.Unit(4) = LengthUnit
                    item.Unit(5) = DefaultUnits("item_id = 12")
                    item.Unit(6) = DefaultUnits("item_id = 5")
                Next
            Next

            ' Transmission components get the same per-item treatment, plus their own inertia and
            ' torque unit defaults.
            For Each trans As TranCompClass In Project.Transmission.Component
                trans.InertiaUnits = DefaultUnits("item_id = 7")
                trans.TorqueUnits = DefaultUnits("item_id = 6")
                For Each item As InertiaClass In trans.Inertia.Items
                    item.Unit(1) = LengthUnit
                    item.Unit(2) = LengthUnit
                    item.Unit(3) = LengthUnit
                    item.Unit(4) = LengthUnit
                    item.Unit(5) = DefaultUnits("item_id = 12")
                    item.Unit(6) = DefaultUnits("item_id = 5")
                Next
            Next

            ' Only the visible page is recomputed: tab 2 rebuilds the profile, and tab 3 also
            ' recalculates the motor requirements and repaints the grid.
            If TabControlMain.SelectedIndex = 2 Then
                UpdateProfile()
            ElseIf TabControlMain.SelectedIndex = 3 Then
                UpdateProfile()
                CalcResultValues()
                MotorResultDataTable.Refresh()
            End If

        End If
    End Sub

    Private Sub ExportCSVToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExportCSVToolStripMenuItem.Click
        ExportCSV()
    End Sub

    Private Sub FillMechFields()

        ' An enabled unit combo means the stored value is divided by the combo's factor for
        ' display; for example, a field of 0.5 with a SelectedValue of 0.001 shows 500. A disabled
        ' combo shows the stored value unchanged.
        If cbLoad5.Enabled = True Then
            tbLoad5.Text = Project.GetField(1) / cbLoad5.SelectedValue
        Else
            tbLoad5.Text = Project.GetField(1)
        End If

        If cbLoad6.Enabled = True Then
            tbLoad6.Text = Project.GetField(2) / cbLoad6.SelectedValue
        Else
            tbLoad6.Text = Project.GetField(2)
        End If

        If cbLoad7.Enabled = True Then
            tbLoad7.Text = Project.GetField(3) / cbLoad7.SelectedValue
        Else
            tbLoad7.Text = Project.GetField(3)
        End If

        ' Field 4 has no unit combo and is always shown as stored.
        tbLoad8.Text = Project.GetField(4)

    End Sub

    Private Sub FillFilters()
        ckS7.Checked = Project.Filters.Series.Sigma7
        ckS7GB.Checked = Project.Filters.Series.Sigma7Gearmotor
        ckSV.Checked = Project.Filters.Series.Sigma5
        ckSI.Checked = Project.Filters.Series.Sigma
        ckSII.Checked = Project.Filters.Series.SigmaII
        ckSIII.Checked = Project.Filters.Series.SigmaIII
        ckDD.Checked = Project.Filters.Series.DirectDrive
        ckSJ.Checked = Project.Filters.Series.Junma

        ' Must run after the series checkboxes are set and before the model is restored, because a
        ' saved model is only selected if it is among the repopulated names.
        PopulateModels()

        If Not IsNothing(Project.Filters.Model) AndAlso cbNameFilter.Items.Contains(Project.Filters.Model) Then cbNameFilter.SelectedItem = Project.Filters.Model

        ' A voltage of zero or less leaves the voltage combo and checkbox as they are.
        If Project.Filters.Voltage > 0 Then
            cbVolFilter.SelectedValue = Project.Filters.Voltage
            ckVoltage.Checked = True
        End If

        MotorPowerToolStripMenuItem.Checked = Project.Filters.Visibility.Power
        RatedTorqueToolStripMenuItem.Checked = Project.Filters.Visibility.RatedTorque
        PeakTorqueToolStripMenuItem.Checked = Project.Filters.Visibility.PeakTorque
        RatedSpeedToolStripMenuItem.Checked = Project.Filters.Visibility.RatedSpeed
        PeakSpeedToolStripMenuItem.Checked = Project.Filters.Visibility.PeakSpeed
        InertiaRatioToolStripMenuItem.Checked = Project.Filters.Visibility.IRatio

        ckFOS.Checked = Project.Filters.Visibility.FOSValues
        ckAppData.Checked = Project.Filters.Visibility.ReqValues

        ckBrake.Checked = Project.Filters.Brake
        ckSeal.Checked = Project.Filters.OilSeal

        ckFOSFilter.Checked = Project.Filters.Torque
        ckIRatioFilter.Checked = Project.Filters.IRatio
        ckSpeedFilter.Checked = Project.Filters.Speed
        tbRTFilterMin.Text = Project.Filters.MinTorque.ToString
        tbRTFilterMax.Text = Project.Filters.MaxTorque.ToString
        tbIRatioFilter.Text = Project.Filters.MaxIRatio.ToString
    End Sub
#End Region

#Region "Buttons"
    Private Sub btnFriction_Click(sender As Object, e As EventArgs) Handles btnFriction.Click
        ' The dialog's material, lubrication and mechanism choices are kept in FrictionButton
        ' alongside the coefficient. The coefficient text goes into both Text and Tag of tbLoad3a
        ' before it is stored in Project.Load.FrictionCoeff without a unit.
        If FricForm.ShowDialog = DialogResult.OK Then
            FrictionButton.FrictionValue = CDbl(FricForm.lblCoFVal.Text)
            FrictionButton.MatAIndex = FricForm.cbMatA.SelectedIndex
            FrictionButton.MatBIndex = FricForm.cbMatB.SelectedIndex
            FrictionButton.Lubricated = FricForm.ckLubrication.Checked
            FrictionButton.UseMech = FricForm.MechanismRadioButton.Checked
            FrictionButton.MechIndex = FricForm.cbMech.SelectedIndex
            tbLoad3a.Text = FricForm.lblCoFVal.Text
            tbLoad3a.Tag = FricForm.lblCoFVal.Text
            SetLoadValue(tbLoad3a.TextValue, Nothing, Project.Load.FrictionCoeff)
            ProfileDirty = True
        End If
    End Sub

    ''' <summary>
    ''' Each inertia button edits its own InertiaVals slot: 0 feeds the load mass (cbLoad1), 1 feeds
    ''' field 3 (cbLoad7), 2 feeds the transmission inertia (cbLoad10) and 3 feeds field 2
    ''' (cbLoad6).
    ''' </summary>
    Private Sub btnInertia1_Click(sender As Object, e As EventArgs) Handles btnInertia1.Click
        Dim inertiaform As New InertiaCalc

        inertiaform.InitializeComponents(Project.InertiaVals(0), cbLoad1.SelectedIndex)

        If inertiaform.ShowDialog = DialogResult.OK Then
            Project.InertiaVals(0) = inertiaform.Inertias
            ' The dialog's unit is set on the combo before dividing, so the text box shows the
            ' result in the unit the user chose in the calculator.
            cbLoad1.SelectedIndex = inertiaform.TotalUnit
            Project.Load.Mass = inertiaform.Inertia

            tbLoad1.Text = Project.Load.Mass / cbLoad1.SelectedValue
            ' Disabling the combo locks the unit to the one the calculator used.
            cbLoad1.Enabled = False
            ' A negative result is still stored and displayed; the user only gets a warning.
            If inertiaform.Inertia < 0 Then
                MsgBox("The inertia calculated is negative. This is physically impossible. Please verify that your numbers are correct", MsgBoxStyle.Exclamation, "Negative Inertia")
            End If
            ProfileDirty = True
        End If

    End Sub

    Private Sub btnInertia2_Click(sender As Object, e As EventArgs) Handles btnInertia2.Click
        Dim inertiaform As New InertiaCalc
        inertiaform.InitializeComponents(Project.InertiaVals(1), cbLoad7.SelectedIndex)

        If inertiaform.ShowDialog = DialogResult.OK Then
            Project.InertiaVals(1) = inertiaform.Inertias
            cbLoad7.SelectedIndex = inertiaform.TotalUnit
            Project.SetField(3, inertiaform.Inertia)

            tbLoad7.Text = Project.GetField(3) / cbLoad7.SelectedValue
            cbLoad7.Enabled = False
            If inertiaform.Inertia < 0 Then
                MsgBox("The inertia calculated is negative. This is physically impossible. Please verify that your numbers are correct", MsgBoxStyle.Exclamation, "Negative Inertia")
            End If
            ProfileDirty = True
        End If

    End Sub

    Private Sub btnInertia3_Click(sender As Object, e As EventArgs) Handles btnInertia3.Click
        Dim inertiaform As New InertiaCalc

        inertiaform.InitializeComponents(Project.InertiaVals(2), cbLoad10.SelectedIndex)

        If inertiaform.ShowDialog = DialogResult.OK Then
            Project.InertiaVals(2) = inertiaform.Inertias
            cbLoad10.SelectedIndex = inertiaform.TotalUnit
            Project.Transmission.Inertia = inertiaform.Inertia

            tbLoad10.Text = Project.Transmission.Inertia / cbLoad10.SelectedValue
            cbLoad10.Enabled = False
            If inertiaform.Inertia < 0 Then
                MsgBox("The inertia calculated is negative. This is physically impossible. Please verify that your numbers are correct", MsgBoxStyle.Exclamation, "Negative Inertia")
            End If
            ProfileDirty = True
        End If
    End Sub

    Private Sub btnInertia4_Click(sender As Object, e As EventArgs) Handles btnInertia4.Click
        Dim inertiaform As New InertiaCalc

        inertiaform.InitializeComponents(Project.InertiaVals(3), cbLoad6.SelectedIndex)

        If inertiaform.ShowDialog = DialogResult.OK Then
            Project.InertiaVals(3) = inertiaform.Inertias
            cbLoad6.SelectedIndex = inertiaform.TotalUnit
            Project.SetField(2, inertiaform.Inertia)
            tbLoad6.Text = Project.GetField(2) / cbLoad6.SelectedValue
            cbLoad6.Enabled = False
            If inertiaform.Inertia < 0 Then
                MsgBox("The inertia calculated is negative. This is physically impossible. Please verify that your numbers are correct", MsgBoxStyle.Exclamation, "Negative Inertia")
            End If
            ProfileDirty = True
        End If
    End Sub

    Private Sub btnTranCalc_Click(sender As Object, e As EventArgs) Handles btnTranCalc.Click
        ' The current inertia and torque unit texts and factors are passed in, so the dialog can
        ' work in the units shown on the load page.
        TransForm.InitializeComponents(Project, cbLoad10.Text, cbLoad10.SelectedValue, cbLoad11.Text, cbLoad11.SelectedValue)

        If TransForm.ShowDialog = DialogResult.OK Then
            ' The whole Transmission object is replaced by the dialog's result. Gear ratio and
            ' efficiency are shown unscaled, while inertia and added torque are divided by their
            ' combo factors.
            Project.Transmission = TransForm.Results
            tbLoad9.Text = Project.Transmission.GearRatio
            tbLoad10.Text = Project.Transmission.Inertia / cbLoad10.SelectedValue
            tbLoad11.Text = Project.Transmission.AddTorque / cbLoad11.SelectedValue
            tbLoad12.Text = Project.Transmission.Efficiency
            cbLoad10.Enabled = False
            cbLoad11.Enabled = False
            ProfileDirty = True
        End If

    End Sub
#End Region

    ''' <summary>
    ''' Runs before any later page is shown and can move the user back. Setting SelectedIndex inside
    ''' the handler raises this event again with the new index, and that call repeats the checks for
    ''' the earlier page.
    ''' </summary>
    Private Sub TabControlMain_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControlMain.SelectedIndexChanged
        Dim iMotorSPID As Integer
        ' Tabs 2 to 6 need a valid load and a valid mechanism; on failure the user is sent back to
        ' tab 1. ValidLoad is called a second time to build the message.
        If TabControlMain.SelectedIndex > 1 And TabControlMain.SelectedIndex < 7 Then
            If ValidLoad() <> "" Then
                TabControlMain.SelectedIndex = 1
                MsgBox(ValidLoad() & " does not contain a valid value.", MsgBoxStyle.Critical, "Invalid value")
                Exit Sub
            End If

            If Project.MechValid(Project.MechNumber) <> "" Then
                TabControlMain.SelectedIndex = 1
                MsgBox(Project.MechValid(Project.MechNumber), MsgBoxStyle.Critical, "Invalid value")
                Exit Sub
            End If

        End If

        ' The profile is rebuilt before the point-count check, so load edits are reflected in
        ' ProfileData first.
        If ProfileDirty = True Then UpdateProfile()

        ' Tabs 3 to 6 need at least two profile points.
        If TabControlMain.SelectedIndex > 2 And TabControlMain.SelectedIndex < 7 AndAlso Project.Profile.ProfileData.Count < 2 Then
            TabControlMain.SelectedIndex = 2
            MsgBox("A profile must be entered", MsgBoxStyle.Critical, "Invalid value")
            Exit Sub
        End If

        ' Requirements are recomputed only after inputs change; CalcResultValues clears
        ' ResultsDirty.
        If TabControlMain.SelectedIndex > 2 And TabControlMain.SelectedIndex < 7 And ResultsDirty = True Then
            CalcResultValues()
            RefreshMotorDetailsPage()
        End If

        ' Tabs 4 to 6 need a grid row to be selected; the check runs after recalculation, because
        ' filtering can change the selection.
        If TabControlMain.SelectedIndex > 3 And TabControlMain.SelectedIndex < 7 AndAlso MotorResultDataTable.SelectedRows.Count = 0 Then
            TabControlMain.SelectedIndex = 3
            MsgBox("A motor must be selected", MsgBoxStyle.Critical, "Invalid value")
            Exit Sub
        End If

        Select Case TabControlMain.SelectedIndex
            Case 2 'load profile page
                DisplayUnits()
            Case 3 'Sizing
                If MotorResultDataTable.SelectedRows.Count = 0 Then MotorResultDataTable.ClearSelection()
            Case 4 'motors page
                ' The details combo takes priority over the grid selection. If neither gives a
                ' value, the ID stays 0.
                If Not IsNothing(DetailsMotorComboBox.SelectedValue) Then
                    iMotorSPID = DetailsMotorComboBox.SelectedValue
                ElseIf MotorResultDataTable.SelectedRows.Count = 1 Then
                    iMotorSPID = MotorResultDataTable.SelectedRows(0).Cells(MotorspidColumn.Name).Value
                End If
                ' Details, drives, drive options and torque curve are reloaded only when the motor
                ' differs from Project.MotorSpId, so returning to the tab keeps the current drive
                ' choice.
                If iMotorSPID <> Project.MotorSpId Then
                    RefreshMotorDetails(iMotorSPID)
                    RefreshDrives()
                    MatchDriveOptions(True)
                    RefreshTorqueCurve()
                End If
            Case 5 'Regen Page
                CalculateRegen()
        End Select
    End Sub

    ''' <summary>
    ''' For each motor row in DisplayTable, runs the torque calculation with that motor's inertia,
    ''' writes the required RMS and peak torque and velocity into the row, and then reapplies the
    ''' motor filters.
    ''' </summary>
    Private Sub CalcResultValues()
        Dim MotorInertia As Double
        ' Velocity is computed once here; only the torque depends on each motor.
        Project.Profile.CalculateVelocity()
        For Each row As ServoSizeDBDataSet.DisplayTableRow In Me.ServoSizeDBDataSet.DisplayTable
            ' Mechanism 5 uses the row's coil mass, and rows whose coil mass is not positive skip
            ' the torque calculation.
            If Project.MechNumber = 5 Then
                MotorInertia = row.coilmass
                If MotorInertia > 0 Then Project.Profile.CalculateTorque(MotorInertia, Project, row.motorsp_id)
            Else
                ' With the brake option checked, brake inertia is added before dividing by 10000.
                ' For example, an inertia of 2.5 plus a brake of 0.5 gives 0.0003, and 0.00025
                ' without the brake.
                If ckBrake.Checked Then
                    MotorInertia = (row.inertia + row.brake) / 10000
                Else
                    MotorInertia = (row.inertia) / 10000
                End If
                Project.Profile.CalculateTorque(MotorInertia, Project, row.motorsp_id)
            End If
            row.trmsreq = Project.Profile.RMSTorque
            row.tmaxreq = Project.Profile.MaxTorque
            row.vrmsreq = Project.Profile.RMSVel
            row.vmaxreq = Project.Profile.MaxVel
            ' The inertia ratio is not set for mechanism 5; the flag passed to IRatio is True only
            ' for mechanism 7.
            If Project.MechNumber <> 5 Then row.iratioreq = Project.Profile.IRatio(Project.MechNumber = 7)
        Next
        ' Filtering runs after every row is filled, so filters on required values see current
        ' numbers.
        FilterMotors()
        ResultsDirty = False
    End Sub

End Class
