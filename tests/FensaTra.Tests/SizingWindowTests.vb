Imports System.Reflection

''' <summary>The sizing and motor tabs driven as the mouse drives them under Mono.</summary>
Public Class SizingWindowTests

    Private Shared Sub Raise(c As Object, name As String, e As EventArgs)
        c.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {e})
        Pump()
    End Sub

    Private Shared Sub Pump()
        For i = 1 To 5
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
    End Sub

    Private Shared Sub Tab(f As ServoSize, index As Integer)
        f.TabControlMain.SelectedIndex = index
        Pump()
    End Sub

    <Fact>
    Public Sub ClickingAPartNumberSelectsItsRowForTheDetailsTab()
        ' The test host's own arguments make the window report a missing project file: that box is closed.
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick, Sub() Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList().ForEach(Sub(d) d.DialogResult = DialogResult.OK)
        closer.Start()
        Dim f As New ServoSize
        f.Show()
        Tab(f, 1)
        For Each box In {f.tbLoad1, f.tbLoad5}
            f.ActiveControl = box
            box.Focus()
            box.Text = If(box Is f.tbLoad1, "10", "0.01")
        Next
        Tab(f, 2)
        Dim rows As New List(Of TableClass) From {New TableClass(0, 0, Nothing, 0), New TableClass(0, 0, Nothing, 0), New TableClass(0, 0, Nothing, 0)}
        rows(1).Type = New TrapezoidClass().TypeString
        rows(1).WizardValues.Distance = 0.1
        f.ProfileTable.PopulateTableValues(rows)
        Tab(f, 3)
        Dim grid = f.MotorResultDataTable
        Dim cell = grid.GetCellDisplayRectangle(0, 1, False)
        Dim at As New MouseEventArgs(MouseButtons.Left, 1, cell.X + 5, cell.Y + 5, 0)
        Raise(grid, "OnMouseDown", at)
        Raise(grid, "OnMouseUp", at)
        Assert.Equal(1, grid.SelectedRows.Count)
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
        Dim project = CType(GetType(ServoSize).GetField("Project", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), ProjectClass)
        f.ckVoltage.Checked = False
        f.cbVolFilter.SelectedIndex = 1
        Assert.Equal(0, project.Filters.Voltage)
        f.ckVoltage.Checked = True
        Assert.Equal(CInt(f.cbVolFilter.SelectedValue), project.Filters.Voltage)
        f.Close()
        f.Dispose()
        closer.Dispose()
    End Sub

End Class
