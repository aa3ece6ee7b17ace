' Works out how much regenerative energy the selected drive and motor return over the motion
' profile, charts it, fills an equation text box from the RegenText template and picks a stocked
' resistor. It also handles new, open and save for the project file, the recent-files list, and
' restoring the form from a loaded project. CalculateRegen calls GetAllowableEnergy, which also
' sets the input-voltage box's range and text. The cooling radio buttons, voltage edits and
' FillForm all re-run CalculateRegen. Opening goes through ReadXML into Project and then FillForm;
' saving goes through WriteXML and clears FormDirty only on success.
Imports System.Xml.Serialization
Imports System.IO
Imports System.Collections.Generic
Imports System.Data.SqlClient
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Drawing.Printing
Imports FensaTra.StructuresModule

Partial Public Class ServoSize
    Inherits System.Windows.Forms.Form

#Region "Regen"

    ''' <summary>
    ''' Steps through the profile samples, keeping a running bus energy store that is capped at the
    ''' drive's allowable energy; whatever spills over is counted as resistor energy. The spill
    ''' averaged over the whole profile is then compared with the internal resistor's capacity to
    ''' decide whether an external resistor is needed and which one.
    ''' </summary>
    Private Sub CalculateRegen()
        lblRegenDrive.Text = "Servopack: " & DetailsDriveComboBox.Text
        tlpRegen.SuspendLayout()

        Dim Ktn, ResCoil, TotalTime, LinMult As Double
        Dim AllowableEnergy, MinRegenRes, ResistorPower, RegenResult As Double
        Dim TorqueSeries As Series = RegenChart.Series("Torque")
        Dim VelSeries As Series = RegenChart.Series("Velocity")
        Dim BusSeries As Series = RegenChart.Series("Bus Level")
        Dim RegenPowerSeries As Series = RegenChart.Series("RegenPower")
        Dim AESeries As Series = RegenChart.Series("Allowable Energy")
        'Selection of Servopack and allowable resistor
        If Project.MechNumber = 5 Then LinMult = 1 Else LinMult = 1 / 60 * 2 * Math.PI

        Dim CoilLoss As Double
        ' The last sample's time is the averaging window for AverageRegenPower and the chart's X
        ' range, so the profile must hold at least one sample.
        TotalTime = Project.Profile.AngularData(Project.Profile.AngularData.Length - 1).Time

        Dim BusStoredEnergy, BrakingPower, IncrementTime, ResistorEnergy As Double
        Dim BusEnergy, TotalHeatLoss, AverageRegenPower, TotalBrakeEnergy As Double

        tbRegenEQ.Font = New Font("Arial", 12, FontStyle.Regular)

        ' The series are cleared before the drive lookup, so if no drive row is found the chart is
        ' left empty while the labels keep their previous text.
        RegenPowerSeries.Points.Clear()
        BusSeries.Points.Clear()
        TorqueSeries.Points.Clear()
        VelSeries.Points.Clear()
        AESeries.Points.Clear()

        Dim Drive As ServoSizeDBDataSet.modelspecRow
        Drive = ServoSizeDBDataSet.modelspec.FindByservosp_id(DetailsDriveComboBox.SelectedValue)

        If Not IsNothing(Drive) Then

            ' GetAllowableEnergy can set tbInputVoltage.Text, which raises TextChanged; that
            ' handler re-runs this method only while the voltage box has focus.
            AllowableEnergy = GetAllowableEnergy(Drive)
            MinRegenRes = Drive.min_allowable_resistance

            ' A drive whose resistor value is zero gives ResistorPower 0, which the resistor
            ' selection below treats as having no internal resistor; for example, a value of 60
            ' gives 12 W.
            ResistorPower = Drive.resistor * 0.2


            Dim MotorSPID As Integer = DetailsMotorComboBox.SelectedValue
            Dim Motor As ServoSizeDBDataSet.motorspecRow = ServoSizeDBDataSet.motorspec.FindBymotorsp_id(MotorSPID)
            ' Goes with LinMult: for MechNumber 5 the force constant is used and velocity is taken
            ' as is, otherwise the torque constant is used and velocity is scaled by 2π/60 to turn
            ' revolutions per minute into radians per second.
            If Project.MechNumber = 5 Then Ktn = Motor.force_constant Else Ktn = Motor.torque_constant
            ResCoil = Motor.coil_resistance


            ' Starts at 1 because each step needs the previous sample's time; sample 0 adds no
            ' energy and is not plotted.
            For Index = 1 To Project.Profile.AngularData.Length - 1
                Dim CurTime As Double = Project.Profile.AngularData(Index).Time
                Dim TotalTorque As Double = Project.Profile.Torque(Index).Total
                Dim CurVel As Double = Project.Profile.AngularData(Index).Velocity
                IncrementTime = CurTime - Project.Profile.AngularData(Index - 1).Time
                ' Current is torque divided by Ktn; for example, resistance 2, torque 1 and Ktn
                ' 0.5 give a current of 2 and a loss of 3 × 2 × 4 = 24 W.
                CoilLoss = 3 * ResCoil * (TotalTorque / Ktn) ^ 2
                ' Positive only when torque opposes motion; for example, torque −2 at velocity
                ' 3000 with LinMult 0.10472 gives about 628 W returned.
                BrakingPower = -TotalTorque * CurVel * LinMult 'Power required to accel or decel the load
                ' Only braking steps add to the totals shown in the equation, but coil loss is
                ' taken from the bus store on every step.
                If BrakingPower > 0 Then 'If decelerating
                    TotalBrakeEnergy += BrakingPower * IncrementTime
                    TotalHeatLoss += CoilLoss * IncrementTime

                End If

                ' BusStoredEnergy is the energy held on the bus, kept between 0 and AllowableEnergy.
                ' Anything above the limit is added to ResistorEnergy as energy the resistor must
                ' absorb, and the store is reset to the limit. Energy drawn below zero is not
                ' carried forward.
                BusStoredEnergy += (BrakingPower - CoilLoss) * IncrementTime

                ' Example: with a 10 J limit, 8 J stored and 5 J added this step, 3 J goes to
                ' ResistorEnergy and the store returns to 10 J; only such spill steps plot a
                ' nonzero regen power.
                If BusStoredEnergy > AllowableEnergy Then
                    ResistorEnergy += BusStoredEnergy - AllowableEnergy
                    RegenPowerSeries.Points.AddXY(CurTime, BrakingPower - CoilLoss)
                    BusStoredEnergy = AllowableEnergy
                ElseIf BusStoredEnergy < 0 Then
                    BusStoredEnergy = 0
                    RegenPowerSeries.Points.AddXY(CurTime, 0)
                Else
                    RegenPowerSeries.Points.AddXY(CurTime, 0)
                End If

                TorqueSeries.Points.AddXY(CurTime, TotalTorque)
                VelSeries.Points.AddXY(CurTime, CurVel)
                BusSeries.Points.AddXY(CurTime, BusStoredEnergy)

            Next
            ' Two points draw the allowable energy as a flat line across the whole profile.
            AESeries.Points.AddXY(0, AllowableEnergy)
            AESeries.Points.AddXY(TotalTime, AllowableEnergy)

            AverageRegenPower = ResistorEnergy / TotalTime

            ' The multipliers are the inverses of the 0.2 and 0.5 deraters written into the text
            ' below; for example, 12 W average gives 60 W for normal cooling or 24 W for forced
            ' cooling. If neither radio is checked, RegenResult stays 0.
            If rbRegNC.Checked Then RegenResult = AverageRegenPower * 5 Else If rbRegFC.Checked Then RegenResult = AverageRegenPower * 2

            ' Braking energy not lost as heat and not sent to the resistor is what remains on the
            ' bus, floored at zero for display.
            BusEnergy = TotalBrakeEnergy - TotalHeatLoss - ResistorEnergy

            If BusEnergy < 0 Then BusEnergy = 0

            lblRegenAllow.Text = AllowableEnergy.ToString("F1")
            lblRegenReq.Text = TotalBrakeEnergy.ToString("G3")

            ' Each Replace works on the previous result and replaces every occurrence of the
            ' placeholder in the template.
            tbRegenEQ.Text = Replace(RegenText, "Regen Energy", TotalBrakeEnergy.ToString("G3") & " J")
            tbRegenEQ.Text = Replace(tbRegenEQ.Text, "Result Power", AverageRegenPower.ToString("G3") & " W")
            tbRegenEQ.Text = Replace(tbRegenEQ.Text, "Heat Loss", TotalHeatLoss.ToString("G3") & " J")
            tbRegenEQ.Text = Replace(tbRegenEQ.Text, "Internal Bus", BusEnergy.ToString("G3") & " J")
            tbRegenEQ.Text = Replace(tbRegenEQ.Text, "Internal Loss", ResistorPower.ToString("G3") & " W")
            tbRegenEQ.Text = Replace(tbRegenEQ.Text, "Total Time", TotalTime.ToString("G3") & " s")
            If rbRegNC.Checked Then
                tbRegenEQ.Text = Replace(tbRegenEQ.Text, "Derater", 0.2)
            ElseIf rbRegFC.Checked Then
                tbRegenEQ.Text = Replace(tbRegenEQ.Text, "Derater", 0.5)
            End If

            lblWarning.Text = "*The value given is the value after a 80% derating for normal cooling or a 50% derating for forced air cooling."
            ' The external branch is taken only when the average spilled power is strictly above
            ' the internal capacity; equal values count as handled internally.
            If AverageRegenPower > ResistorPower Then

                lblRequired.Visible = True
                lblRequired.Enabled = True
                lblRequired.Text = "External Resistor Required"

                lblRegenResReq.Text = MinRegenRes

                tbRegenEQ.Text = Replace(tbRegenEQ.Text, "External Energy", AverageRegenPower.ToString("G3") & " W")
                tbRegenEQ.Text = Replace(tbRegenEQ.Text, "Internal Energy", "External Resistor Required.")
                tbRegenEQ.Text = Replace(tbRegenEQ.Text, "Inequality", "<")
                lblRegenCapReq.Text = RegenResult.ToString("G3")
                tbRegenEQ.Text = Replace(tbRegenEQ.Text, "Capacity Required", lblRegenCapReq.Text & " W")

            Else

                lblRequired.Visible = False
                lblRequired.Enabled = False
                If AverageRegenPower > 0 Then
                    tbRegenEQ.Text = Replace(tbRegenEQ.Text, "Internal Energy", AverageRegenPower.ToString("G3") & " W")
                Else
                    tbRegenEQ.Text = Replace(tbRegenEQ.Text, "Internal Energy", "0 W")
                End If

                tbRegenEQ.Text = Replace(tbRegenEQ.Text, "External Energy", "No External Resistor Required.")
                tbRegenEQ.Text = Replace(tbRegenEQ.Text, "Capacity Required", "No External Resistor Required.")
                tbRegenEQ.Text = Replace(tbRegenEQ.Text, "Inequality", ">")
                lblRegenCapReq.Text = "No Resistor Required"
                lblRegenResReq.Text = "No Resistor Required"
            End If

            ' The offsets assume the template's first 34 characters are the heading; the heading
            ' is set bold, 14 point and centred, the rest 12 point and left aligned, so changing
            ' the first line of RegenText means changing these numbers.
            tbRegenEQ.Select(35, tbRegenEQ.TextLength - 35)
            tbRegenEQ.SelectionAlignment = HorizontalAlignment.Left
            tbRegenEQ.SelectionFont = New Font("Arial", 12, FontStyle.Regular)
            tbRegenEQ.Select(0, 34)
            tbRegenEQ.SelectionFont = New Font("Arial", 14, FontStyle.Bold)
            tbRegenEQ.SelectionAlignment = HorizontalAlignment.Center
            ' Both chart areas span zero to the profile length, so torque, velocity, bus level and
            ' regen power line up in time.
            RegenChart.ChartAreas(0).AxisX.Minimum = 0
            RegenChart.ChartAreas(0).AxisX.Maximum = TotalTime
            RegenChart.ChartAreas(1).AxisX.Minimum = 0
            RegenChart.ChartAreas(1).AxisX.Maximum = TotalTime
            RegenChart.ChartAreas(1).AxisY.Minimum = 0
            RegenChart.ChartAreas(1).AxisY2.Minimum = 0
            ''''''''''''''''''''''''''''''''''''''''''''''''''
            'Select a resistor
            ''''''''''''''''''''''''''''''''''''''''''''''''''
            If AverageRegenPower > ResistorPower Then
                ' Upper resistance bound from P = V²/R using the drive's voltage; for example,
                ' voltage 200 and RegenResult 60 give (340)² / 120 ≈ 963 Ω.
                Dim MaxRes As Double = (1.7 * ServoSizeDBDataSet.model_voltage.FindByvoltage_id(Drive.voltage_id).voltage) ^ 2 / (2 * RegenResult)
                ' Keeps in-stock resistors whose resistance lies between the drive's minimum and
                ' MaxRes and whose power is above RegenResult, sorted by power so element 0 is the
                ' smallest one that fits.
                Dim ResistorArray() As ServoSizeDBDataSet.resistor_stockRow = ServoSizeDBDataSet.resistor_stock.Select("Resistance >= " & MinRegenRes & " AND Resistance <= " & MaxRes & " AND Stock = 1" & " AND Power > " & RegenResult, "Power")

                If ResistorArray.Length > 0 Then
                    ckResistor.Enabled = True
                    lblResPartNo.Text = ResistorArray(0).Part_No
                    lblResRes.Text = ResistorArray(0).Resistance & " Ω"
                    lblResCap.Text = ResistorArray(0).Power & " W"
                Else
                    ' With no matching resistor the pick display is reset, while the "External
                    ' Resistor Required" label stays visible.
                    ClearRegen()
                End If
            Else
                ' A drive with no internal resistor needs an external one even when the average
                ' spill fits, so the in-stock part with the lowest resistance at or above the
                ' minimum, among part numbers matching the LIKE prefix, is offered.
                If ResistorPower = 0 Then
                    Dim ResistorArray() As ServoSizeDBDataSet.resistor_stockRow = ServoSizeDBDataSet.resistor_stock.Select("Resistance >= " & MinRegenRes & " AND Stock = 1 AND Part_No LIKE 'JUSP%'", "Resistance")
                    If ResistorArray.Length > 0 Then
                        lblRequired.Text = "No Internal Resistor." & vbNewLine & "External Resistor Required."
                        If AverageRegenPower > 0 Then
                            ' RegenResult is zero here when neither cooling option is checked.
                            lblRegenCapReq.Text = RegenResult.ToString("G3")
                        Else
                            lblRegenCapReq.Text = "Any"
                            lblWarning.Text = "*No built-in regenerative resistor is provided.  An external regenerative resistor is required to operate the Servopack.  Regenerative resistor units are available.  See below."
                        End If

                        lblRegenResReq.Text = MinRegenRes.ToString
                        lblRequired.Visible = True
                        lblRequired.Enabled = True
                        ckResistor.Enabled = True
                        lblResPartNo.Text = ResistorArray(0).Part_No
                        lblResRes.Text = ResistorArray(0).Resistance & " Ω"
                        lblResCap.Text = ResistorArray(0).Power & " W"

                    Else
                        ClearRegen()
                    End If
                Else
                    ' The internal resistor covers the regen, so no part is offered.
                    ClearRegen()
                End If

            End If

        End If
        tlpRegen.ResumeLayout()
    End Sub

    ''' <summary>
    ''' Resets only the resistor pick and its checkbox; the requirement labels and equation text are
    ''' left as CalculateRegen set them.
    ''' </summary>
    Private Sub ClearRegen()
        ckResistor.Enabled = False
        ckResistor.Checked = False
        lblResPartNo.Text = "--"
        lblResRes.Text = "--"
        lblResCap.Text = "--"
    End Sub

    Private Sub rbRegNC_Click(sender As Object, e As EventArgs) Handles rbRegNC.Click
        ' Both states are set explicitly so exactly one cooling option is checked before
        ' CalculateRegen reads them.
        rbRegFC.Checked = False
        rbRegNC.Checked = True
        CalculateRegen()
    End Sub

    Private Sub rbRegFC_Click(sender As Object, e As EventArgs) Handles rbRegFC.Click
        rbRegNC.Checked = False
        rbRegFC.Checked = True
        CalculateRegen()
    End Sub

    Private Sub btnRegenHelp_Click(sender As Object, e As EventArgs) Handles btnRegenHelp.Click
        ' The help form is shown modally and disposed once closed.
        Dim HelpForm As New formWeb
        HelpForm.WebBrowser1.Url = New Uri("http://manuals.example/servo/regen-sizing.pdf")
        HelpForm.Text = "Regen Help"
        HelpForm.ShowDialog()
        HelpForm.Dispose()
    End Sub

    Private Sub tbInputVoltage_TextChanged(sender As Object, e As EventArgs) Handles tbInputVoltage.TextChanged
        ' Only positive entries are stored in the project, so a blank or zero entry keeps the last
        ' good voltage. Recalculation runs only while the user is typing in the box; text set from
        ' code does not trigger it.
        If tbInputVoltage.TextValue > 0 Then Project.InVoltage = tbInputVoltage.TextValue
        If tbInputVoltage.Focused Then CalculateRegen()
    End Sub

    ''' <summary>
    ''' Returns the drive's bus energy limit. When a bus row exists and the input voltage is
    ''' positive, it uses ½·A·10⁻⁶·(B² − (Vin·C)²); for example, A 1000, B 400, Vin 200 and C 1.414
    ''' give about 40 J. Otherwise it falls back to the drive's stored energy value, and a missing
    ''' drive gives 0.
    ''' </summary>
    Private Function GetAllowableEnergy(Drive As ServoSizeDBDataSet.modelspecRow) As Double

        If IsNothing(Drive) Then
            Return 0
        Else
            Dim ModelBus As ServoSizeDBDataSet.model_busRow = ServoSizeDBDataSet.model_bus.FindByservosp_id(Drive.servosp_id)
            If Not IsNothing(ModelBus) Then
                tbInputVoltage.Enabled = True
                ' The range is set before the text may be replaced, so the default voltage is
                ' checked against the new drive's limits.
                tbInputVoltage.MinimumValue = ModelBus.min_voltage
                tbInputVoltage.MaximumValue = ModelBus.max_voltage
                ToolTip.SetToolTip(tbInputVoltage, tbInputVoltage.TooltipText)
                ' A stored voltage outside the new drive's range is replaced by its default, which
                ' TextChanged then stores in Project.InVoltage.
                If Project.InVoltage < ModelBus.min_voltage Or Project.InVoltage > ModelBus.max_voltage Then
                    tbInputVoltage.Text = ModelBus.default_voltage.ToString
                End If

                If tbInputVoltage.TextValue > 0 Then
                    Return 1 / 2 * (ModelBus.value_A * 10 ^ -6) * (ModelBus.value_B ^ 2 - (tbInputVoltage.TextValue * ModelBus.value_C) ^ 2)
                End If
            Else
                tbInputVoltage.Enabled = False
                ' The drive's own voltage is shown and stored: a previous drive's bus limits no longer apply.
                tbInputVoltage.MinimumValue = Double.MinValue
                tbInputVoltage.MaximumValue = Double.MaxValue
                Dim ModelVoltage As ServoSizeDBDataSet.model_voltageRow = ServoSizeDBDataSet.model_voltage.FindByvoltage_id(Drive.voltage_id)
                If Not IsNothing(ModelVoltage) Then
                    tbInputVoltage.Text = ModelVoltage.voltage.ToString
                Else
                    tbInputVoltage.Text = ""
                End If
            End If

            ' Reached when there is no bus row or the entered voltage is not positive.
            Return Drive.energy

        End If
    End Function
#End Region

#Region "File Operation"

    Private Sub NewProject()
        ' SaveCloseDialog has already given the user the chance to save, so the dirty flag is
        ' cleared before the whole application restarts with a fresh project.
        If SaveCloseDialog() Then
            FormDirty = False
            Application.Restart()
        End If
    End Sub

    Private Sub OpenFile()
        '''''''''''''''''''''''''
        'This routine sets up the dialog to query the directory for a file to open
        '''''''''''''''''''''''''

        If SaveCloseDialog() Then
            Dim fileDialog As New OpenFileDialog
            fileDialog.Filter = "FensaTra files (*.yss)|*.yss"

            ' A cancelled dialog leaves the current project loaded.
            If (fileDialog.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                OpenAtPath(fileDialog.FileName)
            End If
        End If

    End Sub


    ''' <summary>
    ''' Returns True only when the project was written. An empty apppath means the project has never
    ''' been saved, so Save As is used.
    ''' </summary>
    Private Function SaveFile()
        If Project.apppath.Length = 0 Then
            Return SaveAsFile()
        Else
            If Not WriteXML(Project) Then Return False
            FormDirty = False
            Return True
        End If
    End Function

    Private Function SaveAsFile()
        '''''''''''''''''''''''''
        'This routine sets up the file dialog to save
        'the file
        '''''''''''''''''''''''''
        Dim fileDialog As New SaveFileDialog
        Dim prevName As String
        fileDialog.Filter = "FensaTra files (*.yss)|*.yss"
        fileDialog.FileName = Project.FileName

        If (fileDialog.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            prevName = Project.FileName

            Project.apppath = fileDialog.FileName
            ' The project name is the last path segment with its four-character ".yss" extension
            ' removed; for example, "…\axis1.yss" gives "axis1".
            Dim splitpath() As String = fileDialog.FileName.Split("\"c, "/"c)
            Dim filename As String = splitpath(splitpath.Length - 1)
            Project.FileName = filename.Remove(filename.Length - 4)

            If (WriteXML(Project)) Then
                AddToRecentFiles(Project.apppath)
                FormDirty = False
                Return True
            Else
                ' On a failed write, the previous name is restored and apppath is cleared, so the
                ' next save asks for a path again.
                Project.FileName = prevName
                Project.apppath = ""
            End If
        End If
        Return False
    End Function

    Private Sub DisplayHelp()
        Dim helpFilePath As String = Application.StartupPath + "\Resources\SigmaSelect Help Manual.pdf"
        Try
            ' Help.ShowHelp is given the manual's path under the startup folder; any exception it
            ' raises becomes a message box.
            Help.ShowHelp(Me, helpFilePath)

        Catch ex As Exception
            MsgBox("Unable to locate help files", MsgBoxStyle.Critical, "File not found")

        End Try
    End Sub

    ''' <summary>
    ''' Returns True when the caller may go on: no unsaved changes, the user declined to save, or
    ''' saving succeeded. Cancel, or a cancelled or failed save, returns False.
    ''' </summary>
    Private Function SaveCloseDialog()

        '''''''''''''''''''''''''
        'This routine checks to see if changes have been made
        'before closing the project
        '''''''''''''''''''''''''
        If FormDirty Then
            Dim DRes As MsgBoxResult = MsgBox("Would you like to save changes to " & Project.FileName & " before closing?", MsgBoxStyle.YesNoCancel, "Save Before Close?")
            Select Case DRes
                Case MsgBoxResult.Yes
                    Return SaveFile()
                Case MsgBoxResult.No
                    Return True
                Case Else
                    Return False
            End Select
        End If
        Return True

    End Function

    ''' <summary>
    ''' Returns True once the form is filled. An exception from ReadXML or from filling the form is
    ''' reported and gives False, but if it comes after ReadXML, Project already holds the new
    ''' file's data.
    ''' </summary>
    Private Function OpenAtPath(Path As String)
        Try
            Project = ReadXML(Path)


            Project.apppath = Path


            Dim splitpath() As String = Path.Split("\"c, "/"c)
            Dim filename As String = splitpath(splitpath.Length - 1)

            Project.FileName = filename.Remove(filename.Length - 4)

            AddToRecentFiles(Project.apppath)
            AddProjectEventHandlers()
            FillForm()
            Return True
        Catch ex As Exception
            SplashForm.Dispose()
            MsgBox("File was unable to read. Make sure it is a valid FensaTra File.", MsgBoxStyle.Critical, "Invalid file")

        End Try
        Return False
    End Function

    ''' <summary>
    ''' Most-recent-first list of at most ten paths: an existing copy of the path is removed first,
    ''' so reopening a listed file only moves it to the front; only a new path added to a full list
    ''' drops the last entry.
    ''' </summary>
    Private Sub AddToRecentFiles(apppath As String)
        If Not IsNothing(My.Settings.RecentFiles) Then
            My.Settings.RecentFiles.Remove(apppath)
            If My.Settings.RecentFiles.Count = 10 Then
                My.Settings.RecentFiles.RemoveAt(9)
            End If
            My.Settings.RecentFiles.Insert(0, apppath)
        Else
            ' The settings collection starts out as Nothing until the first file is recorded.
            My.Settings.RecentFiles = New Collections.Specialized.StringCollection()
            My.Settings.RecentFiles.Add(apppath)
        End If
        SetRecentFiles()
    End Sub

    ''' <summary>
    ''' Works like OpenAtPath, but first checks that the file exists and offers to remove a missing
    ''' path from the list.
    ''' </summary>
    Private Sub OpenRecentFile(apppath As String)
        If My.Computer.FileSystem.FileExists(apppath) Then
            Try
                Project = ReadXML(apppath)

                Project.apppath = apppath

                Dim splitpath() As String = Project.apppath.Split("\"c, "/"c)
                Dim filename As String = splitpath(splitpath.Length - 1)
                Project.FileName = filename.Remove(filename.Length - 4)

                AddToRecentFiles(Project.apppath)
                AddProjectEventHandlers()
                FillForm()

            Catch ex As Exception
                MsgBox("File was unable to read. Make sure it is a valid FensaTra File.", MsgBoxStyle.Critical, "Invalid file")

            End Try
        Else
            Dim msg = MsgBox("The file: " & apppath & " could not be found. Would you like to remove from recent file list?", MsgBoxStyle.YesNo, "File not found")
            If msg = MsgBoxResult.Yes Then
                My.Settings.RecentFiles.Remove(apppath)
                SetRecentFiles()
            Else
                Return
            End If
        End If

    End Sub

#End Region


    ''' <summary>
    ''' Ticks the motor's series filter so its row is present, selects that row in the results grid,
    ''' then refreshes motor details, the drive list and the torque curve. The tab index is changed
    ''' to 3, then 4, then 1 in that order. A MotorSPID of zero or less does nothing.
    ''' </summary>
    Private Sub SelectMotor(MotorSPID As Integer, DriveSPID As Integer)
        If MotorSPID > 0 Then
            SetSeriesFilters(MotorSPID)
            TabControlMain.SelectedIndex = 3
            MotorResultDataTable.ClearSelection()
            For i = 0 To MotorResultDataTable.RowCount - 1
                If MotorResultDataTable.Rows(i).Cells(MotorspidColumn.Name).Value = MotorSPID Then
                    MotorResultDataTable.Rows(i).Selected = True
                    ' RefreshMotors runs once for each grid row whose id matches.
                    RefreshMotors()
                End If
            Next

            TabControlMain.SelectedIndex = 4
            TabControlMain.SelectedIndex = 1

            RefreshMotorDetails(MotorSPID)
            RefreshDrives()
            SelectDrive(DriveSPID)

            RefreshTorqueCurve()
        End If

    End Sub

    ''' <summary>
    ''' Compares each item's first column with the id; the last match wins and no match leaves the
    ''' current selection. MatchDriveOptions runs in every case.
    ''' </summary>
    Private Sub SelectDrive(DetailsSPID As Integer)
        Dim count As Integer = 0
        For Each drive As DataRowView In DetailsDriveComboBox.Items
            If drive.Row.ItemArray(0) = DetailsSPID Then
                DetailsDriveComboBox.SelectedIndex = count
            End If
            count += 1
        Next
        MatchDriveOptions(True)
    End Sub

    ''' <summary>
    ''' Only ever ticks a filter box and never clears one; categories or series not listed here
    ''' leave the filters unchanged.
    ''' </summary>
    Private Sub SetSeriesFilters(MotorSPID As Integer)
        Dim Motor As ServoSizeDBDataSet.motorspecRow = ServoSizeDBDataSet.motorspec.FindBymotorsp_id(MotorSPID)
        Dim MotorSeries As ServoSizeDBDataSet.motorRow = ServoSizeDBDataSet.motor.FindBymotor_id(Motor.motor_id)
        If MotorSeries.category_id = 3 Then
            ckDD.Checked = True
        ElseIf MotorSeries.category_id = 0 Then
            If MotorSeries.series_id = 7 Then
                ckS7.Checked = True
            ElseIf MotorSeries.series_id = 5 Then
                ckSV.Checked = True
            ElseIf MotorSeries.series_id = 3 Then
                ckSIII.Checked = True
            ElseIf MotorSeries.series_id = 2 Then
                ckSII.Checked = True
            ElseIf MotorSeries.series_id = 1 Then
                ckSI.Checked = True
            ElseIf MotorSeries.series_id = 101 Then
                ckSJ.Checked = True

            End If
        End If
    End Sub
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    'FillForm Set Values on form
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

    Private Sub FillForm()
        ' IsLoading stays set while the fields are filled. Units must be set before the load and
        ' transmission fields, because those divide stored values by the selected unit factors.
        IsLoading = True
        FillUserDataFields()
        MechanismChange()
        SetUnits()
        FillMechFields()
        FillLoad()
        FillTrans()
        SwitchCSV(Project.Profile.EnableCSV)
        ' Profile data, filters and the motor and drive selection are restored only when the table
        ' has more than one row or CSV input is enabled.
        If Project.Profile.TableData.Count > 1 Or Project.Profile.EnableCSV Then
            ' The reference is taken before PopulateTableValues runs, so the profile saved with
            ' the project is what gets plotted when no CSV path is stored or the CSV file fails to
            ' load.
            Dim SavedProfileData As List(Of ProfileDataStruct) = Project.Profile.ProfileData
            ProfileTable.PopulateTableValues(Project.Profile.TableData)
            If Project.Profile.EnableCSV Then
                If Not IsNothing(Project.CSVpath) AndAlso Project.CSVpath.Length > 0 Then
                    tbCSVFile.Text = Project.CSVpath
                    If Not LoadCSV(Project.CSVpath) Then
                        ProfileTable.PlotCSV(SavedProfileData)
                    End If

                Else
                    ProfileTable.PlotCSV(SavedProfileData)
                End If
            End If
            FillFilters()
            If Project.MotorSpId <> 0 Then
                SelectMotor(Project.MotorSpId, Project.DriveSpId)
                ' The saved voltage is written back after the drive is selected. CalculateRegen is
                ' called directly because text set from code does not recalculate while the box is
                ' not focused.
                tbInputVoltage.Text = Project.InVoltage
                CalculateRegen()
            End If
        End If

        IsLoading = False
        ' Cleared last, so a freshly loaded project starts out unmodified.
        FormDirty = False
    End Sub

    Private Sub SetUnits()
        ' Units(7) and Units(8) are not applied here.
        cbLoad1.SelectedIndex = Project.Units(0)
        cbLoad2.SelectedIndex = Project.Units(1)
        cbLoad3.SelectedIndex = Project.Units(2)
        cbLoad4.SelectedIndex = Project.Units(3)
        cbLoad5.SelectedIndex = Project.Units(4)
        cbLoad6.SelectedIndex = Project.Units(5)
        cbLoad7.SelectedIndex = Project.Units(6)
        cbLoad10.SelectedIndex = Project.Units(9)
        cbLoad11.SelectedIndex = Project.Units(10)
        ' Setting -1 first makes each saved index a real change, so the combo boxes raise their
        ' change events even when the index was already equal.
        cbProfileLength.SelectedIndex = -1
        cbProfileTorque.SelectedIndex = -1
        cbProfileTime.SelectedIndex = -1
        cbProfileLength.SelectedIndex = Project.Profile.LUnitIndex
        cbProfileTorque.SelectedIndex = Project.Profile.TUnitIndex
        cbProfileTime.SelectedIndex = Project.Profile.SUnitIndex
    End Sub

    Private Sub FillLoad()


        ' Values are stored in base units and shown divided by the chosen unit factor; for
        ' example, a stored 2.5 with a factor of 0.001 shows as 2500.
        tbLoad1.Text = Project.Load.Mass / cbLoad1.SelectedValue
        tbLoad2.Text = Project.Load.Force / cbLoad2.SelectedValue


        ' When a friction coefficient or force is stored, both are shown and FrictionType and
        ' FrictionValue are overwritten. Otherwise the single FrictionValue goes to the
        ' coefficient box or the force box by type, and the other box is set to 0. When every
        ' friction value is zero, the boxes keep their current text.
        If Project.Load.FrictionCoeff <> 0 Or Project.Load.FrictionForce <> 0 Then
            tbLoad3a.Text = Project.Load.FrictionCoeff
            tbLoad3b.Text = Project.Load.FrictionForce / cbLoad3.SelectedValue
            Project.Load.FrictionType = 0
            Project.Load.FrictionValue = -2
        ElseIf Project.Load.FrictionValue <> 0 Then
            If Project.Load.FrictionType = 0 Then
                tbLoad3a.Text = Project.Load.FrictionValue
                tbLoad3b.Text = 0
            Else
                tbLoad3b.Text = Project.Load.FrictionValue / cbLoad3.SelectedValue
                tbLoad3a.Text = 0
            End If
        End If

        tbLoad4.Text = Project.Load.Incline / cbLoad4.SelectedValue

        CheckCW()

        FillCW()
    End Sub
    Private Sub FillCW()
        ' Counterweight values use the same base-unit-to-display division as the load fields.
        tbCounter1.Text = Project.Counter.Mass / cbCounter1.SelectedValue
        tbCounter2.Text = Project.Counter.Ascending / cbCounter2.SelectedValue
        tbCounter3.Text = Project.Counter.Descending / cbCounter3.SelectedValue
    End Sub

    Private Sub FillTrans()
        ' Gear ratio and efficiency are shown as stored; inertia and added torque are divided by
        ' their unit factors.
        tbLoad9.Text = Project.Transmission.GearRatio
        tbLoad10.Text = Project.Transmission.Inertia / cbLoad10.SelectedValue
        tbLoad11.Text = Project.Transmission.AddTorque / cbLoad11.SelectedValue
        tbLoad12.Text = Project.Transmission.Efficiency
    End Sub

End Class
