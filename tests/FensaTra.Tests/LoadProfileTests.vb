''' <summary>Load and profile tab regressions found by hand, through the main window under Xvfb.</summary>
Public Class LoadProfileTests
    Implements IDisposable
    ''' <summary>
    ''' The window under test; xUnit builds a new instance of this class for each test, so each test
    ''' gets its own window, already shown with its second tab selected.
    ''' </summary>
    Private ReadOnly F As New ServoSize
    Private ReadOnly Shown As New List(Of String)
    ''' <summary>
    ''' Because it has a Tick event, this is a Windows Forms timer, so its ticks run on the UI
    ''' thread. Ticks are still dispatched while a modal dialog runs its own message loop, so a
    ''' PerformClick that opens a dialog returns once the tick closes it.
    ''' </summary>
    Private ReadOnly Closer As New Timer With {.Interval = 50}
    ''' <summary>
    ''' The timer applies this to each modal form. By default it only accepts with OK; tests replace
    ''' it to fill a dialog's controls before accepting.
    ''' </summary>
    Private OnDialog As Action(Of Form) = Sub(d) d.DialogResult = DialogResult.OK

    ' Modal boxes (the test host's arguments are no project file) are noted and closed.
    Public Sub New()
        AddHandler Closer.Tick, Sub()
                                    ' ToList takes a snapshot, because setting DialogResult closes
                                    ' the form and so changes OpenForms while the loop runs.
                                    For Each d In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                        Shown.Add(d.Text)
                                        OnDialog(d)
                                    Next
                                End Sub
        ' The timer is started before Show, so a modal box raised during startup is closed instead
        ' of blocking the constructor.
        Closer.Start()
        F.Show()
        Pump()
        ' The tab is selected and pumped here so its controls exist and are laid out before any
        ' test reads or clicks them.
        F.TabControlMain.SelectedIndex = 1
        Pump()
    End Sub

    Private Shared Sub Pump()
        For i = 1 To 5
            Application.DoEvents()
        Next
    End Sub

    Private Shared Sub Click(b As Button)
        ' Invokes the protected OnClick, which raises the Click handlers directly whether or not
        ' the button is visible.
        b.GetType().GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(b, {EventArgs.Empty})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The timer goes first, so no tick walks the open forms while the window is being
        ' disposed.
        Closer.Dispose()
        F.Dispose()
    End Sub

    <Fact>
    Public Sub MechanismChangeKeepsAUnitInEveryRefilteredCombo()
        F.btnMech4.PerformClick()
        Assert.Equal("kg*m²", F.cbLoad6.Text)
        Assert.Equal("0", F.tbLoad6.Text)
        Assert.Equal("N", F.cbLoad1.Text)
    End Sub

    <Fact>
    Public Sub FrictionDialogFillsTheCoefficientOfAMechanismOrAPair()
        OnDialog = Sub(d)
                       CType(d, Friction).MechanismRadioButton.Checked = True
                       d.DialogResult = DialogResult.OK
                   End Sub
        F.btnFriction.PerformClick()
        Assert.Equal("0.01", F.tbLoad3a.Text)
        OnDialog = Sub(d)
                       With CType(d, Friction)
                           .MaterialRadioButton.Checked = True
                           .cbMatA.Text = "Brass"
                           .ckLubrication.Checked = True
                       End With
                       d.DialogResult = DialogResult.OK
                   End Sub
        F.btnFriction.PerformClick()
        Assert.Equal("0.11", F.tbLoad3a.Text)
    End Sub

    <Fact>
    Public Sub TransmissionButtonIsReachableAndFillsTheFields()
        Assert.False(F.btnTranCalc.Bounds.IntersectsWith(F.lblTranProp.Bounds))
        Assert.False(F.btnEffInfo.Bounds.IntersectsWith(F.lblMechProp.Bounds))
        OnDialog = Sub(d)
                       ' The value goes into the third cell of the first component row. The field
                       ' then shows it without decimals, as "4".
                       CType(d, Transmission).dgvComponents.Rows(0).Cells(2).Value = 4.0
                       d.DialogResult = DialogResult.OK
                   End Sub
        F.btnTranCalc.PerformClick()
        Assert.Equal("4", F.tbLoad9.Text)
    End Sub

    <Fact>
    Public Sub CamToolConnectPlotsASentProfileAndCountsConnections()
        ' The buttons sit on a tab not shown, where PerformClick does nothing: click them as the mouse does.
        Click(F.btnCamtoolConnect)
        Try
            ' The listener opened by btnCamtoolConnect is reached on the loopback address. Leaving
            ' Using closes the client, and that close is what the count of "0 Connections" waits
            ' for.
            Using client As New Net.Sockets.TcpClient("127.0.0.1", 30303)
                Dim bytes = Text.Encoding.ASCII.GetBytes("0,0" & vbCrLf & "0.5,0.01" & vbCrLf & "1,0.02" & vbCrLf)
                client.GetStream.Write(bytes, 0, bytes.Length)
            End Using
            Dim until = Now.AddSeconds(20)
            Do
                Pump()
                Threading.Thread.Sleep(5)
            Loop Until F.RichTextBox1.Text.Contains("Data Received") And F.ConnectionCountLabel.Text = "0 Connections" Or Now > until
            Assert.Equal("0 Connections", F.ConnectionCountLabel.Text)
            ' The last plotted time must be 1, the first value of the third line sent, compared to
            ' 6 decimals.
            Assert.Equal(1, F.ProfileTable.PlotData.Last.Time, 6)
        Finally
            ' The disconnect runs in Finally, so the listener is closed even when an assertion
            ' above fails.
            Click(F.btnCamtoolDisconnect)
        End Try
    End Sub
End Class
