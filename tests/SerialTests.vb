' The jobs that talk to the port, run against the device stand-in (stubs/device) at SERKYBD_PORT.
Public Class SerialTests
    Inherits FormTest

    ''' <summary>
    ''' This is the device's reply to *IDN? in any letter case. Results are cut at the first CR, so
    ''' it is compared without a line ending.
    ''' </summary>
    Private Const Identification As String = "Fabrikam,Serial Keyboard stand-in,0,1.0"

    ''' <summary>
    ''' The tests assert on txtResults right after the click and pump no messages, so the whole
    ''' exchange has to be done by the time the click returns.
    ''' </summary>
    Private Sub Send(ByVal Command As String)
        Form.combCmd.Text = Command
        Form.cmdSend.PerformClick()
    End Sub

    <Fact> Public Sub InitializeOpensThePortAndEnablesTheButtons()
        Initialize()
        Assert.True(Form.MSComm1.IsOpen)
        Assert.Equal(115200, Form.MSComm1.BaudRate)
        For Each b As Button In {Form.cmdRST, Form.cmdCLS, Form.cmdE, Form.cmdF, Form.cmdSend, Form.cmdIDNTst, Form.cmdCmdtst, Form.cmdIDNtstoff, Form.cmdCmdtstoff}
            Assert.True(b.Enabled, b.Name)
        Next
    End Sub

    <Fact> Public Sub SendQueryShowsTheReplyCutAtTheFirstCR()
        Initialize()
        Send("*idn?")
        Assert.Equal(Identification, Form.txtResults.Text)
    End Sub

    <Fact> Public Sub DisplayAllAndCountShowTheWholeReply()
        Initialize()
        Form.ckDispAll.Checked = True
        Form.ckByteCnt.Checked = True
        Send("*stb?")
        ' The device sends "0", CR, LF and then ">", which is four bytes. With Display All on, all
        ' four bytes are shown, and the count follows on a line of its own.
        Assert.Equal("0" & vbCrLf & ">" & vbCrLf & "Count = 4", Form.txtResults.Text)
    End Sub

    <Fact> Public Sub CarriageReturnAloneEndsTheCommand()
        Initialize()
        ' The device ends a command on CR alone, so the query is still answered when LF is off.
        Form.ckLF.Checked = False
        Form.ckCR.Checked = True
        Send("*stb?")
        Assert.Equal("0", Form.txtResults.Text)
    End Sub

    <Fact> Public Sub EnterInTheCommandBoxSends()
        Initialize()
        Form.combCmd.Text = "*idn?"
        ' OnKeyPress is protected, so it is called through reflection to deliver Enter (character
        ' 13) as if it were typed in the box.
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Form.combCmd, {New KeyPressEventArgs(ChrW(13))})
        Assert.Equal(Identification, Form.txtResults.Text)
    End Sub

    <Fact> Public Sub NothingToSendWithAnEmptyBoxAndNoEarlierCommand()
        Initialize()
        ' On a new form there is no earlier command to fall back on.
        Send("")
        Assert.True(Form.txtError.Visible)
        Assert.Equal("Nothing to send", Form.txtError.Text)
    End Sub

    <Fact> Public Sub ReadShowsThePendingReplyThenAnEmptyBuffer()
        Initialize()
        ' With automatic read off, Send only reports what went out, and the reply waits in the
        ' receive buffer until Read is clicked.
        Form.ckAuto.Checked = False
        Send("*stb?")
        Assert.Equal("Sent *stb?", Form.txtResults.Text)
        Form.cmdRead.PerformClick()
        Assert.Equal("0", Form.txtResults.Text)
        Assert.False(Form.txtError.Visible)
        Form.cmdRead.PerformClick()
        Assert.Equal("Rx buffer empty", Form.txtResults.Text)
        Assert.True(Form.txtError.Visible)
        Assert.StartsWith("Prompt not found", Form.txtError.Text)
    End Sub

    <Fact> Public Sub RstAndClsGoThroughSendAndReadOnlyWhenRequired()
        Initialize()
        ' The prompt that the unread *RST leaves is still on its way when the next command goes out,
        ' so the read comes first.
        Form.ckRead.Checked = True
        Form.cmdCLS.PerformClick()
        Assert.Equal(">", Form.txtResults.Text)
        Form.ckRead.Checked = False
        ' With read off, only the sent command is reported; the ">" left behind goes unread.
        Form.cmdRST.PerformClick()
        Assert.Equal("Sent *RST", Form.txtResults.Text)
    End Sub

    <Fact> Public Sub ControlCharactersTurnTheEchoOnAndOff()
        Initialize()
        ' Ctrl-E turns echo on, so the first line of the reply is the command itself.
        Form.cmdE.PerformClick()
        Assert.Equal("CNTL-E sent", Form.txtResults.Text)
        Send("*idn?")
        Assert.Equal("*idn?", Form.txtResults.Text)
        ' Ctrl-F turns echo off again, so the query returns the identification.
        Form.cmdF.PerformClick()
        Assert.Equal("CNTL-F sent", Form.txtResults.Text)
        Send("*idn?")
        Assert.Equal(Identification, Form.txtResults.Text)
    End Sub

    <Fact> Public Sub IdnLoopSendsOnEachTickUntilStopped()
        Initialize()
        ' This sets the 100 ms interval, so the ticks come quickly while Pump runs.
        Form._optTime_0.PerformClick()
        Form.cmdIDNTst.PerformClick()
        Pump(Function() Form.LpCount >= 2)
        Assert.Equal(Identification, Form.txtResults.Text)
        Assert.True(Form.txtCount.Visible)
        Assert.Equal(CStr(Form.LpCount), Form.txtCount.Text)
        Form.cmdIDNtstoff.PerformClick()
        Assert.False(Form.txtCount.Visible)
        ' After stopping, the count box is hidden but keeps its text, and the test expects LpCount
        ' to return to 0.
        Dim count As String = Form.txtCount.Text
        Pump(Function() Form.LpCount = 0)
        Assert.Equal(count, Form.txtCount.Text)
    End Sub

    <Fact> Public Sub CommandLoopSendsTheBoxOnEachTickUntilStopped()
        Initialize()
        Form._optTime_0.PerformClick()
        ' With the box empty, the loop does not start and CMDloopFlg stays 0.
        Form.combCmd.Text = ""
        Form.cmdCmdtst.PerformClick()
        Assert.StartsWith("No command specified.", Form.txtResults.Text)
        Assert.Equal(0, Form.CMDloopFlg)
        Form.combCmd.Text = "*stb?"
        Form.cmdCmdtst.PerformClick()
        Pump(Function() Form.LpCount >= 2)
        Assert.Equal("0", Form.txtResults.Text)
        Assert.Equal(CStr(Form.LpCount), Form.txtCount.Text)
        ' Emptying the box while the loop runs makes a later tick show the "Command box empty"
        ' error.
        Form.combCmd.Text = ""
        Pump(Function() Form.txtError.Visible)
        Assert.Equal("Command box empty", Form.txtError.Text)
        Form.cmdCmdtstoff.PerformClick()
        Assert.False(Form.txtCount.Visible)
        Pump(Function() Form.LpCount = 0)
    End Sub
End Class
