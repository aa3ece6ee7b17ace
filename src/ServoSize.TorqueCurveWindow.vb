' Refreshes the sizing form's torque charts and result labels, keeps the window title, saved
' window geometry and user contact fields in step with the project, and handles the form's closing
' and disposal. RefreshTorqueCurve reads the selected motor and voltage, writes the motor's rotor
' value into Project.JRotation, plots the profile against time, and draws the motor's torque–speed
' envelopes from the matching torque_data row together with the profile's RMS and peak points. The
' text box handlers copy typed text into Project.UserData and set FormDirty, which TitleChange
' shows as a trailing asterisk. FillUserDataFields works in the other direction, and the Focused
' checks in the handlers stop that fill from marking the project as changed. The resize and
' location handlers store the window's size, state and position in My.Settings.
Option Explicit On
Imports System.ComponentModel
Imports System.Data.OleDb
Imports System.Deployment.Application
Imports Microsoft.VisualBasic.CallType
Imports System.IO

Partial Public Class ServoSize
    Inherits System.Windows.Forms.Form

#Region "Form Controls"

    ''' <summary>
    ''' Rebuilds both charts from the current profile and the motor picked in the details tab. Every
    ''' series is emptied and the no-data label is shown before any check, so if there is no
    ''' profile, the profile has fewer than two points, or no motor is selected, the charts stay
    ''' empty and the label stays visible.
    ''' </summary>
    Private Sub RefreshTorqueCurve()
        Dim MotorID As Integer = DetailsMotorComboBox.SelectedValue
        Dim VoltageID As Integer = DetailsOption4ComboBox.SelectedValue

        TorqueProfileChart.Series("Velocity").Points.Clear()
        TorqueProfileChart.Series("Total").Points.Clear()
        TorqueSpeedChart.Series("Intermittent").Points.Clear()
        TorqueSpeedChart.Series("Continuous").Points.Clear()
        TorqueSpeedChart.Series("RMS Values").Points.Clear()
        TorqueSpeedChart.Series("Peak Values").Points.Clear()
        TorqueSpeedChart.Series("Profile Path").Points.Clear()
        TorqueSpeedChart.Series("Derating").Points.Clear()
        lblNoTData.Visible = True

        If Not IsNothing(Project.Profile.ProfileData) AndAlso Project.Profile.ProfileData.Count > 1 AndAlso MotorID > 0 Then

            ' fill the rotor value for the new series
            Dim SelectedMotor As ServoSizeDBDataSet.motorspecRow = ServoSizeDBDataSet.motorspec.FindBymotorsp_id(MotorID)

            ' The same field holds a mass for the linear mechanism and a rotor moment for the
            ' others. For a rotary motor with the brake ticked, moment 1.5 and inertia_correct 0.3
            ' give (1.5 + 0.3) / 10000 = 0.00018. Without the brake the result is 1.5 / 10000.
            If Project.MechNumber = 5 Then  ' MEC005 (Linear)
                Project.JRotation = SelectedMotor.coil_mass 'kg
            Else
                If ckBrake.Checked Then
                    Project.JRotation = (SelectedMotor.moment + SelectedMotor.inertia_correct) / 10000
                Else
                    Project.JRotation = SelectedMotor.moment / 10000
                End If
            End If

            ' Each profile sample adds one point to the Total series and one to the Velocity
            ' series. This keeps chart point indices equal to profile indices, which
            ' TorqueProfileChart_MouseMove relies on when it looks up Torque(pointNum).
            For i As Integer = 0 To Project.Profile.ProfileData.Count - 1

                TorqueProfileChart.Series("Total").Points.AddXY(Project.Profile.ProfileData(i).Time, Project.Profile.Torque(i).Total)

                TorqueProfileChart.Series("Velocity").Points.AddXY(Project.Profile.ProfileData(i).Time, Project.Profile.ProfileData(i).Velocity)

            Next

            ' The envelopes are drawn only when a voltage is selected and a torque_data row
            ' matches both the motor and the voltage. If several rows match, each match clears the
            ' series and redraws them, so the last matching row is the one left on the chart.
            If VoltageID > 0 Then
                For r As Integer = 0 To ServoSizeDBDataSet.torque_data.Count - 1
                    If (ServoSizeDBDataSet.torque_data.Item(r).Motorsp_id = MotorID And ServoSizeDBDataSet.torque_data.Item(r).VoltageID = VoltageID) Then

                        TorqueSpeedChart.Series("Intermittent").Points.Clear()
                        TorqueSpeedChart.Series("Continuous").Points.Clear()
                        TorqueSpeedChart.Series("RMS Values").Points.Clear()
                        TorqueSpeedChart.Series("Peak Values").Points.Clear()
                        TorqueSpeedChart.Series("Derating").Points.Clear()

                        ' oilseal_compensation is stored as a percentage. For example, 90 becomes
                        ' 0.9, and every Derating torque is that fraction of the matching envelope
                        ' torque.
                        Dim OilSealFactor = SelectedMotor.oilseal_compensation / 100

                        ' Torque is on X and speed is on Y. Every torque value is multiplied by
                        ' the number of motors. With PAT = 3 and two motors, the second point sits
                        ' at torque 6 and max_velocity. The intermittent curve runs from zero
                        ' torque at maximum speed, across to PKT at PKS, and down to PST at zero
                        ' speed.
                        TorqueSpeedChart.Series("Intermittent").Points.AddXY(0, SelectedMotor.max_velocity)
                        TorqueSpeedChart.Series("Intermittent").Points.AddXY(ServoSizeDBDataSet.torque_data.Item(r).PAT * Project.MotorData(0).NumberOfMotors, SelectedMotor.max_velocity)
                        TorqueSpeedChart.Series("Intermittent").Points.AddXY(ServoSizeDBDataSet.torque_data.Item(r).PKT * Project.MotorData(0).NumberOfMotors, ServoSizeDBDataSet.torque_data.Item(r).PKS)
                        TorqueSpeedChart.Series("Intermittent").Points.AddXY(ServoSizeDBDataSet.torque_data.Item(r).PST * Project.MotorData(0).NumberOfMotors, 0)

                        ' The continuous curve has the same shape, built from the R-prefixed
                        ' columns, and it tops out at MaxS rather than max_velocity.
                        TorqueSpeedChart.Series("Continuous").Points.AddXY(0, ServoSizeDBDataSet.torque_data.Item(r).MaxS)
                        TorqueSpeedChart.Series("Continuous").Points.AddXY(ServoSizeDBDataSet.torque_data.Item(r).RAT * Project.MotorData(0).NumberOfMotors, ServoSizeDBDataSet.torque_data.Item(r).MaxS)
                        TorqueSpeedChart.Series("Continuous").Points.AddXY(ServoSizeDBDataSet.torque_data.Item(r).RKT * Project.MotorData(0).NumberOfMotors, ServoSizeDBDataSet.torque_data.Item(r).RKS)
                        TorqueSpeedChart.Series("Continuous").Points.AddXY(ServoSizeDBDataSet.torque_data.Item(r).RST * Project.MotorData(0).NumberOfMotors, 0)

                        ' The derated outline goes up the scaled continuous curve (RST, RKT, RAT)
                        ' and then back down the scaled intermittent curve (PAT, PKT, PST). Its
                        ' top edge stays at MaxS, even for the PAT point. With RST = 10, one motor
                        ' and a factor of 0.9, the first point is (9, 0).
                        TorqueSpeedChart.Series("Derating").Points.AddXY(OilSealFactor * ServoSizeDBDataSet.torque_data.Item(r).RST * Project.MotorData(0).NumberOfMotors, 0)
                        TorqueSpeedChart.Series("Derating").Points.AddXY(OilSealFactor * ServoSizeDBDataSet.torque_data.Item(r).RKT * Project.MotorData(0).NumberOfMotors, ServoSizeDBDataSet.torque_data.Item(r).RKS)

                        TorqueSpeedChart.Series("Derating").Points.AddXY(OilSealFactor * ServoSizeDBDataSet.torque_data.Item(r).RAT * Project.MotorData(0).NumberOfMotors, ServoSizeDBDataSet.torque_data.Item(r).MaxS)
                        TorqueSpeedChart.Series("Derating").Points.AddXY(OilSealFactor * ServoSizeDBDataSet.torque_data.Item(r).PAT * Project.MotorData(0).NumberOfMotors, ServoSizeDBDataSet.torque_data.Item(r).MaxS)

                        TorqueSpeedChart.Series("Derating").Points.AddXY(OilSealFactor * ServoSizeDBDataSet.torque_data.Item(r).PKT * Project.MotorData(0).NumberOfMotors, ServoSizeDBDataSet.torque_data.Item(r).PKS)
                        TorqueSpeedChart.Series("Derating").Points.AddXY(OilSealFactor * ServoSizeDBDataSet.torque_data.Item(r).PST * Project.MotorData(0).NumberOfMotors, 0)

                        ' The label is hidden only when a matching row was actually plotted.
                        lblNoTData.Visible = False

                    End If
                Next
            End If

            ' These single points place the profile's operating values on the same torque–speed
            ' axes as the envelopes.
            TorqueSpeedChart.Series("RMS Values").Points.AddXY(Project.Profile.RMSTorque, Project.Profile.RMSVel)
            TorqueSpeedChart.Series("Peak Values").Points.AddXY(Project.Profile.MaxTorque, Project.Profile.MaxVel)

            ' The linear mechanism shows force and linear speed to four significant figures.
            ' Otherwise torque is shown to three, so 12.345 prints as "12.3", and speed in RPM is
            ' shown to four.
            If Project.MechNumber = 5 Then  ' MEC005 (Linear)
                lblAppVal6.Text = Project.Profile.RMSTorque.ToString("G4") & " N"
                lblAppVal7.Text = Project.Profile.MaxTorque.ToString("G4") & " N"

                lblAppVal10.Text = Project.Profile.RMSVel.ToString("G4") & " m/s"
                lblAppVal11.Text = Project.Profile.MaxVel.ToString("G4") & " m/s"
            Else

                lblAppVal6.Text = Project.Profile.RMSTorque.ToString("G3") & " Nm"
                lblAppVal7.Text = Project.Profile.MaxTorque.ToString("G3") & " Nm"

                lblAppVal10.Text = Project.Profile.RMSVel.ToString("G4") & " RPM"
                lblAppVal11.Text = Project.Profile.MaxVel.ToString("G4") & " RPM"

                ' IRatio receives True only when MechNumber is 7. Labels 16 and 17 are written
                ' only in this rotary branch, so in linear mode they keep whatever text they last
                ' had.
                lblAppVal16.Text = Project.Profile.IRatio(Project.MechNumber = 7).ToString("G3")

                ' The displayed value is the rotor value stored above multiplied by the same
                ' IRatio result shown in label 16.
                lblAppVal17.Text = (Project.JRotation * Project.Profile.IRatio(Project.MechNumber = 7)).ToString("G3") & " kg*m²"

            End If

            ' The left pane is widened so that it is at least as wide as the three labels plus 30
            ' pixels. The tab's background image is dropped before the splitter moves.
            If SplitContainer2.SplitterDistance < (lblMotorTitleRatJRot.Width + lblMotorVal16.Width + lblAppVal16.Width + 30) Then
                tpDetail.BackgroundImage = Nothing
                SplitContainer2.SplitterDistance = (lblMotorTitleRatJRot.Width + lblMotorVal16.Width + lblAppVal16.Width + 30)
            End If

            ' The axes are pinned at zero so the charts start at the origin whatever values the
            ' profile holds.
            TorqueProfileChart.ChartAreas(0).AxisX.Minimum = 0 'Zero
            TorqueSpeedChart.ChartAreas(0).AxisX.Minimum = 0
            TorqueSpeedChart.ChartAreas(0).AxisY.Minimum = 0

            TorqueProfileChart.ChartAreas(0).CursorX.Position = 0
            ' SwitchValues is called last, after every series and axis has been set, and only when
            ' FlipAxis is True.
            If FlipAxis Then
                SwitchValues()
            End If

        End If
    End Sub

    ''' <summary>
    ''' The asterisk after the file name marks unsaved changes, following FormDirty.
    ''' </summary>
    Private Sub TitleChange()
        If FormDirty Then
            Me.Text = "Ixbeza SigmaSelect™ - " & Project.FileName & "*"
        Else
            Me.Text = "Ixbeza SigmaSelect™ - " & Project.FileName
        End If

    End Sub

    ''' <summary>
    ''' Clears the background image of whichever tab page is showing when a resize starts. Tab index
    ''' 2 has nothing to clear.
    ''' </summary>
    Private Sub ServoSize_ResizeBegin(sender As Object, e As System.EventArgs) Handles Me.ResizeBegin
        If Me.TabControlMain.SelectedIndex = 0 Then


            Me.tpIntro.BackgroundImage = Nothing
        ElseIf Me.TabControlMain.SelectedIndex = 1 Then

            Me.LoadPanel.BackgroundImage = Nothing

        ElseIf Me.TabControlMain.SelectedIndex = 2 Then

            '' only mechanism left
        ElseIf Me.TabControlMain.SelectedIndex = 3 Then
            Me.tpResult.BackgroundImage = Nothing

        ElseIf Me.TabControlMain.SelectedIndex = 4 Then
            Me.tpDetail.BackgroundImage = Nothing

        ElseIf Me.TabControlMain.SelectedIndex = 5 Then
            Me.tpReg.BackgroundImage = Nothing

        End If

    End Sub

    Private Sub ServoSize_ResizeEnd(sender As Object, e As System.EventArgs) Handles Me.ResizeEnd

    End Sub

    ''' <summary>
    ''' The font size is the smaller of width/100 and height/30. At 800 × 300 this gives min(8, 10)
    ''' = 8. The panel image is held aside during the font changes and then put back.
    ''' </summary>
    Private Sub SplitContainerLoadBottom_Resize(sender As Object, e As System.EventArgs) Handles SplitContainerLoadBottom.Resize
        Dim tempimg As Bitmap = Me.LoadPanel.BackgroundImage
        Me.LoadPanel.BackgroundImage = Nothing
        Dim NewFontSize As Single
        If Me.SplitContainerLoadBottom.Width / 100 < Me.SplitContainerLoadBottom.Height / 30 Then
            NewFontSize = Me.SplitContainerLoadBottom.Width / 100

        Else
            NewFontSize = Me.SplitContainerLoadBottom.Height / 30
        End If
        Me.SplitContainerLoadBottom.Font = New Font(Me.SplitContainerLoadBottom.Font.FontFamily, NewFontSize)
        Me.lblLoadProp.Font = New Font(Me.SplitContainerLoadBottom.Font.FontFamily, NewFontSize, System.Drawing.FontStyle.Bold)
        Me.lblMechProp.Font = New Font(Me.SplitContainerLoadBottom.Font.FontFamily, NewFontSize, System.Drawing.FontStyle.Bold)
        Me.lblTranProp.Font = New Font(Me.SplitContainerLoadBottom.Font.FontFamily, NewFontSize, System.Drawing.FontStyle.Bold)
        Me.lblCounterProp.Font = New Font(Me.SplitContainerLoadBottom.Font.FontFamily, NewFontSize, System.Drawing.FontStyle.Bold)
        Me.LoadPanel.BackgroundImage = tempimg
    End Sub

    ''' <summary>
    ''' Size is saved only while the form is visible and only for positive dimensions. The window
    ''' state is not saved when minimized, so the form is never stored in a minimized state.
    ''' </summary>
    Private Sub ServoSize_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        If Me.Visible Then
            If Me.Width > 0 Then
                My.Settings.Width = Me.Width
            End If
            If Me.Height > 0 Then
                My.Settings.Height = Me.Height
            End If
            If Me.WindowState <> FormWindowState.Minimized Then
                My.Settings.WindowState = Me.WindowState
            End If
        End If
    End Sub

    ''' <summary>
    ''' Position is saved only when the form is both visible and created.
    ''' </summary>
    Private Sub ServoSize_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.LocationChanged
        If Me.Visible And Me.Created Then ' Mono moves a visible form while it creates its handle, before Load
            My.Settings.X = Me.Location.X
            My.Settings.y = Me.Location.Y
        End If
    End Sub

    ''' <summary>
    ''' Copies every stored user and customer field into its text box. Because these boxes are
    ''' normally unfocused while being filled, their TextChanged handlers skip the write-back.
    ''' </summary>
    Private Sub FillUserDataFields()
        tbCompany.Text = Project.UserData.Company
        tbAddress.Text = Project.UserData.Address
        tbName.Text = Project.UserData.Name
        tbTelephone.Text = Project.UserData.Telephone
        tbEmail.Text = Project.UserData.Email
        tbCustomer.Text = Project.UserData.Customer
        tbCCompany.Text = Project.UserData.CCompany
        tbCAddress.Text = Project.UserData.CAddress
        tbCTelephone.Text = Project.UserData.CTelephone
        tbCEmail.Text = Project.UserData.CEmail
        tbNotes.Text = Project.UserData.Notes
        tbProject.Text = Project.UserData.Project
    End Sub

    ''' <summary>
    ''' The Focused test separates typing from programmatic fills. This handler, and the address,
    ''' name, telephone and email handlers below, also save the value to My.Settings, so it carries
    ''' over to new projects. The customer, notes and project fields go only into the project.
    ''' </summary>
    Private Sub tbCompany_TextChanged(sender As Object, e As System.EventArgs) Handles tbCompany.TextChanged
        If tbCompany.Focused Then
            My.Settings.Company = tbCompany.Text
            Project.UserData.Company = tbCompany.Text
            FormDirty = True
        End If
    End Sub

    Private Sub tbAddress_TextChanged(sender As Object, e As System.EventArgs) Handles tbAddress.TextChanged
        If tbAddress.Focused Then
            My.Settings.Address = tbAddress.Text
            Project.UserData.Address = tbAddress.Text
            FormDirty = True
        End If
    End Sub

    Private Sub tbName_TextChanged(sender As Object, e As System.EventArgs) Handles tbName.TextChanged
        If tbName.Focused Then
            My.Settings.Name = tbName.Text
            Project.UserData.Name = tbName.Text
            FormDirty = True
        End If
    End Sub

    Private Sub tbTelephone_TextChanged(sender As Object, e As System.EventArgs) Handles tbTelephone.TextChanged
        If tbTelephone.Focused Then
            My.Settings.Telephone = tbTelephone.Text
            Project.UserData.Telephone = tbTelephone.Text
            FormDirty = True
        End If
    End Sub

    Private Sub tbEmail_TextChanged(sender As Object, e As System.EventArgs) Handles tbEmail.TextChanged
        If tbEmail.Focused Then
            My.Settings.Email = tbEmail.Text
            Project.UserData.Email = tbEmail.Text
            FormDirty = True
        End If
    End Sub

    Private Sub tbNotes_TextChanged(sender As Object, e As System.EventArgs) Handles tbNotes.TextChanged
        If tbNotes.Focused Then
            Project.UserData.Notes = tbNotes.Text
            FormDirty = True
        End If
    End Sub

    Private Sub tbCustomer_TextChanged(sender As Object, e As System.EventArgs) Handles tbCustomer.TextChanged
        If tbCustomer.Focused Then
            Project.UserData.Customer = tbCustomer.Text
            FormDirty = True
        End If
    End Sub

    Private Sub tbProject_TextChanged(sender As Object, e As System.EventArgs) Handles tbProject.TextChanged
        If tbProject.Focused Then
            Project.UserData.Project = tbProject.Text
            FormDirty = True
        End If
    End Sub

    Private Sub tbCCompany_TextChanged(sender As Object, e As System.EventArgs) Handles tbCCompany.TextChanged
        If tbCCompany.Focused Then
            Project.UserData.CCompany = tbCCompany.Text
            FormDirty = True
        End If
    End Sub

    Private Sub tbCAddress_TextChanged(sender As Object, e As System.EventArgs) Handles tbCAddress.TextChanged
        If tbCAddress.Focused Then
            Project.UserData.CAddress = tbCAddress.Text
            FormDirty = True
        End If
    End Sub

    Private Sub tbCTelephone_TextChanged(sender As Object, e As System.EventArgs) Handles tbCTelephone.TextChanged
        If tbCTelephone.Focused Then
            Project.UserData.CTelephone = tbCTelephone.Text
            FormDirty = True
        End If
    End Sub

    Private Sub tbCEmail_TextChanged(sender As Object, e As System.EventArgs) Handles tbCEmail.TextChanged
        If tbCEmail.Focused Then
            Project.UserData.CEmail = tbCEmail.Text
            FormDirty = True
        End If
    End Sub

    ''' <summary>
    ''' Closing is cancelled whenever SaveCloseDialog returns False.
    ''' </summary>
    Private Sub ServoSize_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        e.Cancel = Not SaveCloseDialog()
    End Sub

    ''' <summary>
    ''' Moves the vertical cursor to the mouse's X position in data units, then lists the torque
    ''' components of the nearest point in the chart's first series. The unit changes to N for the
    ''' linear mechanism.
    ''' </summary>
    Private Sub TorqueProfileChart_MouseMove(sender As Object, e As MouseEventArgs) Handles TorqueProfileChart.MouseMove
        TorqueProfileChart.ChartAreas(0).CursorX.Position = TorqueProfileChart.ChartAreas(0).AxisX.PixelPositionToValue(e.X)
        Dim unit As String = " Nm"
        If Project.MechNumber = 5 Then
            unit = " N"
        End If
        Dim pointNum As Integer = FindNearestPoint(TorqueProfileChart.ChartAreas(0).CursorX.Position, TorqueProfileChart.Series(0))
        ' The Gearbox line is added only when that component is nonzero, so profiles without a
        ' gearbox show one line fewer.
        tbTBreakdown.Text = "Total: " & Project.Profile.Torque(pointNum).Total.ToString("G5") & unit _
        & vbCrLf & "Load: " & Project.Profile.Torque(pointNum).LoadInertia.ToString("G5") & unit _
        & vbCrLf & "Mechanism: " & Project.Profile.Torque(pointNum).MechInertia.ToString("G5") & unit _
        & vbCrLf & "Rotor: " & Project.Profile.Torque(pointNum).RotorInertia.ToString("G5") & unit _
        & vbCrLf & "Transmission: " & Project.Profile.Torque(pointNum).TransInertia.ToString("G5") & unit _
        & vbCrLf & "Friction: " & Project.Profile.Torque(pointNum).Friction.ToString("G5") & unit _
        & vbCrLf & "Gravity: " & Project.Profile.Torque(pointNum).Gravity.ToString("G5") & unit _
        & vbCrLf & "External: " & Project.Profile.Torque(pointNum).External.ToString("G5") & unit _
        & If(Project.Profile.Torque(pointNum).GearboxInertia = 0, "", vbCrLf & "Gearbox: " & Project.Profile.Torque(pointNum).GearboxInertia.ToString("G5") + unit)
    End Sub

#End Region

    ''' <summary>
    ''' Clicking the label shows fixed advisory text about gearmotor heating in an information box.
    ''' </summary>
    Private Sub lblGearMotorDisclaimer_MouseClick(sender As Object, e As MouseEventArgs) Handles lblGearMotorDisclaimer.MouseClick


        MessageBox.Show("During operation of gearmotors, losses due to inefficiencies of the gearing mechanism are generated. The losses vary as the conditions for gearmotor torque and speed change. Temperature rise can vary based on the mechanical inefficiencies And the heat dissipation conditions. For heat dissipation conditions, check the gear and motor temperatures with the actual equipment. If operating temperatures are too high, implement the following measures." & vbCrLf & vbCrLf & " • Decrease the load ratio." & vbCrLf & " • Change the heat dissipation conditions." & vbCrLf & " • Use forced-air cooling for the motor with a cooling fan or other means." & vbCrLf & " • Please refer to 'Sigma-7 Gearmotor Temperature Test Data' (document number PN.GearMotors.01) on ixbeza.com for temperature test data.", "Additional Information Regarding Gearmotors", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form's Dispose still runs if disposing the
        ' components collection throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
