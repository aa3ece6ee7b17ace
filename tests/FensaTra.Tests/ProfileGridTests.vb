Imports System.Reflection

''' <summary>A fresh profile table, driven as a user picks a move type in its last row.</summary>
Public Class ProfileGridTests
    Private Shared Sub Pump()
        For i = 1 To 5
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
    End Sub

    ' A fresh table on a tab page first shown after the form, as the main window holds it.
    Private Shared Function NewTable() As ProfileTable
        Dim f As New Form, t As New TabControl, p As New ProfileTable
        t.TabPages.Add("Load")
        t.TabPages.Add("Profile")
        t.TabPages(1).Controls.Add(p)
        f.Controls.Add(t)
        f.Show()
        t.SelectedIndex = 1
        Pump()
        Return p
    End Function

    ' Picks a move type in the grid's last row as a user does, then Tab.
    Private Shared Sub AddMove(p As ProfileTable, type As String)
        Dim g = p.ProfileDataTable
        g.Focus()
        g.CurrentCell = g.Rows(g.RowCount - 1).Cells(0)
        g.BeginEdit(True)
        CType(g.EditingControl, ComboBox).SelectedItem = type
        g.GetType().GetMethod("ProcessDialogKey", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, {Keys.Tab})
        Pump()
    End Sub

    <Fact>
    Public Sub TypeChosenInTheLastRowMakesAMove()
        Dim p = NewTable()
        AddMove(p, New TrapezoidClass().TypeString)
        Assert.Equal(3, p.ProfileDataTable.RowCount)
        Assert.Equal(New TrapezoidClass().TypeString, p.TableData(1).Type)
        Assert.Equal(1, p.TableData(1).Time)
        Assert.True(p.tlpTypeWizard.Enabled)
        p.FindForm().Dispose()
    End Sub

    <Fact>
    Public Sub RowHeaderMenuInsertsAboveAndDeletesTheClickedMove()
        Dim p = NewTable(), g = p.ProfileDataTable
        AddMove(p, New TrapezoidClass().TypeString)
        AddMove(p, New DwellClass().TypeString)
        ' A right click on the first move's header, as the window receives it from the mouse.
        Dim wndProc = GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim rightClick = Sub(row As Integer)
                             Dim at As New IntPtr((g.GetRowDisplayRectangle(row, False).Top + 5) << 16 Or 5)
                             wndProc.Invoke(g, {Message.Create(g.Handle, &H204, New IntPtr(2), at)})
                             wndProc.Invoke(g, {Message.Create(g.Handle, &H205, IntPtr.Zero, at)})
                             Pump()
                             Assert.True(p.RowHeaderMenuStrip.Visible)
                         End Sub
        rightClick(1)
        p.InsertRowToolStripMenuItem.PerformClick()
        Pump()
        Assert.Equal(5, g.RowCount)
        Assert.Equal(New TrapezoidClass().TypeString, p.TableData(2).Type)
        Assert.Equal(New DwellClass().TypeString, p.TableData(3).Type)
        rightClick(2)
        p.DeleteRowToolStripMenuItem.PerformClick()
        Assert.Equal(4, g.RowCount)
        Assert.Equal(New DwellClass().TypeString, p.TableData(2).Type)
        p.FindForm().Dispose()
    End Sub

    ' The Sizing tab refused for want of a profile, as a new user meets it: its message box leaves Mono's
    ' focus nowhere. A type then picked in the last row's combo, with the edit ended by a click on the
    ' start row, as the window receives them from the mouse, still makes the move.
    <Fact>
    Public Sub TypePickedAfterTheSizingTabRefusedIsKeptWhenAClickEndsTheEdit()
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick, Sub() Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList().ForEach(Sub(d) d.DialogResult = DialogResult.OK)
        closer.Start()
        Dim f As New ServoSize, g = f.ProfileTable.ProfileDataTable
        f.Show()
        f.TabControlMain.SelectedIndex = 1
        For Each box In {f.tbLoad1, f.tbLoad5}
            f.ActiveControl = box
            box.Focus()
            box.Text = If(box Is f.tbLoad1, "10", "0.01")
        Next
        f.TabControlMain.SelectedIndex = 2
        Pump()
        f.TabControlMain.SelectedIndex = 3
        Pump()
        Assert.Equal(2, f.TabControlMain.SelectedIndex)
        Dim wndProc = GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim click = Sub(row As Integer, col As Integer)
                        Dim cell = g.GetCellDisplayRectangle(col, row, False)
                        Dim at As New IntPtr((cell.Top + 5) << 16 Or (cell.Left + 5))
                        wndProc.Invoke(g, {Message.Create(g.Handle, &H201, New IntPtr(1), at)})
                        wndProc.Invoke(g, {Message.Create(g.Handle, &H202, IntPtr.Zero, at)})
                        Pump()
                    End Sub
        click(1, 0)
        click(1, 0)
        CType(g.EditingControl, ComboBox).SelectedItem = New TrapezoidClass().TypeString
        click(0, 1)
        Assert.Equal(New TrapezoidClass().TypeString, f.ProfileTable.TableData(1).Type)
        Assert.Equal(New TrapezoidClass().TypeString, g.Rows(1).Cells(0).Value)
        f.Close()
        f.Dispose()
        closer.Dispose()
    End Sub

    ' A project with moves, or with an imported CSV profile, opened before the profile tab was first
    ' shown: showing it then keeps the rows and the CSV profile and changes nothing.
    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub ProjectOpensBeforeTheProfileTabIsShown(csv As Boolean)
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "profilegrid.yss")
        Dim saved As New ProjectClass With {.apppath = path}
        For i = 0 To 3
            saved.InertiaVals(i) = New SumInertiaClass
        Next
        saved.Profile.TableData = New List(Of TableClass) From {New TableClass(0, 0, Nothing, 0), New TableClass(0, 0, Nothing, 0), New TableClass(0, 0, Nothing, 0)}
        saved.Profile.TableData(1).Type = New TrapezoidClass().TypeString
        If csv Then
            saved.CSVpath = IO.Path.ChangeExtension(path, "csv")
            IO.File.WriteAllText(saved.CSVpath, "0,0" & vbCrLf & "0.5,0.1" & vbCrLf & "1,0.3" & vbCrLf & "1.5,0.4" & vbCrLf)
            saved.Profile.EnableCSV = True
        End If
        WriteXML(saved)
        Global.FensaTra.My.Settings.RecentFiles = New Specialized.StringCollection From {path}
        ' Answers the window's message boxes (the testhost's own arguments name no project).
        Dim shown As New List(Of String), closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick, Sub()
                                    For Each d In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                        shown.Add(d.Text)
                                        d.DialogResult = DialogResult.No
                                    Next
                                End Sub
        closer.Start()
        Dim f As New ServoSize
        f.Show()
        Pump()
        shown.Clear()
        f.RecentFilesToolStripMenuItem.DropDownItems(0).PerformClick()
        Pump()
        Assert.Empty(shown)
        ' A CSV project keeps only the start row and the placeholder.
        Dim rows = If(csv, 2, 3)
        Assert.Equal(rows, f.ProfileTable.TableData.Count)
        f.TabControlMain.SelectedIndex = 2
        Pump()
        Assert.DoesNotContain("*", f.Text)
        Assert.Equal(rows, f.ProfileTable.TableData.Count)
        If csv Then Assert.Equal(4, f.ProfileTable.PlotData.Count)
        f.Dispose()
        closer.Dispose()
    End Sub
End Class
