''' <summary>
''' Checks frmMain without a serial port: one test starts the built program under mono and drives
''' its real window with xdotool until Exit ends it, and the others inspect the form that FormTest
''' creates and shows. Run starts a command-line tool, reads all of its standard output and then
''' waits for it to end, so the window id and geometry can be parsed from that text.
''' </summary>
Public Class FormTests
    Inherits FormTest

    Private Shared Function Run(ByVal Program As String, ByVal Arguments As String) As String
        Dim p As Process = Process.Start(New ProcessStartInfo(Program, Arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim output As String = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return output
    End Function

    <Fact> Public Sub StartsAndExits()
        Dim app As Process = Process.Start("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SerKybd.exe") & """")
        Try
            ' With --sync, xdotool waits for a visible window with the program's title, and
            ' timeout stops that wait after 20 seconds; the first output line is the window id.
            Dim window As String = Run("timeout", "20 xdotool search --sync --onlyvisible --name ""Fabrikam Serial Keyboard""").Split(vbLf(0))(0)
            ' The window is scaled from the designer's 543 x 569 client area; Exit's centre is at 478, 520.
            Dim size As String() = Run("xdotool", "getwindowgeometry --shell " & window).Split(vbLf(0))
            Dim width As Integer = CInt(size(3).Substring(6)), height As Integer = CInt(size(4).Substring(7))
            ' The window may take clicks only a moment after it shows, so Exit is clicked until the program ends.
            For i As Integer = 1 To 10
                ' Integer division scales the designer point to the real size; for example, a 1086
                ' x 1138 window gives a click at 956, 1040.
                Run("xdotool", "mousemove --window " & window & " " & 478 * width \ 543 & " " & 520 * height \ 569 & " click 1")
                If app.WaitForExit(1000) Then Exit For
            Next
            Assert.True(app.HasExited)
            Assert.Equal(0, app.ExitCode)
        Finally
            ' The program is killed if it is still running, so that a failed test leaves no window
            ' for the tests that follow.
            If Not app.HasExited Then app.Kill()
        End Try
    End Sub

    <Fact> Public Sub LoadShowsRevisionAndPresetQueries()
        Assert.Equal("Revised 04-05-2012", Form.txtRev.Text)
        Assert.Equal({"*esr?", "*idn?", "*stb?"}, Form.combCmd.Items.Cast(Of String)())
    End Sub

    <Fact> Public Sub TimerOptionsSetTheInterval()
        Dim options As RadioButton() = {Form._optTime_0, Form._optTime_1, Form._optTime_2, Form._optTime_3, Form._optTime_4}
        Dim intervals As Integer() = {100, 200, 300, 500, 1000}
        ' Going down from the 1000 ms option means each click checks a button that is not yet
        ' checked in this loop, so each assertion sees the interval set by that click.
        For i As Integer = 4 To 0 Step -1
            options(i).PerformClick()
            Assert.Equal(intervals(i), Form.Timer1.Interval)
        Next
    End Sub
End Class
