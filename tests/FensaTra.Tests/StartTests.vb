Public Class StartTests
    <Fact>
    Public Sub TestValueGivesTheNumberOrNaN()
        Assert.Equal(12.5, FunctionsModule.TestValue((12.5).ToString()))
        Assert.True(Double.IsNaN(FunctionsModule.TestValue("abc")))
    End Sub

    <Fact>
    Public Sub SettingIsWrittenAndReadBack()
        ' The window position starts unknown, so SetFormSize leaves the location alone.
        Dim settings = Global.FensaTra.My.Settings
        Assert.True(Double.IsNaN(settings.X))
        settings.Company = "Acme"
        Assert.Equal("Acme", settings.Company)
    End Sub
End Class
