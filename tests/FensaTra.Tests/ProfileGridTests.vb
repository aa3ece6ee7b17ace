Imports System.Reflection

''' <summary>A fresh profile table, driven as a user picks a move type in its last row.</summary>
Public Class ProfileGridTests
    Private Shared Sub Pump()
        For i = 1 To 5
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
    End Sub

    <Fact>
    Public Sub TypeChosenInTheLastRowMakesAMove()
        ' On a tab page first shown after the form, as the main window holds it.
        Dim f As New Form, t As New TabControl, p As New ProfileTable
        t.TabPages.Add("Load")
        t.TabPages.Add("Profile")
        t.TabPages(1).Controls.Add(p)
        f.Controls.Add(t)
        f.Show()
        t.SelectedIndex = 1
        Pump()
        Dim g = p.ProfileDataTable
        g.Focus()
        g.CurrentCell = g.Rows(1).Cells(0)
        g.BeginEdit(True)
        CType(g.EditingControl, ComboBox).SelectedItem = New TrapezoidClass().TypeString
        g.GetType().GetMethod("ProcessDialogKey", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, {Keys.Tab})
        Pump()
        Assert.Equal(3, g.RowCount)
        Assert.Equal(New TrapezoidClass().TypeString, p.TableData(1).Type)
        Assert.Equal(1, p.TableData(1).Time)
        Assert.True(p.tlpTypeWizard.Enabled)
        f.Dispose()
    End Sub
End Class
