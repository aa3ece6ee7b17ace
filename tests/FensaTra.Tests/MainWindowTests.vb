Imports System.Reflection

' Mono's X11 driver is not safe for forms on several threads at once: test classes run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The main window as My.Application creates it, driven through its controls under Xvfb.</summary>
Public Class MainWindowTests
    Implements IDisposable
    ' Captions and texts of the modal boxes the window shows; each is answered with Answer.
    Private ReadOnly Shown As New List(Of String)
    ''' <summary>
    ''' The answer given to every modal form other than Units. No makes a "save before close"
    ''' question discard changes, and Cancel keeps the window open.
    ''' </summary>
    Private Answer As DialogResult = DialogResult.No
    Private ReadOnly Closer As New Timer With {.Interval = 50}

    ''' <summary>
    ''' Shared settings object. The constructor resets it before each test, so values such as
    ''' RecentFiles, Company or Width left by an earlier test are cleared.
    ''' </summary>
    Private Shared ReadOnly Settings As Global.FensaTra.My.MySettings = Global.FensaTra.My.Settings

    ' A click as the control receives it from the mouse.
    Private Shared Sub Raise(c As Object, name As String, e As EventArgs)
        ' The method is found by name among the non-public instance methods, and e must be the
        ' argument type it takes. Pumping afterwards lets the messages and layout it posts run.
        c.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {e})
        Pump()
    End Sub

    Public Sub New()
        Settings.Reset()
    End Sub

    Private Function Open() As ServoSize
        AddHandler Closer.Tick, Sub()
                                    ' Forms that need Invoke belong to another thread and cannot
                                    ' be touched from this one, so they are skipped.
                                    For Each d In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal AndAlso Not x.InvokeRequired).ToList()
                                        ' The non-public field is looked up on each form's runtime
                                        ' type. Forms that have it add their message after "|";
                                        ' others add only the caption and "|", as in "Save As|".
                                        Dim m = d.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                        Shown.Add(d.Text & "|" & If(m Is Nothing, "", CStr(m.GetValue(d))))
                                        ' The Else belongs to the single-line If, so both
                                        ' PerformClick calls run for Units and every other form
                                        ' gets Answer. Choosing US is why OptionsHelpAndNotes
                                        ' expects "lb" after the Units menu.
                                        If TypeOf d Is Units Then CType(d, Units).btnUS.PerformClick() : CType(d, Units).btnOK.PerformClick() Else d.DialogResult = Answer
                                    Next
                                End Sub
        Closer.Start()
        ' Exceptions are recorded in Shown, and Close asserts that none were.
        AddHandler Application.ThreadException, AddressOf Failed
        Dim f As New ServoSize
        f.Show()
        Pump()
        ' Clearing here keeps boxes raised during startup out of counts such as the five expected
        ' in OptionsHelpAndNotes.
        Shown.Clear()
        Return f
    End Function

    Private Shared Sub Pump()
        For i = 1 To 5
            Application.DoEvents()
            ' Five passes of 10 ms span about one 50 ms tick of Closer.
            Threading.Thread.Sleep(10)
        Next
    End Sub

    Private Shared Sub Tab(f As ServoSize, index As Integer)
        ' Changing tabs may be refused, as InvalidLoadFieldKeepsTheUserOnTheLoadTab shows, so
        ' callers check SelectedIndex afterwards.
        f.TabControlMain.SelectedIndex = index
        Pump()
    End Sub

    ' Types into a box the way a user does: it has the focus while its text changes.
    Private Shared Sub Type(box As Control, text As String)
        ' Focus is set and pumped before the text changes, so handlers that check which box has
        ' the focus see this one.
        box.FindForm().ActiveControl = box
        box.Focus()
        Pump()
        box.Text = text
        Pump()
    End Sub

    ' An exception in an event handler, which Mono would otherwise answer by ending the application.
    Private Sub Failed(sender As Object, e As Threading.ThreadExceptionEventArgs)
        Shown.Add("Exception|" & e.Exception.ToString())
    End Sub

    Private Sub Close(f As ServoSize)
        ' Resetting to No makes any save question on close discard the changes, so the window
        ' actually closes.
        Answer = DialogResult.No
        f.Close()
        f.Dispose()
        ' This check runs after disposal, so it also catches exceptions raised while the window
        ' closes.
        Assert.DoesNotContain(Shown, Function(x) x.StartsWith("Exception|"))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Any window a failed test left open is closed. ToList is needed because each Close
        ' removes the form from OpenForms.
        For Each f In Application.OpenForms.OfType(Of ServoSize)().ToList()
            Close(f)
        Next
        Closer.Dispose()
        ' ThreadException is a static event, so the handler is removed or it would keep recording
        ' into this finished test.
        RemoveHandler Application.ThreadException, AddressOf Failed
    End Sub

    Private Shared Sub OpenRecent(f As ServoSize)
        ' Opens the first entry of Recent Files, which tests set in Settings.RecentFiles before
        ' calling Open.
        f.RecentFilesToolStripMenuItem.DropDownItems(0).PerformClick()
        Pump()
    End Sub

    ' Ball screw, 10 kg, 10 mm lead, one trapezoid move of 100 mm in 1 s, sized.
    Private Function Sized() As ServoSize
        Dim f = Open()
        Tab(f, 1)
        Type(f.tbLoad1, "10")
        ' The lead unit is set to mm before typing, so the 10 typed next means 10 mm.
        f.cbLoad5.SelectedIndex = f.cbLoad5.FindStringExact("mm")
        Type(f.tbLoad5, "10")
        Tab(f, 2)
        f.cbProfileLength.SelectedIndex = f.cbProfileLength.FindStringExact("mm")
        ' The move as an opened project's table brings it.
        Dim rows As New List(Of TableClass) From {New TableClass(0, 0, Nothing, 0), New TableClass(0, 0, Nothing, 0), New TableClass(0, 0, Nothing, 0)}
        rows(1).Type = New TrapezoidClass().TypeString
        rows(1).WizardValues.Distance = 100
        f.ProfileTable.PopulateTableValues(rows)
        ' The Sizing tab is only reached if the load and profile are valid.
        ' SizingTabListsMotorsWithRequiredTorqueAndFilters asserts the index is 3.
        Tab(f, 3)
        Return f
    End Function

    <Fact>
    Public Sub StartLoadsDatabaseTitleAndWindowSize()
        Dim f = Open()
        ' More than one result row shows that the motor database was loaded.
        Assert.True(f.MotorResultDataTable.RowCount > 1)
        ' The title must end in "Untitled1", whose length is 9. For "X - Untitled1" (length 13),
        ' IndexOf returns 4, which is 13 − 9; a trailing "*" would make the check fail.
        Assert.Equal(f.Text.IndexOf("Untitled1"), f.Text.Length - 9)
        ' After the reset, the window width comes from the default setting.
        Assert.Equal(Settings.Width, f.Width)
        Close(f)
    End Sub

    <Fact>
    Public Sub InfoTabKeepsTheUsersOwnDataInSettings()
        Dim f = Open()
        Type(f.tbCompany, "Acme")
        Type(f.tbCustomer, "Bob")
        ' The company is written to Settings as it is typed, before any save.
        Assert.Equal("Acme", Settings.Company)
        ' The trailing "*" marks the project as having unsaved changes.
        Assert.EndsWith("*", f.Text)
        Close(f)
    End Sub

    <Fact>
    Public Sub LoadTabRelabelsByMechanismAndOpensCounterweight()
        Dim f = Open()
        Tab(f, 1)
        f.btnMech6.PerformClick()
        Assert.Equal("Rotating Inertia", f.lblLoad1.Text)
        Assert.Equal("item_id = 7", f.BindingUnitLoad1.Filter)
        Assert.False(f.tlpMechanism.Visible)
        ' Choosing index 0 from the combo brings back the load labels that btnMech6 had replaced.
        f.cbMechanism.SelectedIndex = 0
        Assert.Equal("Load Mass", f.lblLoad1.Text)
        Assert.Equal("Lead (unit/rev)", f.lblLoad5.Text)
        Type(f.tbLoad4, "30")
        Type(f.tbLoad1, "1")
        Assert.False(f.SplitContainerLoadCounter.Panel2Collapsed)
        ' The counterweight's forces go with it when the rotary table hides it.
        Type(f.tbCounter2, "5")
        Type(f.tbCounter3, "4")
        Type(f.tbLoad1, "1")
        ' Project is a private field read by reflection. The same object is still held after
        ' btnMech6, so the later checks see what the rotary table does to it.
        Dim project = CType(GetType(ServoSize).GetField("Project", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), ProjectClass)
        Assert.Equal(4, project.Counter.Descending)
        f.btnMech6.PerformClick()
        Assert.Equal(0, project.Counter.Ascending)
        Assert.Equal(0, project.Counter.Descending)
        Close(f)
    End Sub

    <Fact>
    Public Sub InvalidLoadFieldKeepsTheUserOnTheLoadTab()
        Dim f = Open()
        Tab(f, 1)
        Type(f.tbLoad1, "abc")
        Tab(f, 3)
        ' The tab stays at 1, and the invalid field's box is recorded as caption|text.
        Assert.Equal(1, f.TabControlMain.SelectedIndex)
        Assert.Contains("Invalid value|Load Mass does not contain a valid value.", Shown)
        Close(f)
    End Sub

    <Fact>
    Public Sub ProfileTabPlotsTheMoveAndImportsCsv()
        Dim f = Sized()
        Tab(f, 2)
        Assert.True(f.ProfileChart.Series("Position").Points.Count > 10)
        ' The last position equals the move's distance of 100, in mm because the profile length
        ' unit was set to mm.
        Assert.Equal(100, f.ProfileChart.Series("Position").Points.Last.YValues(0), 6)
        ' A legend item is hovered, then a point past the CSV's four, which the replot below takes away.
        Dim spots = Enumerable.Range(0, 100).SelectMany(Function(x) Enumerable.Range(0, 100).Select(Function(y) New MouseEventArgs(MouseButtons.None, 0, x * 8, y * 8, 0)))
        Raise(f.ProfileChart, "OnMouseMove", spots.First(Function(m) f.ProfileChart.HitTest(m.X, m.Y).ChartElementType = DataVisualization.Charting.ChartElementType.LegendItem))
        Raise(f.ProfileChart, "OnMouseMove", spots.First(Function(m) f.ProfileChart.HitTest(m.X, m.Y).PointIndex > 4))
        Dim path = IO.Path.GetTempFileName()
        ' Four CR-ended "time,position" lines, which give the 4 points asserted after Use.
        IO.File.WriteAllText(path, "0,0" & vbCr & "0.1,1" & vbCr & "0.2,4" & vbCr & "0.3,9" & vbCr)
        f.ImportProfileToolStripMenuItem.PerformClick()
        Assert.False(f.ProfileSplitContainer.Panel2Collapsed)
        f.tbCSVFile.Text = path
        f.btnUseCSV.PerformClick()
        Assert.Equal(4, f.ProfileChart.Series("Position").Points.Count)
        ' This hover comes after the replot has removed the point hovered earlier; an exception
        ' raised here would be recorded by Failed.
        Raise(f.ProfileChart, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 0, 0, 0))
        f.btnRemoveCSV.PerformClick()
        Assert.Equal(0, f.ProfileChart.Series("Position").Points.Count)
        ' Units picked with the mouse after the message box of a Use with no file are the project's.
        f.tbCSVFile.Text = ""
        ' With no file given, Use raises a message box, which the timer answers.
        f.btnUseCSV.PerformClick()
        For Each unit In {f.cbProfileLength, f.cbProfileTorque, f.cbProfileTime}
            ' The mouse down comes before each index change, so the change follows it as a user's
            ' pick does.
            Raise(unit, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
            unit.SelectedIndex = 2
            Pump()
        Next
        Dim profile = CType(GetType(ServoSize).GetField("Project", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), ProjectClass).Profile
        ' All three unit indices are kept in the project's profile.
        Assert.Equal({2, 2, 2}, {profile.LUnitIndex, profile.TUnitIndex, profile.SUnitIndex})
        Close(f)
    End Sub

    <Fact>
    Public Sub SizingTabListsMotorsWithRequiredTorqueAndFilters()
        Dim f = Sized()
        Assert.Equal(3, f.TabControlMain.SelectedIndex)
        Dim rows = f.MotorResultDataTable.RowCount
        Assert.True(rows > 1)
        Assert.True(CDbl(f.MotorResultDataTable.Rows(0).Cells("TrmsreqColumn").Value) > 0)
        Raise(f.ckSV, "OnClick", EventArgs.Empty)
        ' Toggling the check box with a click filters out a series, so fewer rows remain.
        Assert.True(f.MotorResultDataTable.RowCount < rows)
        ' A chosen model stays chosen while another series is switched.
        f.cbNameFilter.SelectedIndex = f.cbNameFilter.FindStringExact("R7A")
        Raise(f.ckSV, "OnClick", EventArgs.Empty)
        Assert.Equal("R7A", f.cbNameFilter.Text)
        Close(f)
    End Sub

    <Fact>
    Public Sub SelectingAMotorFillsDetailsAndRegen()
        Dim f = Sized()
        ' The cell is selected before the click because the selection decides which motor is
        ' shown; clearing it later, at the second click, removes the curves.
        f.MotorResultDataTable.Rows(0).Cells(0).Selected = True
        Raise(f.MotorResultDataTable, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
        Tab(f, 4)
        Assert.Equal(4, f.TabControlMain.SelectedIndex)
        Assert.Equal(f.MotorResultDataTable.Rows(0).Cells(0).Value, f.lblMotorVal1.Text)
        Assert.Equal(4, f.TorqueSpeedChart.Series("Continuous").Points.Count)
        Assert.Equal(6, f.TorqueSpeedChart.Series("Derating").Points.Count)
        Assert.EndsWith(" Nm", f.lblAppVal6.Text)
        ' Hovering over the torque profile chart fills the breakdown box.
        Raise(f.TorqueProfileChart, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 300, 100, 0))
        Assert.StartsWith("Total: ", f.tbTBreakdown.Text)
        f.btnAxisSwap.PerformClick()
        Assert.Equal("Speed (RPM)", f.TorqueSpeedChart.ChartAreas(0).AxisX.Title)
        Tab(f, 5)
        ' "--" means nothing was computed, so a value here shows regeneration was calculated.
        Assert.NotEqual("--", f.lblRegenReq.Text)
        Assert.Contains(" J", f.tbRegenEQ.Text)
        f.btnRegenHelp.PerformClick()
        Assert.Contains(Shown, Function(x) x.StartsWith("Regen Help|"))
        ' A click that leaves no motor selected takes every curve away, the derating one too.
        f.MotorResultDataTable.Rows(0).Cells(0).Selected = False
        Raise(f.MotorResultDataTable, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
        Assert.Equal(0, f.TorqueSpeedChart.Series("Derating").Points.Count)
        Close(f)
    End Sub

    ' R5A-04 runs on D5-08-D (400 VAC) and D3-04-A (200 VAC), which share a control interface.
    <Fact>
    Public Sub PickingAVoltageSelectsTheDriveWithIt()
        Dim f = Sized()
        ' First throws if that model is not among the results.
        Dim row = f.MotorResultDataTable.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value).StartsWith("R5A-04"))
        row.Cells(0).Selected = True
        Raise(f.MotorResultDataTable, "OnCellClick", New DataGridViewCellEventArgs(0, row.Index))
        Tab(f, 4)
        ' The motor's first voltage, and a drive with it.
        Assert.Equal("200 VAC", f.DetailsOption4ComboBox.Text)
        Assert.Equal("D3-04-A", f.DetailsDriveComboBox.Text)
        Dim project = CType(GetType(ServoSize).GetField("Project", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), ProjectClass)
        ' Picks with the mouse; the drive's own voltage follows a drive picked in its turn.
        For Each pick In {"400 VAC|D5-08-D", "200 VAC|D3-04-A"}
            Raise(f.DetailsOption4ComboBox, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
            f.DetailsOption4ComboBox.SelectedIndex = f.DetailsOption4ComboBox.FindStringExact(pick.Split("|"c)(0))
            Pump()
            Assert.Equal(pick.Split("|"c)(1), f.DetailsDriveComboBox.Text)
            Assert.Equal(pick.Split("|"c)(1), project.DrivePartNo)
            ' Leaving the tab and coming back checks that the pick still holds after the tab is
            ' shown again.
            Tab(f, 5)
            Tab(f, 4)
        Next
        Raise(f.DetailsDriveComboBox, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        f.DetailsDriveComboBox.SelectedIndex = f.DetailsDriveComboBox.FindStringExact("D5-08-D")
        Pump()
        Assert.Equal("400 VAC", f.DetailsOption4ComboBox.Text)
        ' Back from a drive without bus data, Regeneration takes a voltage in the bus range again.
        Tab(f, 5)
        Assert.Equal({"400", "64.9"}, {f.tbInputVoltage.Text, f.lblRegenAllow.Text})
        Close(f)
    End Sub

    <Fact>
    Public Sub DefaultSizeLeavesRoomForMotorDetailsAndSizingButtons()
        Dim f = Sized()
        ' The lower bound of 1 fails a zero-size layout; the upper bound keeps the button inside
        ' the filter panel.
        Assert.InRange(f.btnShowAllMotors.Right, 1, f.tlpResultsFilters.ClientSize.Width)
        f.MotorResultDataTable.Rows(0).Cells(0).Selected = True
        Raise(f.MotorResultDataTable, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
        Tab(f, 4)
        ' Every row of the motor's ratings lies inside the group box.
        Assert.InRange(f.tlpDetails.GetRowHeights().Sum(), 1, Math.Min(f.tlpDetails.Height, f.gbSelectedMotor.ClientSize.Height - f.tlpDetails.Top))
        Close(f)
    End Sub

    <Fact>
    Public Sub FileSaveOpenRecentAndCloseQuestion()
        ' A fixed name in the temp folder; WriteXML writes the project there before the window
        ' opens it.
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "mainwin.yss")
        Dim blank As New ProjectClass With {.apppath = path}
        For i = 0 To 3
            blank.InertiaVals(i) = New SumInertiaClass
        Next
        WriteXML(blank)
        Settings.RecentFiles = New Specialized.StringCollection From {path}
        Dim f = Open()
        OpenRecent(f)
        Tab(f, 1)
        Type(f.tbLoad1, "12")
        Type(f.tbProject, "Press")
        ' The typed changes star the title, and saving clears it.
        Assert.EndsWith("mainwin*", f.Text)
        f.SaveToolStripMenuItem.PerformClick()
        Assert.EndsWith("mainwin", f.Text)
        Close(f)
        f = Open()
        OpenRecent(f)
        Assert.Equal("Press", f.tbProject.Text)
        Assert.Equal(12, CDbl(f.tbLoad1.Text), 6)
        Type(f.tbNotes, "x")
        ' With Cancel as the answer to the save question, Close leaves the window open.
        Answer = DialogResult.Cancel
        f.Close()
        Assert.True(f.Visible)
        Assert.Contains("Save Before Close?|Would you like to save changes to mainwin before closing?", Shown)
        ' A save that cannot write the file leaves the changes marked as unsaved.
        IO.File.Delete(path)
        IO.Directory.CreateDirectory(path)
        f.SaveToolStripMenuItem.PerformClick()
        IO.Directory.Delete(path)
        Assert.Contains(Shown, Function(x) x.StartsWith("Save Error|"))
        Assert.EndsWith("mainwin*", f.Text)
        Close(f)
    End Sub

    <Fact>
    Public Sub OptionsHelpAndNotes()
        Dim f = Open()
        f.UnitsToolStripMenuItem.PerformClick()
        ' The Units dialog is answered with US by the timer, which gives "lb".
        Assert.Equal("lb", f.cbLoad1.Text)
        f.MotorPowerToolStripMenuItem.PerformClick()
        Assert.True(f.PowerColumn.Visible)
        f.RatedTorqueToolStripMenuItem.PerformClick()
        ' Or evaluates both sides, so the assertion requires both columns to be hidden.
        Assert.False(f.TrmsratColumn.Visible Or f.TrmsfosColumn.Visible)
        f.AboutToolStripMenuItem.PerformClick()
        f.ExportCSVToolStripMenuItem.PerformClick()
        f.HelpFilesToolStripMenuItem.PerformClick()
        Raise(f.lblGearMotorDisclaimer, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
        Assert.Contains(Shown, Function(x) x.StartsWith("Additional Information Regarding Gearmotors|"))
        ' Units, About, the export's save dialog, the help viewer's own message and the gearmotor note.
        Assert.Contains("Save As|", Shown)
        ' Exactly five boxes: the five listed in the comment above.
        Assert.Equal(5, Shown.Count)
        Close(f)
    End Sub
End Class
