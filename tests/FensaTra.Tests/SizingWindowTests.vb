Imports System.Reflection

''' <summary>The sizing and motor tabs driven as the mouse drives them under Mono.</summary>
Public Class SizingWindowTests

    ''' <summary>
    ''' Calls a non-public instance method such as OnMouseDown through reflection, as a real click
    ''' would, then pumps messages; if the name is wrong, GetMethod returns Nothing and the call
    ''' fails.
    ''' </summary>
    Private Shared Sub Raise(c As Object, name As String, e As EventArgs)
        c.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {e})
        Pump()
    End Sub

    Private Shared Sub Pump()
        ' Five rounds of DoEvents with 10 ms pauses give posted messages and short timers time to
        ' run.
        For i = 1 To 5
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
    End Sub

    Private Shared Sub Tab(f As ServoSize, index As Integer)
        ' Pumping after the switch lets the tab-change handlers finish before the test goes on.
        f.TabControlMain.SelectedIndex = index
        Pump()
    End Sub

    <Fact>
    Public Sub ClickingAPartNumberSelectsItsRowForTheDetailsTab()
        ' The test host's own arguments make the window report a missing project file: that box is closed.
        Dim closer As New Timer With {.Interval = 50}
        ' Every 50 ms, each open modal form gets DialogResult OK, which closes it.
        AddHandler closer.Tick, Sub() Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList().ForEach(Sub(d) d.DialogResult = DialogResult.OK)
        closer.Start()
        Dim f As New ServoSize
        f.Show()
        Tab(f, 1)
        ' Each box is made active and focused before its text changes, as typing into it would.
        For Each box In {f.tbLoad1, f.tbLoad5}
            f.ActiveControl = box
            box.Focus()
            box.Text = If(box Is f.tbLoad1, "10", "0.01")
        Next
        Tab(f, 2)
        ' Of the three rows, only the middle one gets a trapezoid type with a distance of 0.1.
        Dim rows As New List(Of TableClass) From {New TableClass(0, 0, Nothing, 0), New TableClass(0, 0, Nothing, 0), New TableClass(0, 0, Nothing, 0)}
        rows(1).Type = New TrapezoidClass().TypeString
        rows(1).WizardValues.Distance = 0.1
        f.ProfileTable.PopulateTableValues(rows)
        Tab(f, 3)
        Dim grid = f.MotorResultDataTable
        ' Column 0 of row 1; the click lands 5 pixels inside that cell.
        Dim cell = grid.GetCellDisplayRectangle(0, 1, False)
        Dim at As New MouseEventArgs(MouseButtons.Left, 1, cell.X + 5, cell.Y + 5, 0)
        Raise(grid, "OnMouseDown", at)
        Raise(grid, "OnMouseUp", at)
        Assert.Equal(1, grid.SelectedRows.Count)
        ' The part number in the clicked row's first cell must become the details combo text.
        Assert.Equal(grid.Rows(1).Cells(0).Value, f.DetailsMotorComboBox.Text)
        Tab(f, 4)
        Assert.Equal(4, f.TabControlMain.SelectedIndex)
        f.Close()
        f.Dispose()
        closer.Dispose()
    End Sub

    <Fact>
    Public Sub VoltageChosenWhileTheFilterIsOffIsNotStored()
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick, Sub() Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList().ForEach(Sub(d) d.DialogResult = DialogResult.OK)
        closer.Start()
        Dim f As New ServoSize
        f.Show()
        Pump()
        ' The private Project field is read through reflection to see what the window stored.
        Dim project = CType(GetType(ServoSize).GetField("Project", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), ProjectClass)
        f.ckVoltage.Checked = False
        f.cbVolFilter.SelectedIndex = 1
        ' While the filter is off, picking index 1 must leave the stored voltage at 0; turning the
        ' filter on stores the selected value.
        Assert.Equal(0, project.Filters.Voltage)
        f.ckVoltage.Checked = True
        Assert.Equal(CInt(f.cbVolFilter.SelectedValue), project.Filters.Voltage)
        f.Close()
        f.Dispose()
        closer.Dispose()
    End Sub

    ' A 100 x 100 x 10 mm heat sink with the motor tab's coefficients: Hsr 1.024, Rth 1, Beta 3 at
    ' 25 °C gives a rise of 3.1 K. Beta times 0.00393 at 1 or more has no steady rise.
    <Fact>
    Public Sub LinearCoilTemperatureUsesTheHandedCoefficientsAndWarnsOfRunaway()
        Using host As New Form, t As New LinearTempUserControl
            host.Controls.Add(t)
            host.Show()
            ' The height box is found by name in the control tree.
            t.WidthTextBox.Text = "100" : t.LengthTextBox.Text = "100" : t.Controls.Find("HeightTextBox", True)(0).Text = "10" : t.AmbientTextBox.Text = "25"
            t.MaterialComboBox.SelectedIndex = 0
            Dim share() As Double = {50, 50, 50, 50, 50, 50}
            t.SetValues(0, {1, 0}, {0, 0, 1}, {0, 0, 0}, 1, 1, share, share, 10, 130)
            ' The text is compared at one decimal place, so 3.0954 must show as "3.1".
            Assert.Equal((3.0954).ToString("F1"), t.CoilRiseTextBox.Text)
            Assert.False(t.WarningLabel.Visible)
            ' Only the fifth argument changes, from 1 to 100, and the warning must then show.
            t.SetValues(0, {1, 0}, {0, 0, 1}, {0, 0, 0}, 100, 1, share, share, 10, 130)
            Assert.True(t.WarningLabel.Visible)
        End Using
    End Sub

End Class
