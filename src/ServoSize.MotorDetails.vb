' Fills the motor detail labels, keeps the drive, voltage and option combos filtered and in step,
' handles the torque-speed chart clicks and axis swap, and passes linear-motor thermal data to
' TemperatureControl. RefreshMotors filters the selected-motor binding from the grid rows selected
' now, then calls RefreshMotorDetails, RefreshDrives and RefreshTorqueCurve in that order. Project
' is the shared state: it holds the motor row and its id, the drive id and part number, and the
' profile, and MechNumber 5 picks the linear path everywhere. The drive and voltage combos sync
' each other through MatchDriveOptions only when the changed combo has focus, so selections set in
' code do not start the sync again.
Partial Public Class ServoSize
    Inherits System.Windows.Forms.Form

    ' Declaration for global use

#Region "Motor Details"

    ''' <summary>
    ''' A SPID of zero or below leaves every label and Project unchanged, which is how an empty
    ''' combo selection is ignored.
    ''' </summary>
    Private Sub RefreshMotorDetails(ByVal SPID As Integer)
        If SPID > 0 Then

            ' Link the current motor to the project
            Project.Motor = ServoSizeDBDataSet.motorspec.FindBymotorsp_id(SPID)
            ' The row and its id are both stored on Project, and every label below reads from
            ' Project.Motor.
            Project.MotorSpId = SPID

            lblMotorVal1.Text = Project.Motor.motorsp_name
            ' motor_voltage is indexed by position with voltage_id minus one, so voltage_id 1
            ' reads the first row, while ipcode on the next line is indexed with its id unchanged.
            lblMotorVal3.Text = ServoSizeDBDataSet.motor_voltage(Project.Motor.voltage_id - 1).voltage_string
            lblMotorVal4.Text = ServoSizeDBDataSet.ipcode(Project.Motor.ipcode_id).ipcode_name
            lblMotorVal5.Text = Project.Motor.output_value & " kW"

            If Not Project.MechNumber = 5 Then
                ' Rotary option
                If ckSeal.Checked = True Then
                    ' oilseal_compensation acts as a percentage. Arithmetic binds tighter than &,
                    ' so torque 10 with compensation 90 shows "9 Nm".
                    lblMotorVal6.Text = Project.Motor.torque * Project.Motor.oilseal_compensation / 100 & " Nm"
                    lblMotorVal7.Text = Project.Motor.max_torque * Project.Motor.oilseal_compensation / 100 & " Nm"
                Else
                    lblMotorVal6.Text = Project.Motor.torque & " Nm"
                    lblMotorVal7.Text = Project.Motor.max_torque & " Nm"
                End If
                lblMotorVal10.Text = Project.Motor.velocity & " RPM"
                lblMotorVal11.Text = Project.Motor.max_velocity & " RPM"
                ' The rotary case shows the torque constant, inertia, power rate and acceleration
                ' rows, and the linear branch hides the same set.
                lblMotorVal12.Visible = True
                lblMotorVal13.Visible = True
                lblMotorVal14.Visible = True
                lblMotorVal15.Visible = True
                lblMotorVal16.Visible = True
                lblAppVal16.Visible = True
                lblMotorTitleInertia.Visible = True
                lblAppVal17.Visible = True
                lblMotorTitleTorC.Visible = True
                lblMotorTitleJRot.Visible = True
                lblMotorTitlePRate.Visible = True
                lblMotorTitleAccel.Visible = True
                lblMotorTitleRatJRot.Visible = True
            Else
                ' Linear option
                lblMotorVal6.Text = Project.Motor.force & " N"
                lblMotorVal7.Text = Project.Motor.max_force & " N"
                lblMotorVal10.Text = Project.Motor.velocity & " m/s"
                lblMotorVal11.Text = Project.Motor.max_velocity & " m/s"
                lblMotorVal12.Visible = False
                lblMotorVal13.Visible = False
                lblMotorVal14.Visible = False
                lblMotorVal15.Visible = False
                lblMotorVal16.Visible = False
                lblAppVal17.Visible = False
                lblMotorTitleInertia.Visible = False
                lblAppVal16.Visible = False
                lblMotorTitleTorC.Visible = False
                lblMotorTitleJRot.Visible = False
                lblMotorTitlePRate.Visible = False
                lblMotorTitleAccel.Visible = False
                lblMotorTitleRatJRot.Visible = False
            End If

            ' These are set for both rotary and linear motors, so labels 12 to 16 still get text
            ' while they are hidden.
            lblMotorVal8.Text = Project.Motor.current & " A"
            lblMotorVal9.Text = Project.Motor.max_current & " A"
            lblMotorVal12.Text = Project.Motor.torque_constant & " Nm/A"
            If ckBrake.Checked = True Then
                ' With a brake, inertia_correct is added before the text is joined: a moment of
                ' 1.2 and a correction of 0.3 show "1.5E-4 kg*m²".
                lblMotorVal13.Text = Project.Motor.moment + Project.Motor.inertia_correct & "E-4 kg*m²"
            Else
                lblMotorVal13.Text = Project.Motor.moment & "E-4 kg*m²"
            End If
            lblMotorVal14.Text = Project.Motor.power_rate & " kW/s"
            lblMotorVal15.Text = Project.Motor.radian & " rad/s²"
            lblMotorVal16.Text = Project.Motor.inertia_allowable
        End If
    End Sub

    ''' <summary>Refreshes the motors shown in the Datagridview and also the details. </summary>
    Private Sub RefreshMotors()

        ' The seed clause lets every selected row append " OR ...", and with nothing selected the
        ' filter matches only id 0. Rows 4 and 7 give "motorsp_id = 0 OR motorsp_id = 4 OR
        ' motorsp_id = 7".
        Dim SQLString As String = "motorsp_id = 0"

        If MotorResultDataTable.SelectedRows.Count > 0 Then
            For Each Row As DataGridViewRow In MotorResultDataTable.SelectedRows
                SQLString = SQLString & " OR motorsp_id = " & Row.Cells(MotorspidColumn.Name).Value
            Next
        End If

        SelectedMotorBindingSource.Filter = SQLString
        ' Mono leaves the bound combo unselected when its list grows; .NET keeps the current motor.
        If DetailsMotorComboBox.SelectedIndex < 0 And DetailsMotorComboBox.Items.Count > 0 Then DetailsMotorComboBox.SelectedIndex = SelectedMotorBindingSource.Position
        ' An unselected combo gives a SelectedValue of Nothing, which converts to 0 and is
        ' skipped. The details run first, so Project.Motor is updated before RefreshDrives and
        ' RefreshTorqueCurve are called.
        RefreshMotorDetails(DetailsMotorComboBox.SelectedValue)
        RefreshDrives()
        Call RefreshTorqueCurve()
    End Sub

#End Region

#Region "Drive Matching"

    ''' <summary> Refreshes both the options, drive and motor options, excluding already ordered motors and drives. </summary>
    Private Sub RefreshOptions()

        Dim SelectedMotorSpId As Integer = DetailsMotorComboBox.SelectedValue
        ' The spec id is mapped to motor_id because the option, shaft and encoder link tables
        ' below are matched on motor_id.
        Dim SelectedMotorId As Integer = ServoSizeDBDataSet.motorspec.FindBymotorsp_id(SelectedMotorSpId).motor_id

        ' Drive Format "VoltageID IFID"
        Dim SqlStringVoltage As String = "voltage_id = 0"
        ' Each filter starts from an id-0 clause so OR terms can be appended without a first-item
        ' case. Repeated ids only repeat a clause and do not change the result.
        Dim SqlStringControl As String = "if_id = 0"

        'Options
        Dim SqlStringOption As String = "option_id = 0"

        'Shaft
        Dim SqlStringShaft As String = "shaft_id = 0"

        'Encoder
        Dim SqlStringEncoder As String = "encoder_id = 0"

        ' Loop trough all available drives
        For Each Row As DataRowView In DetailsDriveComboBox.Items

            Dim Drive As ServoSizeDBDataSet.modelspecRow = Row.Row

            ' The voltage filter collects the voltage of every drive currently listed in the drive
            ' combo.
            SqlStringVoltage = SqlStringVoltage & " OR voltage_id = " & Drive.voltage_id

            ' Every model_if row is scanned once per listed drive, so each interface of each drive
            ' is added to the control filter.
            For Each ModelIf As ServoSizeDBDataSet.model_ifRow In ServoSizeDBDataSet.model_if
                If ModelIf.servo_id = Drive.servo_id Then
                    SqlStringControl = SqlStringControl & " OR if_id = " & ModelIf.if_id
                End If
            Next

        Next

        DriveBindingSourceVoltage.Filter = SqlStringVoltage
        DriveBindingSourceControl.Filter = SqlStringControl

        ' Load options
        For Each motor_option As ServoSizeDBDataSet.motor_optionRow In ServoSizeDBDataSet.motor_option
            If motor_option.motor_id = SelectedMotorId Then
                SqlStringOption = SqlStringOption & " OR option_id = " & motor_option.option_id
            End If
        Next
        For Each motor_shaft As ServoSizeDBDataSet.motor_shaftRow In ServoSizeDBDataSet.motor_shaft
            If motor_shaft.motor_id = SelectedMotorId Then
                SqlStringShaft = SqlStringShaft & " OR shaft_id = " & motor_shaft.shaft_id
            End If
        Next
        For Each motor_encoder As ServoSizeDBDataSet.motor_encoderRow In ServoSizeDBDataSet.motor_encoder
            If motor_encoder.motor_id = SelectedMotorId Then
                SqlStringEncoder = SqlStringEncoder & " OR encoder_id = " & motor_encoder.encoder_id
            End If
        Next

        ' Option, shaft and encoder filters all list only the entries linked to the selected
        ' motor's motor_id.
        MotorBindingSourceOption.Filter = SqlStringOption
        MotorBindingSourceShaft.Filter = SqlStringShaft
        MotorBindingSourceEncoder.Filter = SqlStringEncoder

        If Not Project.MechNumber = 5 Then
            ' Rotary Motor
            MotorBindingSourceEncoder.Filter = SqlStringEncoder
            MotorBindingSourceShaft.Filter = SqlStringShaft
            MotorBindingSourceOption.Filter = SqlStringOption
        Else
            MotorBindingSourceOption.Filter = SqlStringOption
        End If

    End Sub

    ''' <summary> Updates the Filter when the Checkbox is used. </summary>
    Private Sub ckShowStock_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Rebuilds every drive and motor option filter from the current combo contents.
        RefreshOptions()
    End Sub

    ''' <summary> Updates the Drive Voltage and IF when the Drive is changed. </summary>
    Private Sub DetailsDriveComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DetailsDriveComboBox.SelectedIndexChanged

        ' Match the drive options
        Dim id As Integer = 0
        ' A value that does not parse leaves id at 0.
        Integer.TryParse(DetailsDriveComboBox.SelectedValue, id)
        ' With no selection (index -1) the previous DriveSpId is kept.
        If DetailsDriveComboBox.SelectedIndex > -1 Then Project.DriveSpId = id

        ' Only a change made by the user, while this combo has focus, pushes the voltage;
        ' selections set by MatchDriveOptions arrive while the other combo has focus and do not
        ' loop back.
        If DetailsDriveComboBox.Focused Then MatchDriveOptions(True)
        ' The part number follows every change, including those set in code.
        Project.DrivePartNo = DetailsDriveComboBox.Text

    End Sub

    ''' <summary> Updates the Drive when the drive voltage is changed. </summary>
    Private Sub DetailsOption4ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DetailsOption4ComboBox.SelectedIndexChanged
        If DetailsOption4ComboBox.Focused Then MatchDriveOptions(False)
    End Sub

    ''' <summary> Syncronize voltage and drive </summary>
    Private Sub MatchDriveOptions(ByVal IsDrive As Boolean)
        ' True moves the voltage combo to the drive's voltage; False picks a drive that matches
        ' the chosen voltage and shares an interface with the current drive.
        If IsDrive Then

            Dim drive As ServoSizeDBDataSet.modelspecRow
            drive = ServoSizeDBDataSet.modelspec.FindByservosp_id(DetailsDriveComboBox.SelectedValue)

            ' Update Combos
            If Not DetailsDriveComboBox.Items.Count = 0 AndAlso DetailsDriveComboBox.SelectedIndex >= 0 Then
                For Each rowitem As DataRowView In DetailsOption4ComboBox.Items
                    ' The loop does not stop at a match, so if several rows share the voltage, the
                    ' last one is selected.
                    If CType(rowitem.Row, ServoSizeDBDataSet.model_voltageRow).voltage_id = drive.voltage_id Then DetailsOption4ComboBox.SelectedItem = rowitem
                Next


                Call RefreshTorqueCurve()
            End If
        Else

            ' Save options
            Dim MatchingServoIds As New List(Of Integer)
            ' The servo ids that share a control interface (model_if) with the drive selected now.
            Dim selected As ServoSizeDBDataSet.modelspecRow = ServoSizeDBDataSet.modelspec.FindByservosp_id(DetailsDriveComboBox.SelectedValue)
            ' For each interface of the selected drive, every servo on that interface is
            ' collected, the selected one included. Servo 3 on interface 1, which servos 3 and 5
            ' share, gives {3, 5}, and repeats are possible.
            For Each row As ServoSizeDBDataSet.model_ifRow In ServoSizeDBDataSet.model_if
                If row.servo_id = selected.servo_id Then
                    For Each other As ServoSizeDBDataSet.model_ifRow In ServoSizeDBDataSet.model_if
                        If other.if_id = row.if_id Then MatchingServoIds.Add(other.servo_id)
                    Next
                End If
            Next

            ' Update Combos
            For Each rowitem As DataRowView In DetailsDriveComboBox.Items
                Dim drive As ServoSizeDBDataSet.modelspecRow = rowitem.Row

                ' A drive is chosen only if its voltage equals the combo's value and its servo_id
                ' is in the list; the last such row in combo order wins.
                If DetailsOption4ComboBox.SelectedValue = drive.voltage_id Then
                    ' Wenn die Spannung gefunden wurde
                    ' unter den Spannungen, wird nach einer passenden Steuerung gesucht
                    For Each ID As Integer In MatchingServoIds
                        If ID = drive.servo_id Then DetailsDriveComboBox.SelectedItem = rowitem
                    Next
                End If
            Next
            Call RefreshTorqueCurve()
        End If
    End Sub

#End Region

#Region "Chart Events"

    Private Sub TorqueSpeedChart_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TorqueSpeedChart.MouseClick

        ' Hit testing at the click point tells a legend click apart from a click on the plot.
        Dim Res As DataVisualization.Charting.HitTestResult = TorqueSpeedChart.HitTest(e.X, e.Y)

        If Res.ChartElementType = DataVisualization.Charting.ChartElementType.LegendItem Then

            If Res.Series.Name = "Profile Path" Then
                ' Abs(width - 1) toggles between 1 and 0, so clicking the legend entry shows or
                ' hides the profile path. A width of 3 would become 2.
                TorqueSpeedChart.Series("Profile Path").BorderWidth = Math.Abs(TorqueSpeedChart.Series("Profile Path").BorderWidth - 1)
            End If

        End If

    End Sub

    ' Axis Switch Routine
    Private Sub btnAxisSwap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAxisSwap.Click
        ' FlipAxis records the current orientation. Running both swaps again restores the original
        ' chart.
        FlipAxis = Not FlipAxis
        Call SwitchAxis()
        Call SwitchValues()
    End Sub

    Private Sub SwitchAxis()

        Dim xAxis As DataVisualization.Charting.Axis = TorqueSpeedChart.ChartAreas(0).AxisX
        Dim yAxis As DataVisualization.Charting.Axis = TorqueSpeedChart.ChartAreas(0).AxisY
        ' The whole axis objects are exchanged, so titles and scale settings move with the values
        ' swapped below.
        TorqueSpeedChart.ChartAreas(0).AxisY = xAxis
        TorqueSpeedChart.ChartAreas(0).AxisX = yAxis

    End Sub

    Private Sub SwitchValues()

        Dim oldY, oldX As Double

        For Each Serie As DataVisualization.Charting.Series In TorqueSpeedChart.Series
            For Each Point As DataVisualization.Charting.DataPoint In Serie.Points

                ' Intercange value 
                oldX = Point.XValue
                ' Only the first Y value of each point is exchanged; any further Y values stay as
                ' they are.
                oldY = Point.YValues(0)

                Point.XValue = oldY
                Point.YValues(0) = oldX
            Next
        Next

    End Sub

#End Region

#Region "Temperature Control"

    Private Sub SetLinearInformation(ByVal MotorSPID As Integer)

        ' Insert new temperaturecontrol
        Dim SelectedMotor As ServoSizeDBDataSet.motorspecRow = ServoSizeDBDataSet.motorspec.FindBymotorsp_id(MotorSPID)
        ' A limit of zero or below skips the whole computation, and TemperatureControl then
        ' receives nothing.
        Dim thermal_Limit As Double = SelectedMotor.thermal_allowable

        ' Thermal values are computed only for the linear mechanism and only when the motor row
        ' was found.
        If Project.MechNumber = 5 And Not IsNothing(SelectedMotor) Then

            If thermal_Limit > 0 Then

                ' CoilType stays -1 for any disp_id other than 100 to 103.
                Dim CoilType As Integer = -1
                Dim CoilResistance As Double = SelectedMotor.coil_resistance
                Dim maxhsr As Double = SelectedMotor.max_hsr
                Dim Ambient As Double = 1

                ' Config Thermal
                If SelectedMotor.disp_id = 100 Then
                    ' The codes do not follow disp_id order: 100 gives 0, 101 gives 3, 102 gives 2
                    ' and 103 gives 1.
                    CoilType = 0
                ElseIf SelectedMotor.disp_id = 101 Then
                    CoilType = 3
                ElseIf SelectedMotor.disp_id = 102 Then
                    CoilType = 2
                ElseIf SelectedMotor.disp_id = 103 Then
                    CoilType = 1
                End If

                ' Calculate average Velocity from profilData linear
                Dim AvgVelocity As Double = 0
                Dim LastTime As Double = 0

                For Each item As StructuresModule.ProfileDataStruct In Project.Profile.AngularData
                    ' A time-weighted mean of absolute velocity, with the first interval measured
                    ' from time 0. Samples (t 1, v 1) and (t 3, v 0.5) sum to 1 + 1 = 2, and
                    ' dividing by 3 gives 0.667.
                    AvgVelocity = AvgVelocity + Math.Abs(item.Velocity * (item.Time - LastTime))
                    LastTime = item.Time
                Next
                AvgVelocity = AvgVelocity / Project.Profile.AngularData.Last.Time

                If AvgVelocity > 2 Then AvgVelocity = 2
                ' The value is capped at 2 and rounded to a 0.5 step to match the speed key of
                ' ThermalFunction. 0.667 becomes 0.5; Math.Round rounds halves to even, so 0.75
                ' gives 1.0 and 1.25 also gives 1.0.
                AvgVelocity = (Math.Round(AvgVelocity * 2)) / 2


                ' ###############################################
                ' Calculate Thermal Factor depending on Geometry
                ' ###############################################

                Dim ThermalFunction = ServoSizeDBDataSet.ThermalFunction.FindBymotorsp_idspeed(MotorSPID, CSng(AvgVelocity))
                ' Surface and coupling are sent as one two-element array in that order.
                Dim SurfaceCoefs() As Double = {ThermalFunction.surface, ThermalFunction.coupling}

                ' #################
                ' Call ThermalClimb
                ' #################

                ' Load X and rth values
                Dim RThermal() As Double = {ThermalFunction.x2, ThermalFunction.x, ThermalFunction.rth0}

                ' ##############################################
                ' Calculate Temperature raise from M- rms values
                ' ##############################################

                ' Load Factor
                Dim SelectedCoefficient = ServoSizeDBDataSet.CurrentFunction.FindBymotorsp_id(MotorSPID)
                ' Coefficients are ordered squared, linear, constant, the same order as RThermal.
                Dim CurrentCoefs() As Double = {SelectedCoefficient.x2, SelectedCoefficient.x, SelectedCoefficient.c}

                Dim IRmsSquared As Double
                ' Ambient is fixed at 1 here, so this is a quadratic in MaxTorque, scaled by
                ' RMS/Max and squared. Example: x2 0.01, x 0.5, c 0.2, Max 10, RMS 5 gives (1 + 5
                ' + 0.2) * 0.5 = 3.1, and IRmsSquared = 9.61. A MaxTorque of 0 divides by zero.
                IRmsSquared = (((CurrentCoefs(0) * (Ambient * Project.Profile.MaxTorque) ^ 2 + CurrentCoefs(1) * (Ambient * Project.Profile.MaxTorque)) + CurrentCoefs(2)) * (Project.Profile.RMSTorque / Project.Profile.MaxTorque)) ^ 2

                ' #################
                ' Call WindingRise
                ' #################

                ' Load Values for Windingrise
                Dim CoefRes1 = ServoSizeDBDataSet.WindingRise.FindBymotorsp_idmaterial_id(MotorSPID, 1)
                Dim CoefRes2 = ServoSizeDBDataSet.WindingRise.FindBymotorsp_idmaterial_id(MotorSPID, 2)
                ' Material ids 1 and 2 give two sets of six winding-rise coefficients, and Coef1
                ' always comes from material 1.
                Dim Coef1() As Double = {CoefRes1.coef1, CoefRes1.coef2, CoefRes1.coef3, CoefRes1.coef4, CoefRes1.coef5, CoefRes1.coef6}
                Dim Coef2() As Double = {CoefRes2.coef1, CoefRes2.coef2, CoefRes2.coef3, CoefRes2.coef4, CoefRes2.coef5, CoefRes2.coef6}

                ' ########################################
                '   Send Data to Temperature Control
                ' ########################################
                TemperatureControl.SetValues(CoilType, SurfaceCoefs, RThermal, CurrentCoefs, IRmsSquared, CoilResistance, Coef1, Coef2, maxhsr, thermal_Limit)
            End If
        End If
    End Sub

#End Region

End Class
