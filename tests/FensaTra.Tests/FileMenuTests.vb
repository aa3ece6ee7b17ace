''' <summary>
''' Starts the main ServoSize form against prepared user settings and a saved blank project, and
''' checks that a project object can be built while the data file is missing. The first test writes
''' the settings and the project file before the form is created, because the form reads them at
''' start. It resets the settings at the end so that other tests see the defaults.
''' </summary>
Public Class FileMenuTests
    <Fact>
    Public Sub StartKeepsSavedPositionAndRecentFileGivesTheProjectName()
        Dim settings = Global.FensaTra.My.Settings
        settings.Reset()
        settings.X = 140 : settings.y = 70
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "filemenu.yss")
        Dim blank As New ProjectClass With {.apppath = path}
        For i = 0 To 3
            blank.InertiaVals(i) = New SumInertiaClass
        Next
        WriteXML(blank)
        settings.RecentFiles = New Specialized.StringCollection From {path}
        ' The test host's own arguments make the start report a missing file: its box is answered.
        Dim closer As New Timer With {.Interval = 50, .Enabled = True}
        ' A WinForms timer ticks on the UI thread even inside a modal box's message loop, so every
        ' 50 ms any open modal form is closed with No.
        AddHandler closer.Tick, Sub() Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList().ForEach(Sub(d) d.DialogResult = DialogResult.No)
        Dim f As New ServoSize
        f.Show()
        Application.DoEvents()
        Assert.Equal(New Point(140, 70), f.Location)
        ' The recent-file item shows the file name without its folder or extension.
        Assert.Equal("filemenu", f.RecentFilesToolStripMenuItem.DropDownItems(0).Text)
        f.RecentFilesToolStripMenuItem.DropDownItems(0).PerformClick()
        Assert.EndsWith(" - filemenu", f.Text)
        f.Close()
        f.Dispose()
        closer.Dispose()
        settings.Reset()
    End Sub

    <Fact>
    Public Sub ProjectIsMadeWithoutTheDataFileSoTheStartCanReportIt()
        Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(dir)
        For Each f In IO.Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory)
            If IO.Path.GetFileName(f) <> "ServoSizeDB.xml" Then IO.File.Copy(f, IO.Path.Combine(dir, IO.Path.GetFileName(f)))
        Next
        Dim domain As AppDomain = AppDomain.CreateDomain("nodata", Nothing, New AppDomainSetup With {.ApplicationBase = dir})
        Try
            ' The test passes when the constructor throws nothing in the domain without
            ' ServoSizeDB.xml; it makes no assertion.
            domain.DoCallBack(AddressOf MakeProject)
        Finally
            AppDomain.Unload(domain)
            IO.Directory.Delete(dir, True)
        End Try
    End Sub

    Private Shared Sub MakeProject()
        Dim project As New ProjectClass
    End Sub
End Class
