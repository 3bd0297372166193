' BD2 and the forms it calls, through their default instances as the program joins them.
' BD2 is never closed here: its FormClosed handler ends the process.
Public Class BD2Tests

    ''' <summary>
    ''' The project's default form instances, so state such as Tag values, timers and LIfetimer
    ''' carries over between tests; each test sets what it checks before acting.
    ''' </summary>
    Private ReadOnly Forms As Global.BigDisplay.My.MyProject.MyForms = Global.BigDisplay.My.MyProject.Forms

    ''' <summary>
    ''' Calls a form's or timer's non-public On... method with EventArgs.Empty, so the handlers run
    ''' without a real focus change or timer interval; a misspelled name makes GetMethod return
    ''' Nothing and the Invoke fail.
    ''' </summary>
    Private Shared Sub Raise(ByVal Target As Object, ByVal Handler As String)
        Target.GetType().GetMethod(Handler, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Target, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Showing first means the form's Load has run and its controls exist before a test touches
    ''' them.
    ''' </summary>
    Private Function ShownBD2() As Global.BigDisplay.BD2
        Forms.BD2.Show()
        Return Forms.BD2
    End Function

    <Fact>
    Public Sub ConfigShowsBigDispWithItsTimerStopped()
        Dim BD2 = ShownBD2()
        ' The timer is switched on first, so the assertion below proves that Button1 stops it.
        Forms.BigDisp.Timer1.Enabled = True
        BD2.Button1.PerformClick()
        Assert.True(Forms.BigDisp.Visible)
        Assert.False(Forms.BigDisp.Timer1.Enabled)
        Assert.Equal("ON", Forms.BD1.Konfig.Tag)
    End Sub

    <Fact>
    Public Sub DeactivateHidesBigDispUnlessConfigIsOn_AndActivationDrivesTheTimer()
        Dim BD2 = ShownBD2()
        ' Deactivation hides BigDisp unless Konfig.Tag is "ON", so both values are tried.
        Forms.BD1.Konfig.Tag = ""
        Forms.BigDisp.Show()
        Raise(BD2, "OnDeactivate")
        Assert.False(Forms.BigDisp.Visible)

        Forms.BD1.Konfig.Tag = "ON"
        Forms.BigDisp.Show()
        Raise(BD2, "OnDeactivate")
        Assert.True(Forms.BigDisp.Visible)

        ' Activation sets BD1.AkFenster and starts BD2's timer, and deactivation clears both.
        Raise(BD2, "OnActivated")
        Assert.True(Forms.BD1.AkFenster)
        Assert.True(BD2.Timer1.Enabled)
        Raise(BD2, "OnDeactivate")
        Assert.False(Forms.BD1.AkFenster)
        Assert.False(BD2.Timer1.Enabled)
    End Sub

    <Fact>
    Public Sub TimerTickWithoutOperatorShowsDemoModeAndCountsUp()
        Dim BD2 = ShownBD2()
        ' LIfetimer is shared, so it is reset to make each tick without an operator show Demo-Mode
        ' and add exactly 1.
        Global.BigDisplay.BD2.LIfetimer = 0
        Raise(BD2.Timer1, "OnTick")
        Assert.Equal("Demo-Mode", BD2.Status.Text)
        Assert.Equal(1, Global.BigDisplay.BD2.LIfetimer)
        Raise(BD2.Timer1, "OnTick")
        Assert.Equal(2, Global.BigDisplay.BD2.LIfetimer)
    End Sub

    <Fact>
    Public Sub TimerTickGoesOnWhileOtherProcessesEnd()
        Dim BD2 = ShownBD2()
        Dim Running As Boolean = True
        ' Starts and waits on short-lived processes over and over, so processes keep ending while
        ' the ticks run.
        Dim Churn As New Threading.Thread(
            Sub()
                While Running
                    Process.Start(New ProcessStartInfo("true") With {.UseShellExecute = False}).WaitForExit()
                End While
            End Sub)
        Churn.IsBackground = True
        Churn.Start()
        Try
            ' LIfetimer is reset before each tick, so that no tick reaches the 11th miss, which ends the process.
            For i = 1 To 40
                Global.BigDisplay.BD2.LIfetimer = 0
                Raise(BD2.Timer1, "OnTick")
                Assert.Equal(1, Global.BigDisplay.BD2.LIfetimer)
                Assert.Equal("Demo-Mode", BD2.Status.Text)
            Next
        Finally
            ' The loop flag is cleared and the thread joined, so no process start outlives the
            ' test.
            Running = False
            Churn.Join()
        End Try
    End Sub

    <Fact>
    Public Sub TraceStartThenStopSwitchesTheFlagAndClearsBothCounters()
        Dim BD2 = ShownBD2()
        ' A button's PerformClick raises Click only when the button can be selected, so its group
        ' is made visible first.
        BD2.TraceGroup.Visible = True
        ' Both counters start at "5", so reading "0" afterwards shows that TraceStop cleared them.
        BD2.DspCNT.Text = "5"
        Forms.BD1.DspCNT.Text = "5"
        BD2.TraceStart.PerformClick()
        Assert.True(Forms.BigDisp.TraceFlag)
        BD2.TraceStop.PerformClick()
        Assert.False(Forms.BigDisp.TraceFlag)
        Assert.Equal("0", BD2.DspCNT.Text)
        Assert.Equal("0", Forms.BD1.DspCNT.Text)
    End Sub

    <Fact>
    Public Sub MovingBD2MarksBigDispTimer()
        Dim BD2 = ShownBD2()
        ' Tag is cleared, so "2" can only come from moving BD2.
        Forms.BigDisp.Timer1.Tag = Nothing
        BD2.Location = New Drawing.Point(BD2.Left + 10, BD2.Top + 10)
        Assert.Equal("2", Forms.BigDisp.Timer1.Tag)
    End Sub

    <Fact>
    Public Sub LayoutShowsKebLO()
        Dim BD2 = ShownBD2()
        BD2.Layt.Visible = True
        BD2.Layt.PerformClick()
        Assert.True(Forms.KebLO.Visible)
    End Sub

    <Fact>
    Public Sub F1AndF7SendTheirKeysToThePhone()
        Dim Port As Integer = FreePort()
        Dim Listener As New Net.HttpListener
        Listener.Prefixes.Add("http://127.0.0.1:" & Port & "/")
        Listener.Start()
        Dim Keys As New List(Of String)
        ' The fake phone answers exactly two requests and records each SimulateKey argument; a
        ' reply is sent only after the key is added, so both keys are present when the clicks
        ' return.
        Dim Phone As New Threading.Thread(
            Sub()
                For i = 1 To 2
                    Dim Context = Listener.GetContext()
                    Dim Request As New Xml.XmlDocument
                    Request.Load(Context.Request.InputStream)
                    Keys.Add(Request.SelectSingleNode("//*[local-name()='SimulateKey']/*").InnerText)
                    Dim Answer() As Byte = Text.Encoding.UTF8.GetBytes(
                        "<soap:Envelope xmlns:soap=""http://schemas.xmlsoap.org/soap/envelope/""><soap:Body>" &
                        "<tns:SimulateKeyResponse xmlns:tns=""http://innovaphone.com/phone""><SimulateKeyResult>0</SimulateKeyResult>" &
                        "</tns:SimulateKeyResponse></soap:Body></soap:Envelope>")
                    Context.Response.ContentType = "text/xml; charset=utf-8"
                    Context.Response.OutputStream.Write(Answer, 0, Answer.Length)
                    Context.Response.Close()
                Next
            End Sub)
        Phone.IsBackground = True
        Phone.Start()
        Try
            Dim BD2 = ShownBD2()
            ' The client sends its SOAP request to this Url, so the calls go to the local
            ' listener.
            Forms.BD1.Phone.Url = "http://127.0.0.1:" & Port & "/SOAP/"
            BD2.But1.PerformClick()
            BD2.But7.PerformClick()
            ' Keys are expected in click order: But1 first, then But7.
            Assert.Equal(New String() {"257", "263"}, Keys.ToArray())
        Finally
            ' Stopping the listener in Finally frees the port even when an assertion fails.
            Listener.Stop()
        End Try

        ' A phone that can't be reached is shown in a "Warning" box, which this timer closes, and the program goes on.
        Dim Warned As Boolean = False
        ' A Forms timer ticks on the UI thread inside MsgBox's modal loop, so it can close the box
        ' while PerformClick is still waiting.
        Dim Closer As New Timer With {.Interval = 200}
        AddHandler Closer.Tick,
            Sub()
                For Each Box As Form In Application.OpenForms
                    If Box.Text = "Warning" Then Warned = True : Box.Close() : Exit For
                Next
            End Sub
        Closer.Start()
        ' A fresh free port has no listener, so the request fails with a WebException and the
        ' warning box appears.
        Forms.BD1.Phone.Url = "http://127.0.0.1:" & FreePort() & "/SOAP/"
        Forms.BD2.But4.PerformClick()
        Closer.Stop()
        Assert.True(Warned)
    End Sub

    ''' <summary>
    ''' Binding to port 0 lets the system pick an unused port, which is read and then released.
    ''' </summary>
    Private Shared Function FreePort() As Integer
        Dim Probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        Probe.Start()
        FreePort = CType(Probe.LocalEndpoint, Net.IPEndPoint).Port
        Probe.Stop()
    End Function
End Class
