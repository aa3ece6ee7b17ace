Public NotInheritable Class About

    Private Sub About_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Text = "About " & My.Application.Info.ProductName
        lblInfo.Text = My.Application.Info.ProductName & vbCrLf & "Version " & My.Application.Info.Version.ToString & vbCrLf & My.Application.Info.Copyright
    End Sub

End Class
