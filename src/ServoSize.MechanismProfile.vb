Imports System.Threading
Imports System.Net.Sockets
Imports System.Net
Imports PdfSharp.Pdf
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf.Advanced
Imports PdfSharp.Fonts
Imports System.Text
Imports System.IO
Imports System.Deployment
Imports System.Windows.Forms.DataVisualization.Charting


Partial Public Class ServoSize
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stores the descending counter force in base units when focus leaves the box; cbCounter3's
    ''' handler recomputes it when only the unit changes.
    ''' </summary>
    Private Sub tbCounter3_Leave(sender As Object, e As EventArgs) Handles tbCounter3.Leave
        Dim val As Double = tbCounter3.TextValue
        Project.Counter.Descending = val * cbCounter3.SelectedValue
        ProfileDirty = True
    End Sub

    Private Sub cbCounter1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbCounter1.SelectedIndexChanged
        Dim val As Double = tbCounter1.TextValue
        ' Counterweight mass takes the absolute value, so a typed sign is dropped; the two counter
        ' forces keep theirs.
        Project.Counter.Mass = Math.Abs(val) * cbCounter1.SelectedValue
        ' UpdateProfile clears this flag after it recalculates the profile.
        ProfileDirty = True
    End Sub

    Private Sub cbCounter2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbCounter2.SelectedIndexChanged
        Dim val As Double = tbCounter2.TextValue
        Project.Counter.Ascending = val * cbCounter2.SelectedValue
        ProfileDirty = True
    End Sub

    Private Sub cbCounter3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbCounter3.SelectedIndexChanged
        Dim val As Double = tbCounter3.TextValue
        Project.Counter.Descending = val * cbCounter3.SelectedValue
        ProfileDirty = True
    End Sub

    ''' <summary>
    ''' Reconfigures the form for Project.MechNumber: selects it in cbMechanism, marks results and
    ''' profile dirty and, only while the form is visible, lays out the load panel. Number 6 gets
    ''' the rotating layout, 5 the linear motor, 4 the feeder and 7 the crank. Any other number gets
    ''' the common layout, whose diagram and captions are set for 0 to 3. FillMechFields runs last,
    ''' so the fields are filled under the captions and unit filters just set.
    ''' </summary>
    Private Sub MechanismChange()
        LoadPanel.BackgroundImage = Nothing
        ' cbMechanism_SelectedIndexChanged writes MechNumber back only when it differs, so this
        ' selection leaves it as it is.
        cbMechanism.SelectedIndex = Project.MechNumber
        ResultsDirty = True
        ProfileDirty = True

        If Not Me.Visible Then
            Exit Sub
        End If

        If Project.MechNumber = 6 Then
            SetLoadToRotation()
            ' The counterweight is removed for the rotating and feeder layouts only.
            RemoveCounterWeight()
        ElseIf Project.MechNumber = 5 Then
            SetLoadToLinear()
        ElseIf Project.MechNumber = 4 Then
            SetLoadToFeeder()
            RemoveCounterWeight()
        ElseIf Project.MechNumber = 7 Then
            SetLoadToCrank()
        Else
            SetLoadToCommon()
        End If
        FillMechFields()
    End Sub

    Private Sub cbMechanism_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbMechanism.SelectedIndexChanged
        ' Comparing first means that a selection made by MechanismChange writes nothing back.
        If (Not (Project.MechNumber = cbMechanism.SelectedIndex)) Then
            Project.MechNumber = cbMechanism.SelectedIndex
        End If
    End Sub

    ''' <summary>
    ''' Switches the form to a linear motor: force and m/s replace torque and RPM in captions,
    ''' column headers and chart titles. The transmission panel, rows 7 and 8, and the
    ''' inertia-ratio, series, brake and seal controls are hidden.
    ''' </summary>
    Private Sub SetMotorLinear()
        tlpTransmission.Visible = False
        tlpTransmission.Enabled = False
        tlpMechanism.Visible = True
        tlpMechanism.Enabled = True
        btnForceMarginInfo.Visible = True
        btnEffInfo.Visible = False

        lblLoad7.Visible = False
        tbLoad7.Visible = False
        tbLoad7.Enabled = False
        cbLoad7.Visible = False
        cbLoad7.Enabled = False

        lblLoad8.Visible = False
        tbLoad8.Visible = False
        tbLoad8.Enabled = False
        cbLoad5.Visible = False
        cbLoad5.Enabled = False

        ' The ratio columns are hidden whatever the menu check says; SetMotorRotation reads the
        ' check again to restore them.
        InertiaRatioToolStripMenuItem.Visible = False
        IratioratColumn.Visible = False
        IratiofosColumn.Visible = False
        IratioreqColumn.Visible = False

        GraphButtonTor.Text = "Est. Force"
        ' SetMotorRotation re-enables the button but leaves this series off.
        ProfileChart.Series("Motor Speed").Enabled = False
        GraphButtonMSpeed.Enabled = False

        lblMotorTitleRatT.Text = "Rated Force"
        lblMotorTitleMaxT.Text = "Max Force"

        TmaxratColumn.HeaderText = "Peak Force (N)"
        TrmsratColumn.HeaderText = "Rated Force (N)"

        TmaxreqColumn.HeaderText = "Required Peak Force (N)"
        TrmsreqColumn.HeaderText = "Required Rated Force (N)"

        VmaxratColumn.HeaderText = "Peak Speed (m/s)"
        VrmsratColumn.HeaderText = "Rated Speed (m/s)"

        VmaxreqColumn.HeaderText = "Required Peak Speed (m/s)"
        VrmsreqColumn.HeaderText = "Required Rated Speed (m/s)"

        gbSeries.Visible = False
        ckBrake.Visible = False
        ckSeal.Visible = False
        ckIRatioFilter.Visible = False
        tbIRatioFilter.Visible = False

        ckFOSFilter.Text = "Force FOS (Min - Max)"

        RegenChart.ChartAreas(0).AxisY.Title = "Force (N)"
        RegenChart.ChartAreas(0).AxisY2.Title = "Speed (m/s)"
        TorqueSpeedChart.ChartAreas(0).AxisX.Title = "Force (N)"
        TorqueSpeedChart.ChartAreas(0).AxisY.Title = "Speed (m/s)"
        TorqueProfileChart.ChartAreas(0).AxisY.Title = "Force (N)"

        ' SwitchAxis runs after all the titles are written, so with FlipAxis set it acts on this
        ' layout's titles.
        If FlipAxis Then
            SwitchAxis()
        End If

    End Sub

    ''' <summary>
    ''' Reverse of SetMotorLinear, used by every rotary layout: shows the transmission and mechanism
    ''' panels and the rows and filters that SetMotorLinear hides, and restores the torque and RPM
    ''' captions.
    ''' </summary>
    Private Sub SetMotorRotation()
        tlpTransmission.Visible = True
        tlpTransmission.Enabled = True
        tlpMechanism.Visible = True
        tlpMechanism.Enabled = True
        btnForceMarginInfo.Visible = False
        btnEffInfo.Visible = True

        lblLoad7.Visible = True
        tbLoad7.Visible = True
        tbLoad7.Enabled = True
        cbLoad7.Visible = True
        cbLoad7.Enabled = True

        lblLoad8.Visible = True
        tbLoad8.Visible = True
        tbLoad8.Enabled = True
        cbLoad5.Visible = True
        cbLoad5.Enabled = True

        InertiaRatioToolStripMenuItem.Visible = True
        ' Ratio columns follow the menu check; the FOS and required ratio columns also need ckFOS
        ' or ckAppData checked.
        IratioratColumn.Visible = InertiaRatioToolStripMenuItem.Checked
        IratiofosColumn.Visible = ckFOS.Checked And InertiaRatioToolStripMenuItem.Checked
        IratioreqColumn.Visible = ckAppData.Checked And InertiaRatioToolStripMenuItem.Checked

        GraphButtonTor.Text = "Est. Torque"
        GraphButtonMSpeed.Enabled = True
        lblMotorTitleRatT.Text = "Rated Torque"
        lblMotorTitleMaxT.Text = "Max Torque"

        TmaxratColumn.HeaderText = "Peak Torque (Nm)"
        TrmsratColumn.HeaderText = "Rated Torque (Nm)"

        TmaxreqColumn.HeaderText = "Required Peak Torque (Nm)"
        TrmsreqColumn.HeaderText = "Required Rated Torque (Nm)"

        VmaxratColumn.HeaderText = "Peak Speed (RPM)"
        VrmsratColumn.HeaderText = "Rated Speed (RPM)"

        VmaxreqColumn.HeaderText = "Required Peak Speed (RPM)"
        VrmsreqColumn.HeaderText = "Required Rated Speed (RPM)"

        gbSeries.Visible = True
        ckBrake.Visible = True
        ckSeal.Visible = True
        ckIRatioFilter.Visible = True
        tbIRatioFilter.Visible = True

        ckFOSFilter.Text = "Torque FOS (Min - Max)"

        TorqueSpeedChart.ChartAreas(0).AxisX.Title = "Torque (Nm)"
        TorqueSpeedChart.ChartAreas(0).AxisY.Title = "Speed (RPM)"
        TorqueProfileChart.ChartAreas(0).AxisY.Title = "Torque (Nm)"
        RegenChart.ChartAreas(0).AxisY.Title = "Torque (Nm)"
        RegenChart.ChartAreas(0).AxisY2.Title = "Speed (RPM)"

        If FlipAxis Then
            SwitchAxis()
        End If

    End Sub

    ''' <summary>
    ''' Linear motor layout: hides all three inertia buttons and sets the row captions and unit
    ''' filters.
    ''' </summary>
    Private Sub SetLoadToLinear()
        SetMotorLinear()
        pbMechanism.Image = My.Resources.Linear_Motor_Diagram2

        lblLoad1.Text = "Load Mass"
        ' Each filter limits its bound unit list to the unit rows of one item_id, matched to the
        ' row's new caption.
        BindingUnitLoad1.Filter = "item_id = 5"
        lblLoad2.Text = "External Force"
        BindingUnitLoad2.Filter = "item_id = 10"
        lblLoad5.Text = "Force Margin"
        lblLoad6.Text = "Slide Mass"

        BindingUnitLoad6.Filter = "item_id = 5"
        BindingUnitLoad3.Filter = "item_id = 10"

        lblLoad3b.Text = "Friction Force"
        lblLoad4.Visible = True
        tbLoad4.Visible = True
        tbLoad4.Enabled = True
        cbLoad4.Visible = True

        btnInertia1.Visible = False
        btnInertia2.Visible = False
        btnInertia4.Visible = False

        BindingUnitProfile1.Filter = "item_id = 10"
        BindingUnitProfile2.Filter = "item_id = 2"

        ' Called here and in SetLoadToRotation, but not by the common, feeder and crank layouts.
        DisplayUnits()
    End Sub

    ''' <summary>
    ''' Rotating load layout: hides the mechanism panel that SetMotorRotation has just shown, and
    ''' offers btnInertia1 and btnInertia2 for the inertia rows.
    ''' </summary>
    Private Sub SetLoadToRotation()
        SetMotorRotation()
        tlpMechanism.Visible = False
        tlpMechanism.Enabled = False
        pbMechanism.Image = My.Resources.Disk_Diagram2

        lblLoad1.Text = "Rotating Inertia"
        BindingUnitLoad1.Filter = "item_id = 7"
        lblLoad2.Text = "External Torque"
        BindingUnitLoad2.Filter = "item_id = 6"

        lblLoad5.Text = "Offset"
        lblLoad6.Text = "Added Mass"
        BindingUnitLoad6.Filter = "item_id = 5"

        lblLoad7.Text = "Added Mass Inertia"

        BindingUnitLoad3.Filter = "item_id = 6"
        lblLoad3b.Text = "Friction Torque"

        ' Row 4 is hidden for the rotating and feeder layouts and shown for the rest.
        lblLoad4.Visible = False
        tbLoad4.Visible = False
        tbLoad4.Enabled = False
        cbLoad4.Visible = False

        btnInertia1.Visible = True
        btnInertia2.Visible = True
        btnInertia4.Visible = False

        BindingUnitProfile1.Filter = "item_id = 6"
        BindingUnitProfile2.Filter = "item_id = 8"

        DisplayUnits()
    End Sub

    ''' <summary>
    ''' Shared layout for mechanisms 0 to 3. They get the same rows and filters and differ only in
    ''' the diagram and the row 5 to 7 captions.
    ''' </summary>
    Private Sub SetLoadToCommon()
        SetMotorRotation()

        lblLoad1.Text = "Load Mass"
        BindingUnitLoad1.Filter = "item_id = 5"
        lblLoad2.Text = "External Force"
        BindingUnitLoad2.Filter = "item_id = 10"

        BindingUnitLoad3.Filter = "item_id = 10"
        BindingUnitLoad6.Filter = "item_id = 5"
        lblLoad3b.Text = "Friction Force"
        lblLoad4.Visible = True
        tbLoad4.Visible = True
        tbLoad4.Enabled = True
        cbLoad4.Visible = True

        btnInertia1.Visible = False
        btnInertia2.Visible = True
        btnInertia4.Visible = False

        BindingUnitProfile1.Filter = "item_id = 10"
        BindingUnitProfile2.Filter = "item_id = 2"

        ' Any other number keeps the previous diagram and row 5 to 7 captions.
        If Project.MechNumber = 0 Then
            pbMechanism.Image = My.Resources.Ballsrew_Diagram
            lblLoad5.Text = "Lead (unit/rev)"
            lblLoad6.Text = "Slide Mass"
            lblLoad7.Text = "Ball Screw Inertia"
        ElseIf Project.MechNumber = 1 Then
            pbMechanism.Image = My.Resources.Belt_Diagram2
            lblLoad5.Text = "Driver Pitch Diameter"
            lblLoad6.Text = "Belt Mass"
            lblLoad7.Text = "Driver/Idler Inertia"
        ElseIf Project.MechNumber = 2 Then
            pbMechanism.Image = My.Resources.Chain_Belt_Diagram
            lblLoad5.Text = "Sprocket PCD"
            lblLoad6.Text = "Chain Mass"
            lblLoad7.Text = "Sprocket/Idler Inertia"
        ElseIf Project.MechNumber = 3 Then
            pbMechanism.Image = My.Resources.Rack_Pinion_Diagram2
            lblLoad5.Text = "Pinion PCD"
            lblLoad6.Text = "Rack Mass"
            lblLoad7.Text = "Pinion Inertia"
        End If
    End Sub

    ''' <summary>
    ''' Roll feeder layout: rows 1 and 2 become press and tension forces, and row 6 becomes an
    ''' inertia with item_id 7, the filter the rotating layout gives its row 1.
    ''' </summary>
    Private Sub SetLoadToFeeder()
        SetMotorRotation()
        pbMechanism.Image = My.Resources.Roll_Feed_Diagram2

        lblLoad5.Text = "Driving Roller Diameter"
        lblLoad6.Text = "Driving Roller  Inertia"
        BindingUnitLoad6.Filter = "item_id = 7"
        lblLoad7.Text = "Driven Roller Inertia"

        lblLoad1.Text = "Press Force"
        BindingUnitLoad1.Filter = "item_id = 10"
        lblLoad2.Text = "Tension Force"
        BindingUnitLoad2.Filter = "item_id = 10"
        BindingUnitLoad3.Filter = "item_id = 10"
        lblLoad3b.Text = "Friction Force"
        lblLoad4.Visible = False
        tbLoad4.Visible = False
        tbLoad4.Enabled = False
        cbLoad4.Visible = False

        btnInertia1.Visible = False
        btnInertia2.Visible = True
        btnInertia4.Visible = True

        BindingUnitProfile1.Filter = "item_id = 10"
        BindingUnitProfile2.Filter = "item_id = 2"
    End Sub

    Private Sub SetLoadToCrank()
        SetMotorRotation()
        lblLoad1.Text = "Load Mass"
        BindingUnitLoad1.Filter = "item_id = 5"
        lblLoad2.Text = "External Force"
        BindingUnitLoad2.Filter = "item_id = 10"
        BindingUnitLoad3.Filter = "item_id = 10"
        ' Row 6 holds a rod length here, so it takes item_id 2, the filter the linear and common
        ' layouts use for their second profile unit.
        BindingUnitLoad6.Filter = "item_id = 2"
        lblLoad3b.Text = "Friction Force"
        lblLoad4.Visible = True
        tbLoad4.Visible = True
        tbLoad4.Enabled = True
        cbLoad4.Visible = True

        btnInertia1.Visible = False
        btnInertia2.Visible = True
        btnInertia4.Visible = False

        BindingUnitProfile1.Filter = "item_id = 10"
        ' The second profile unit uses item_id 8, as in the rotating layout.
        BindingUnitProfile2.Filter = "item_id = 8"

        pbMechanism.Image = My.Resources.Crank_Diagram2
        lblLoad5.Text = "Crank Radius"
        lblLoad6.Text = "Connecting Rod Length"
        lblLoad7.Text = "Crank Inertia"
    End Sub

    ''' <summary>
    ''' Shows reference values only; nothing in the project changes.
    ''' </summary>
    Private Sub btnEffInfo_Click(sender As Object, e As EventArgs) Handles btnEffInfo.Click
        MsgBox("Typical efficiencies of mechanisms:" + vbNewLine + " · Acme-screw w/brass nut ~0.35-0.65" + vbNewLine + " · Acme-screw w/plastic nut ~0.50-0.85" + vbNewLine + " · Ball-screw ~0.85-0.95" + vbNewLine + " · Preloaded Ball-Screw ~0.75-0.85" + vbNewLine + " · Spur or Bevel Gears ~0.90" + vbNewLine + " · Timing Belts ~0.96-0.98" + vbNewLine + " · Chain & Sprocket ~0.95-0.98" + vbNewLine + " · Worm Gears ~0.45-0.85", MsgBoxStyle.Information, "Efficiency Examples")
    End Sub

    Private Sub btnForceMarginInfo_Click(sender As Object, e As EventArgs) Handles btnForceMarginInfo.Click
        MsgBox("* Force margin (Km)" + vbNewLine + "This is a coefficient for cases that have increased required force to accelerate or decelerate. This is based on the structure of a machine. Input a value of 1 or more based on the inertia of the moving coil and the center of gravity of load. Force to accelerate or decelerate is calculated as F = Km·m·a.", MsgBoxStyle.Information, "Force Margin Information")
    End Sub


    ''' <summary>
    ''' Rebuilds the motion profile from ProfileTable. With points, it copies them into
    ''' Project.Profile, gives AngularData and Torque one entry per point, saves the three profile
    ''' units, runs Project.CalculateTorque, replots and sets the X axis from 0 to the last time. It
    ''' then marks results dirty and the profile clean. With no points it only clears the chart
    ''' series.
    ''' </summary>
    Private Sub UpdateProfile()
        DisplayUnits()

        ' SwitchCSV runs only when the table and the project disagree about using CSV data.
        If Not ProfileTable.UseCSV = Project.Profile.EnableCSV Then
            SwitchCSV(ProfileTable.UseCSV)
        End If

        ' Both branches below clear the chart's points, the labelled one with them.
        LabelledPointIndex = -1
        If ProfileTable.PlotData.Count > 0 Then
            Project.Profile.ProfileData = ProfileTable.PlotData
            Project.Profile.TableData = ProfileTable.TableData

            ' The arrays must match ProfileData in length before CalculateTorque, since a
            ' mechanism's CalculateTorque, as in RackClass, writes entry i for each point i. New
            ' TorqueClass objects carry no values from a previous profile.
            ReDim Project.Profile.AngularData(Project.Profile.ProfileData.Count - 1)
            ReDim Project.Profile.Torque(Project.Profile.ProfileData.Count - 1)
            For i = 0 To Project.Profile.Torque.Length - 1
                Project.Profile.Torque(i) = New TorqueClass
            Next

            ' Unit slots 12 to 14 keep the profile length, torque and time choices.
            Project.Units(12) = cbProfileLength.SelectedIndex
            Project.Units(13) = cbProfileTorque.SelectedIndex
            Project.Units(14) = cbProfileTime.SelectedIndex

            Project.CalculateTorque()
            PlotProfileData()

            ResultsDirty = True
            ProfileDirty = False

            ProfileChart.ChartAreas(0).AxisX.Minimum = 0
            ProfileChart.ChartAreas(0).AxisX.Maximum = ProfileTable.PlotData.Last.Time
        Else
            ProfileChart.Series("Position").Points.Clear()
            ProfileChart.Series("Velocity").Points.Clear()
            ProfileChart.Series("Torque").Points.Clear()
            ProfileChart.Series("Acceleration").Points.Clear()
            ProfileChart.Series("Jerk").Points.Clear()
            ProfileChart.Series("Motor Speed").Points.Clear()
        End If

    End Sub

    ''' <summary>
    ''' Redraws all six series from scratch. Index walks Torque and AngularData in step with
    ''' ProfileData, so both arrays need at least as many entries, as UpdateProfile makes them.
    ''' </summary>
    Private Sub PlotProfileData()
        ProfileChart.Series("Position").Points.Clear()
        ProfileChart.Series("Velocity").Points.Clear()
        ProfileChart.Series("Torque").Points.Clear()
        ProfileChart.Series("Acceleration").Points.Clear()
        ProfileChart.Series("Jerk").Points.Clear()
        ProfileChart.Series("Motor Speed").Points.Clear()

        Dim Index = 0
        For Each pos In Project.Profile.ProfileData
            ProfileChart.Series("Position").Points.AddXY(pos.Time, pos.Position)
            ProfileChart.Series("Velocity").Points.AddXY(pos.Time, pos.Velocity)
            ' The torque series plots each point's estimated total.
            ProfileChart.Series("Torque").Points.AddXY(pos.Time, Project.Profile.Torque(Index).Estimated)
            ProfileChart.Series("Acceleration").Points.AddXY(pos.Time, pos.Acceleration)
            ProfileChart.Series("Jerk").Points.AddXY(pos.Time, pos.Jerk)
            ProfileChart.Series("Motor Speed").Points.AddXY(pos.Time, Project.Profile.AngularData(Index).Velocity)
            Index += 1
        Next
    End Sub


    Private Sub tbCSVFile_TextChanged(sender As Object, e As EventArgs) Handles tbCSVFile.TextChanged
        Project.CSVpath = tbCSVFile.Text
        ' Only the path is stored here; btnUseCSV_Click reads the file.
        FormDirty = True
    End Sub

    Private Sub btnFindCSV_Click(sender As Object, e As EventArgs) Handles btnFindCSV.Click
        Dim openFileDialog1 As New OpenFileDialog()

        openFileDialog1.Filter = "Comma Separated Values (*.csv)|*.csv"
        If openFileDialog1.ShowDialog() = DialogResult.OK Then
            tbCSVFile.Text = openFileDialog1.FileName
        End If
    End Sub

    Private Sub btnUseCSV_Click(sender As Object, e As EventArgs) Handles btnUseCSV.Click
        If tbCSVFile.Text.Length > 0 Then
            ' An empty path is refused before the disk is touched.
            LoadCSV(tbCSVFile.Text)
        Else
            MsgBox("No file chosen.", MsgBoxStyle.Critical, "File name error")
        End If

    End Sub

    Private Sub btnRemoveCSV_Click(sender As Object, e As EventArgs) Handles btnRemoveCSV.Click
        ProfileTable.ClearCSV()
    End Sub

    ''' <summary>
    ''' Returns True once the file's whole text has been handed to ProfileTable.PlotCSV; a read or
    ''' parse error shows a message and returns False. A missing file offers a file dialog. Choosing
    ''' a file sets tbCSVFile, whose TextChanged handler also stores the path, and retries with it;
    ''' declining returns False.
    ''' </summary>
    Private Function LoadCSV(Path As String) As Boolean
        If My.Computer.FileSystem.FileExists(Path) Then
            Try
                Using file As New StreamReader(Path)
                    ProfileTable.PlotCSV(file.ReadToEnd)
                End Using
                Return True
            Catch ex As Exception
                MsgBox("An error occurred in loading the .csv file. Please see the help file for rules pertaining to importing .csv data.", MsgBoxStyle.Critical, "File Error")
                Return False
            End Try
        Else
            If MsgBox("Unable to locate .csv file on your computer. Would you like to find it?", MsgBoxStyle.YesNo, "File Not Found") = MsgBoxResult.Yes Then
                Dim openFileDialog1 As New OpenFileDialog()

                openFileDialog1.Filter = "Comma Separated Values (*.csv)|*.csv"
                If openFileDialog1.ShowDialog() = DialogResult.OK Then
                    tbCSVFile.Text = openFileDialog1.FileName
                    Return LoadCSV(tbCSVFile.Text)
                Else
                    Return False
                End If
            Else
                Return False
            End If
        End If
    End Function

#Region "CAMTool2"
    '----- DATA INPUT SECTION -----Connect to CAMTool 2

    Private Sub ListenForClient(ByVal monitor As MonitorInfo)
        ' Each pending accept gets its own ConnectionInfo, passed as the async state, so
        ' DoAcceptClient can hand the accepted client to it.
        Dim c As New ConnectionInfo(monitor)
        _Listener.BeginAcceptTcpClient(New AsyncCallback(AddressOf DoAcceptClient), c)
    End Sub

    ''' <summary>
    ''' Accept callback, run off the UI thread. The monitor is read back from the task's state; if
    ''' it has no listener or Cancel is set, nothing is done and no further accept is posted.
    ''' Otherwise the client is stored, the next accept is posted, reading starts, and the count
    ''' label is updated through Invoke on the UI thread.
    ''' </summary>
    Private Sub DoAcceptClient(ByVal result As IAsyncResult)
        Dim monitor As MonitorInfo = _ConnectionMonitor.AsyncState
        If monitor.Listener IsNot Nothing AndAlso monitor.Cancel = False Then
            Dim new_connection As ConnectionInfo = result.AsyncState
            new_connection.AcceptClient(result)
            monitor.Connections.Add(new_connection)
            ' The next accept is posted before reading starts, so another client can connect in
            ' the meantime.
            ListenForClient(monitor)
            new_connection.AwaitData()
            Me.Invoke(New Action(AddressOf UpdateConnectionCountLabel))
        End If
    End Sub

    ''' <summary>
    ''' Body of the long-running monitor task. Each pass walks the connections and drains each
    ''' connected client's queue into one ASCII string for AppendOutput. It also removes clients
    ''' that are no longer connected, updates the count if any went, and waits up to 1 ms. After
    ''' Cancel, it closes the remaining clients, clears the list and reports the stop; all UI work
    ''' goes through Invoke.
    ''' </summary>
    Private Sub DoMonitorConnections()
        Dim doAppendOutputAction As New Action(Of String)(AddressOf AppendOutput)
        Dim doUpdateCountAction As New Action(AddressOf UpdateConnectionCountLabel)
        Dim monitor As MonitorInfo = _ConnectionMonitor.AsyncState

        Me.Invoke(doAppendOutputAction, "Monitor Started.")

        Dim disconnected As Integer
        Dim c As ConnectionInfo
        Dim receivedBytes As List(Of Byte)
        Dim b As Byte

        Do
            disconnected = 0

            ' Backward order lets Remove drop the current entry without skipping another.
            For i As Integer = monitor.Connections.Count - 1 To 0 Step -1
                c = monitor.Connections(i)

                If c.Client.Connected Then
                    If c.DataQueue.Count > 0 Then
                        receivedBytes = New List(Of Byte)

                        ' ConnectionInfo keeps a closing client open until its queue is empty, so
                        ' everything it sent is read here before Connected turns False and it is
                        ' removed.
                        While c.DataQueue.Count > 0
                            If c.DataQueue.TryDequeue(b) Then
                                receivedBytes.Add(b)
                            End If
                        End While

                        ' Invoke blocks until the UI thread has handled the text.
                        Me.Invoke(doAppendOutputAction, System.Text.Encoding.ASCII.GetString(receivedBytes.ToArray))
                    End If
                Else
                    monitor.Connections.Remove(c)
                    disconnected += 1
                End If
            Next

            If disconnected > 0 Then
                Me.Invoke(doUpdateCountAction)
            End If

            _ConnectionMonitor.Wait(1)
        Loop While monitor.Cancel = False

        ' Clients still listed after Cancel are closed here, before the list is cleared.
        For Each c In monitor.Connections
            c.Client.Close()
        Next

        monitor.Connections.Clear()
        Me.Invoke(doUpdateCountAction)
        Me.Invoke(doAppendOutputAction, "Monitor Stopped.")
    End Sub

    ''' <summary>
    ''' Runs on the UI thread. Text containing a comma is taken as CSV profile data: it is plotted
    ''' through ProfileTable, CalcResultValues runs, and only "Data Received" is logged. Other text
    ''' is logged as it is, and each entry after the first starts on a new line.
    ''' </summary>
    Private Sub AppendOutput(ByVal message As String)
        If RichTextBox1.TextLength > 0 Then
            RichTextBox1.AppendText(vbCrLf)
        End If

        If message.Contains(",") Then
            ProfileTable.PlotCSV(message)
            CalcResultValues()
            RichTextBox1.AppendText("Data Received")
            RichTextBox1.ScrollToCaret()
        Else
            RichTextBox1.AppendText(message)
            RichTextBox1.ScrollToCaret()
        End If
    End Sub

    Private Sub UpdateConnectionCountLabel()
        ConnectionCountLabel.Text = String.Format("{0} Connections", _Connections.Count)
    End Sub

    ''' <summary>
    ''' Listens on TCP port 30303 on all interfaces, creates the monitor task with the MonitorInfo
    ''' as its state, posts the first accept and starts the task. Connect stays disabled and
    ''' Disconnect enabled until a disconnect.
    ''' </summary>
    Private Sub btnCamtoolConnect_Click(sender As Object, e As EventArgs) Handles btnCamtoolConnect.Click
        _Listener = New TcpListener(IPAddress.Any, 30303)
        _Listener.Start()
        Dim monitor As New MonitorInfo(_Listener, _Connections)
        ' The task's state is the MonitorInfo that DoAcceptClient, DoMonitorConnections and the
        ' disconnect handler read back through AsyncState.
        _ConnectionMonitor = New Task(Sub() DoMonitorConnections(), monitor, TaskCreationOptions.LongRunning)
        ListenForClient(monitor)
        _ConnectionMonitor.Start()
        Me.btnCamtoolDisconnect.Enabled = True
        Me.btnCamtoolConnect.Enabled = False
    End Sub

    ''' <summary>
    ''' Setting Cancel ends the monitor loop, which then closes the clients, and also ends any
    ''' reader's wait for its queue to drain; the listener is then stopped and released.
    ''' </summary>
    Private Sub btnCamtoolDisconnect_Click(sender As Object, e As EventArgs) Handles btnCamtoolDisconnect.Click
        Dim monitor As MonitorInfo = _ConnectionMonitor.AsyncState
        monitor.Cancel = True
        _Listener.Stop()
        _Listener = Nothing
        Me.btnCamtoolConnect.Enabled = True
        Me.btnCamtoolDisconnect.Enabled = False
    End Sub
#End Region
    '----- END OF DATA INPUT SECTION -----

#Region "Profile Plot Microsoft Code"
    '----- START OF PROFILE PLOT MICROSOFT CODE -----
    '------------------------------------------------

    '- Mouse Move Event -
    '--------------------
    Private Sub ProfileChart_MouseMove(sender As Object, e As MouseEventArgs) Handles ProfileChart.MouseMove

        ' Only one point carries a label at a time: the last one labelled is cleared first.
        If (LabelledPointIndex >= 0) Then
            ProfileChart.Series(LabelledSeriesName).Points(LabelledPointIndex).Label = Nothing
            LabelledPointIndex = -1
        End If

        Dim ht As HitTestResult = ProfileChart.HitTest(e.X, e.Y)

        Dim xValue = ""
        Dim yValue = ""

        ' A legend item's hit also names its series, but no point.
        If ht.ChartElementType = ChartElementType.DataPoint Then
            ' The series and index are kept so that the next move can clear this label.
            LabelledSeriesName = ht.Series.Name
            LabelledPointIndex = ht.PointIndex
            xValue = ProfileChart.Series(LabelledSeriesName).Points(LabelledPointIndex).XValue.ToString("G6")
            yValue = ProfileChart.Series(LabelledSeriesName).Points(LabelledPointIndex).YValues(0).ToString("G6")
            ' Shows the time and the series value to six significant digits.
            ProfileChart.Series(LabelledSeriesName).Points(LabelledPointIndex).Label = vbCrLf & "Time = " & xValue & vbCrLf & LabelledSeriesName & " = " & yValue & vbCrLf & " "
        End If

    End Sub

    ''' <summary>
    ''' Toggles the series and its button image, then calls UpdateProfile, which recalculates torque
    ''' and replots when there is data. The other graph buttons do the same for their own series.
    ''' </summary>
    Private Sub GraphButtonPos_Click(sender As Object, e As EventArgs) Handles GraphButtonPos.Click
        If ProfileChart.Series("Position").Enabled Then
            ProfileChart.Series("Position").Enabled = False
            GraphButtonPos.Image = My.Resources.btnUp
        Else
            ProfileChart.Series("Position").Enabled = True
            GraphButtonPos.Image = My.Resources.btnDown
        End If

        UpdateProfile()
    End Sub

    Private Sub GraphButtonVel_Click(sender As Object, e As EventArgs) Handles GraphButtonVel.Click
        If ProfileChart.Series("Velocity").Enabled Then
            ProfileChart.Series("Velocity").Enabled = False
            GraphButtonVel.Image = My.Resources.btnUp
        Else
            ProfileChart.Series("Velocity").Enabled = True
            GraphButtonVel.Image = My.Resources.btnDown
        End If

        UpdateProfile()
    End Sub

    '--------------------------------------------------------------------------------------------------------------------------------------------------------------------------

    Private Sub GraphButtonAcc_Click(sender As Object, e As EventArgs) Handles GraphButtonAcc.Click
        If ProfileChart.Series("Acceleration").Enabled Then
            ProfileChart.Series("Acceleration").Enabled = False
            GraphButtonAcc.Image = My.Resources.btnUp
        Else
            ProfileChart.Series("Acceleration").Enabled = True
            GraphButtonAcc.Image = My.Resources.btnDown
        End If

        UpdateProfile()
    End Sub

    Private Sub GraphButtonJerk_Click(sender As Object, e As EventArgs) Handles GraphButtonJerk.Click
        If ProfileChart.Series("Jerk").Enabled Then
            ProfileChart.Series("Jerk").Enabled = False
            GraphButtonJerk.Image = My.Resources.btnUp
        Else
            ProfileChart.Series("Jerk").Enabled = True
            GraphButtonJerk.Image = My.Resources.btnDown
        End If

        UpdateProfile()
    End Sub

    '--------------------------------------------------------------------------------------------------------------------------------------------------------------------------

    Private Sub GraphButtonTor_Click(sender As Object, e As EventArgs) Handles GraphButtonTor.Click
        If ProfileChart.Series("Torque").Enabled Then
            ProfileChart.Series("Torque").Enabled = False
            GraphButtonTor.Image = My.Resources.btnUp
        Else
            ProfileChart.Series("Torque").Enabled = True
            GraphButtonTor.Image = My.Resources.btnDown
        End If

        UpdateProfile()
    End Sub

    Private Sub GraphButtonMSpeed_Click(sender As Object, e As EventArgs) Handles GraphButtonMSpeed.Click
        If ProfileChart.Series("Motor Speed").Enabled Then
            ProfileChart.Series("Motor Speed").Enabled = False
            GraphButtonMSpeed.Image = My.Resources.btnUp
        Else
            ProfileChart.Series("Motor Speed").Enabled = True
            GraphButtonMSpeed.Image = My.Resources.btnDown
        End If

        UpdateProfile()
    End Sub

    Private Sub cbProfileLength_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbProfileLength.SelectedIndexChanged
        ' Only a change the user makes, with the combo focused, rebuilds the profile and stores
        ' the unit index; a change from code only updates ProfileTable's caption.
        If cbProfileLength.Focused Then
            UpdateProfile()
            Project.Profile.LUnitIndex = cbProfileLength.SelectedIndex
        End If
        ProfileTable.LengthUnit = cbProfileLength.Text
    End Sub

    Private Sub cbProfileTorque_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbProfileTorque.SelectedIndexChanged
        ' Follows the same rule as the length unit.
        If cbProfileTorque.Focused Then
            UpdateProfile()
            Project.Profile.TUnitIndex = cbProfileTorque.SelectedIndex
        End If
        ProfileTable.TorqueUnit = cbProfileTorque.Text
    End Sub

    ' After a message box Mono leaves the focus nowhere, and a click on a combo does not bring it
    ' back: the combo takes it here, so a pick with the mouse counts as the user's.
    Private Sub UserCombo_MouseDown(sender As Object, e As MouseEventArgs) Handles cbProfileLength.MouseDown, cbProfileTorque.MouseDown, cbProfileTime.MouseDown,
        DetailsDriveComboBox.MouseDown, DetailsOption4ComboBox.MouseDown
        ' sender is late-bound, so Focused and Focus are resolved on whichever control raised the
        ' event.
        If Not sender.Focused Then sender.Focus()
    End Sub
    '----- END OF PROFILE PLOT MICROSOFT CODE -----
#End Region

End Class
