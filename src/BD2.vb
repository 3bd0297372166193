' A form whose seven buttons each pass their own code, from 257 to 263, to BD1.SteuerePhone, and
' whose other controls open BigDisp or KebLO and start or stop tracing. While the form is the
' active window, Timer1 runs a check on every tick that looks for a named process among the
' running ones. When that process keeps being missing, the check ends the whole program. Activated
' and Deactivate switch that timer and BD1.AkFenster on and off together, and both exit paths
' first append a line to iPD_Log.txt.
Imports Microsoft.Win32
Public Class BD2

    ''' <summary>
    ''' Counts ticks in a row in which the process was not found; it is Shared, so the count is kept
    ''' across form instances.
    ''' </summary>
    Public Shared LIfetimer As Integer

    Private Sub But1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But1.Click
        ' The seven button handlers differ only in the code they pass, which rises by one from
        ' button to button.
        BD1.SteuerePhone(257)
    End Sub

    Private Sub But2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But2.Click
        BD1.SteuerePhone(258)
    End Sub

    Private Sub But3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But3.Click
        BD1.SteuerePhone(259)

    End Sub

    Private Sub But4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But4.Click
        BD1.SteuerePhone(260)
    End Sub

    Private Sub But5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But5.Click
        BD1.SteuerePhone(261)
    End Sub

    Private Sub But6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But6.Click
        BD1.SteuerePhone(262)

    End Sub

    Private Sub But7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But7.Click
        BD1.SteuerePhone(263)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Setting Konfig.Tag to "ON" keeps BD2_Deactivate from hiding BigDisp once focus moves to
        ' it.
        BigDisp.Timer1.Enabled = False
        BD1.Konfig.Tag = "ON"
        BigDisp.Show()
        BigDisp.Focus()


    End Sub

    Private Sub BD2_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        BD1.AkFenster = True
        Timer1.Enabled = True

    End Sub

    Private Sub BD2_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        ' BigDisp stays visible only while Konfig.Tag is "ON", so it is hidden whenever this form
        ' loses focus before Button1 has been used.
        If BD1.Konfig.Tag <> "ON" Then
            BigDisp.Visible = False
        End If
        BD1.AkFenster = False
        ' With the timer stopped, the process check and its counter are paused until the form is
        ' activated again.
        Timer1.Enabled = False
    End Sub

    Private Sub BD2_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' File number 99 is opened in Append mode, so earlier log lines are kept; End then
        ' terminates the program at once.
        FileOpen(99, "iPD_Log.txt", OpenMode.Append)
        PrintLine(99, Now & " " & "Event: <application stopped manually>")
        FileClose(99)
        End
    End Sub

    Private Sub BD2_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged
        BigDisp.Timer1.Tag = "2"
    End Sub

    ''' <summary>
    ''' Each GotFocus handler passes focus on to PictureBox1, so no button or Layt keeps the
    ''' keyboard focus.
    ''' </summary>
    Private Sub Button1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.GotFocus
        PictureBox1.Focus()
    End Sub

    Private Sub But1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But1.GotFocus
        PictureBox1.Focus()
    End Sub

    Private Sub But2_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But2.GotFocus
        PictureBox1.Focus()
    End Sub

    Private Sub But3_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But3.GotFocus
        PictureBox1.Focus()
    End Sub

    Private Sub But4_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But4.GotFocus
        PictureBox1.Focus()
    End Sub

    Private Sub But5_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But5.GotFocus
        PictureBox1.Focus()
    End Sub

    Private Sub But6_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But6.GotFocus
        PictureBox1.Focus()
    End Sub

    Private Sub But7_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But7.GotFocus
        PictureBox1.Focus()
    End Sub

    Private Sub Layt_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Layt.GotFocus
        PictureBox1.Focus()
    End Sub

    Private Sub Layt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Layt.Click
        KebLO.Show()

    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click

    End Sub

    ''' <summary>
    ''' Each call resets the counter to 0 as soon as the process is found, and otherwise adds one
    ''' and shows "Demo-Mode".
    ''' </summary>
    Private Sub Lizenzcheck()
        Dim p, proc1 As Process
        Dim procarr() As Process
        proc1 = New Process
        procarr = Process.GetProcesses

        For Each p In procarr
            Try
                If p.ProcessName = "innovaphone.operator" Then
                    If Status.Text = "Demo-Mode" Then Status.Text = ""
                    ' Exit Sub skips the increment below, so a single hit clears any run of
                    ' misses.
                    LIfetimer = 0
                    Exit Sub
                End If
            Catch ex As InvalidOperationException
                ' The process ended after the list was taken, so its name can't be read: no match.
            End Try
        Next
        LIfetimer = LIfetimer + 1
        Status.Text = "Demo-Mode"

        ' The program exits on the eleventh miss in a row: with the counter at 10, one more miss
        ' makes it 11, which is greater than 10.
        If LIfetimer > 10 Then
            MsgBox("Programm stopped! innovaphone operator not running.", , "Warning")
            FileOpen(99, "iPD_Log.txt", OpenMode.Append)
            PrintLine(99, Now & " " & "Event: Lifetimer expired - innovaphone Operator not running")
            FileClose(99)
            End
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Lizenzcheck()
    End Sub

    Private Sub TraceStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TraceStart.Click
        BigDisp.TraceON()
    End Sub

    Private Sub TraceStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TraceStop.Click
        ' Clearing the flag stops tracing, and both counters shown are set back to "0".
        BigDisp.TraceFlag = False
        DspCNT.Text = "0"
        BD1.DspCNT.Text = "0"
    End Sub
End Class
