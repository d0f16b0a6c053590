' Runs a serial terminal that sends text commands to an instrument and shows its replies.
' cmdInit_Click opens MSComm1 and enables the sending buttons. Commands typed or picked in combCmd
' go through cmdSend_Click, which drops stale input, adds CR and/or LF as the check boxes say,
' writes to the port and, for queries or when reading is forced, calls cmdRead_Click to gather the
' reply. Timer1_Tick repeats a send on each tick while IDNTestFlg or CMDloopFlg is 1, counting
' passes in LpCount; the stop buttons clear these flags.
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility

Friend Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Last non-empty command sent. cmdSend_Click resends it when combCmd is empty.
    ''' </summary>
    Private LastOutStr As String
    Private Settings As String = "115200,N,8,1"
    Private Settings1 As String = "9600,N,8,1"

    Private OutStr As String
    ''' <summary>
    ''' Puts the byte count on its own line under the reply.
    ''' </summary>
    Private NL As String = vbCrLf

    ''' <summary>
    ''' Loop flags read by Timer1_Tick, where 1 means running. When both are 1, IDNTestFlg wins.
    ''' </summary>
    Public IDNTestFlg As Integer = 0
    Public LpCount As Integer = 0
    Public CMDloopFlg As Integer = 0
    ''' <summary>
    ''' One port shared by every handler. cmdInit_Click sets it up and opens it.
    ''' </summary>
    Public MSComm1 As System.IO.Ports.SerialPort = New System.IO.Ports.SerialPort

    Private Rev As String = "Revised 04-05-2012"

    ''' <summary>
    ''' Busy-waits by polling Timer, the seconds since midnight, with no DoEvents, so the form
    ''' freezes meanwhile. The second test ends the wait if Timer drops below the start, as it does
    ''' when it wraps at midnight. For example, with t = 100.00 and delaytime 0.02, it exits once
    ''' Timer reads 100.02 or more.
    ''' </summary>
    Public Sub Tdelay(ByRef delaytime As Double)
        Try
            Dim t As Double
            t = Microsoft.VisualBasic.DateAndTime.Timer
            Do Until Microsoft.VisualBasic.DateAndTime.Timer >= t + delaytime Or Microsoft.VisualBasic.DateAndTime.Timer < t
            Loop
        Catch ex As Exception
            MsgBox("Error =" & ex.Message)
        End Try
    End Sub

    Private Sub cmdCLS_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCLS.Click

        Try
            ' Going through combCmd makes cmdSend_Click send the command and store it as
            ' LastOutStr.
            combCmd.Text = "*CLS"
            cmdSend_Click(cmdSend, New System.EventArgs())
        Catch ex As Exception
            MsgBox("Error =" & ex.Message)
        End Try

    End Sub

    Private Sub cmdCmdtst_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCmdtst.Click
        Try

            ' Only sets the flag. Timer1_Tick does the sending on its later ticks.
            If combCmd.Text = "" Then
                Beep()
                txtResults.Text = "No command specified.  Enter a command before starting the Command Loop"
                Exit Sub

            Else
                CMDloopFlg = 1
            End If

        Catch ex As Exception
            MsgBox("Error =" & ex.Message)
        End Try
    End Sub

    Private Sub cmdCmdtstoff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCmdtstoff.Click

        Try
            CMDloopFlg = 0
            LpCount = 0

            txtCount.Visible = False
            lblCount.Visible = False

        Catch ex As Exception
            MsgBox("Error =" & ex.Message)
        End Try

    End Sub

    Public Sub cmdE_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdE.Click

        Try
            ' Written raw with no CR/LF, and no read follows.
            OutStr = Chr(5)
            MSComm1.Write(OutStr)
            txtResults.Text = "CNTL-E sent"

        Catch ex As Exception
            MsgBox("Error =" & ex.Message)
        End Try

    End Sub

    Public Sub cmdExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Click

        Try
            ' End stops the program at once, so the port is closed first to release it.
            If MSComm1.IsOpen = True Then
                MSComm1.Close()
            End If
            End

        Catch ex As Exception
            MsgBox("Error =" & ex.Message)
        End Try

    End Sub

    Public Sub cmdF_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdF.Click

        Try
            OutStr = Chr(6)
            MSComm1.Write(OutStr)
            txtResults.Text = "CNTL-F sent"

        Catch ex As Exception
            MsgBox("Error =" & ex.Message)
        End Try

    End Sub

    Private Sub cmdIDNTst_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdIDNTst.Click

        Try
            ' Only for display. Timer1_Tick writes "*IDN?" into the box on each tick.
            combCmd.Text = "*idn?"
            IDNTestFlg = 1

        Catch ex As Exception
            MsgBox("Error =" & ex.Message)
        End Try
    End Sub

    Private Sub cmdIDNtstoff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdIDNtstoff.Click

        Try
            IDNTestFlg = 0
            LpCount = 0

            txtCount.Visible = False
            lblCount.Visible = False

        Catch ex As Exception
            MsgBox("Error =" & ex.Message)
        End Try

    End Sub

    Private Sub cmdRead_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRead.Click

        Dim tmpStr As String
        Dim j As Short
        Dim delim As String


        'Read responses
        ' reads when there is clrf, or prompt.  This timing is defused.

        Try
            ' Gathers the reply in two polling stages: first until the line delimiter arrives,
            ' then, if ckPrompt is set, until a ">" prompt arrives. After that it trims and shows
            ' the result.
            tmpStr = ""
            delim = ""
            j = 0
            txtError.Visible = False

            ' LF is tested first, so with both boxes checked the wait is for LF. With neither
            ' checked, delim stays empty.
            If ckLF.CheckState = CheckState.Checked Then
                delim = vbLf ' make sure there is a delimiter
            ElseIf ckCR.CheckState = CheckState.Checked Then
                delim = vbCr
            End If


            Do
                ' DoEvents lets clicks run inside this loop. Timer1_Tick stops the timer while it
                ' sends, so no tick starts another send and read before this read finishes.
                Application.DoEvents()
                ' ReadExisting takes what has arrived, line endings included, without waiting for
                ' a whole line, so a prompt with no line ending is read too.
                If MSComm1.BytesToRead Then
                    tmpStr = tmpStr & MSComm1.ReadExisting
                End If

                ' j counts polls, not time, so how long 30000 polls take depends on the machine.
                ' In the Loop While test, Or mixes an Integer with a Boolean whose True is -1, so
                ' either a found delimiter or j past 30000 gives a nonzero result and ends the
                ' loop.
                j = j + 1
            Loop While (InStr(tmpStr, delim) Or j > 30000) = 0
            ' The prompt stage polls with no DoEvents, up to 10000 times, and shows the error only
            ' when the polls run out.
            j = 0
            If ckPrompt.Checked = True Then
                Do
                    If MSComm1.BytesToRead Then
                        tmpStr = tmpStr & MSComm1.ReadExisting()
                    End If

                    j = j + 1
                Loop While (InStr(tmpStr, ">") Or j > 10000) = 0
                If j > 10000 Then
                    txtError.Text = "Prompt not found. Uncheck Next Msg Prompt box if communicating with a non-Fabrikam device"
                    txtError.Visible = True
                    Beep()
                End If
            End If

            Tdelay(0.02)

            If Len(tmpStr) = 0 Then
                txtResults.Text = "Rx buffer empty"
            Else

                ' Keeps only the text before the first CR, or else before the first LF. For
                ' example, "1.23" & vbCr & vbLf & ">" is shown as "1.23". If the reply starts with
                ' CR, the shown text is empty.
                If ckDispAll.CheckState = CheckState.Unchecked Then
                    If InStr(tmpStr, vbCr) Then
                        tmpStr = Microsoft.VisualBasic.Left(tmpStr, InStr(tmpStr, vbCr) - 1)
                    ElseIf InStr(tmpStr, vbLf) Then
                        tmpStr = Microsoft.VisualBasic.Left(tmpStr, InStr(tmpStr, vbLf) - 1)
                    End If
                End If

                txtResults.Text = tmpStr
                ' The count is the length after any trimming above.
                If ckByteCnt.CheckState = CheckState.Checked Then
                    txtResults.Text = txtResults.Text & NL & "Count = " & Len(tmpStr)
                End If
            End If

        Catch ex As Exception
            MsgBox("Error =" & ex.Message)
        End Try

    End Sub

    Private Sub cmdRST_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRST.Click

        Try
            combCmd.Text = "*RST"
            cmdSend_Click(cmdSend, New System.EventArgs())
        Catch ex As Exception
            MsgBox("Error =" & ex.Message)
        End Try

    End Sub

    Public Sub cmdSend_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSend.Click

        Try
            txtError.Visible = False
            ' Clearing leftover input means the read that follows sees only the reply to this
            ' command.
            If MSComm1.BytesToRead Then
                MSComm1.DiscardInBuffer()
            End If
        Catch ex As Exception 'error
            MsgBox("bytes to read =" & ex.Message)

        End Try
        ' LastOutStr starts as Nothing, and Len gives 0 for it, so the first send with an empty
        ' box stops here.
        If Len(combCmd.Text) = 0 And Len(LastOutStr) = 0 Then  ' nothing in either command box and nothing in memory
            Try
                Beep()
                txtError.Text = "Nothing to send"
                txtError.Visible = True
            Catch ex As Exception
                MsgBox("fail =" & ex.Message)

            End Try
            Exit Sub
        End If

        ' write to the serial port
        Try

            ' For example, sending "*stb?" and then clicking Send with the box cleared sends
            ' "*stb?" again.
            If Len(combCmd.Text) > 0 Then LastOutStr = combCmd.Text
            OutStr = LastOutStr
            ' Shows the command without its line endings.
            txtResults.Text = "Sent " & OutStr

            If ckCR.CheckState = CheckState.Checked Then OutStr = OutStr & vbCr
            If ckLF.CheckState = CheckState.Checked Then OutStr = OutStr & vbLf

            ' If the write fails, the message box appears and the read step below still runs.
            MSComm1.Write(OutStr)

        Catch ex As Exception
            MsgBox("write error=" & ex.Message)
        End Try

        Try


            ' "*idn?" triggers a read when ckAuto is set. "*RST" has no "?", so it is read only
            ' when ckRead forces it.
            If (ckAuto.CheckState = CheckState.Checked And InStr(OutStr, "?") <> 0) Or ckRead.CheckState = CheckState.Checked Then
                cmdRead_Click(cmdRead, New System.EventArgs())
            End If
        Catch ex As Exception 'error
            MsgBox("read error=" & ex.Message)
        End Try


    End Sub

    Public Sub frmMain_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try
            txtRev.Text = Rev
            ' Presets take positions 0 to 2 of the drop-down list.
            combCmd.Items.Insert(0, "*esr?")
            combCmd.Items.Insert(1, "*idn?")
            combCmd.Items.Insert(2, "*stb?")
        Catch ex As Exception
            MsgBox("Error =" & ex.Message)
        End Try

    End Sub

    Private Sub optTime_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optTime.CheckedChanged
        Try
            ' eventSender is an Object, so Checked is resolved at run time. GetIndex gives the
            ' button's place in the optTime array, and each place maps to milliseconds; for
            ' example, index 3 gives 500. Any other index leaves the interval as it was.
            If eventSender.Checked Then
                Select Case optTime.GetIndex(eventSender)
                    Case 0
                        Timer1.Interval = 100
                    Case 1
                        Timer1.Interval = 200
                    Case 2
                        Timer1.Interval = 300
                    Case 3
                        Timer1.Interval = 500
                    Case 4
                        Timer1.Interval = 1000
                End Select
            End If

        Catch ex As Exception
            MsgBox("Error =" & ex.Message)
        End Try
    End Sub

    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick

        Try
            ' Stopped until this tick's send and read end, since cmdRead_Click runs DoEvents.
            Timer1.Stop()
            ' An idle tick hides txtCount and resets the counter but leaves lblCount visible.
            If CMDloopFlg = 0 And IDNTestFlg = 0 Then
                txtCount.Visible = False
                LpCount = 0
            ElseIf IDNTestFlg = 1 Then
                combCmd.Text = "*IDN?"
                cmdSend_Click(cmdSend, New System.EventArgs())
                txtCount.Visible = True
                lblCount.Visible = True
                LpCount = LpCount + 1
                txtCount.Text = CStr(LpCount)
            ElseIf CMDloopFlg = 1 Then
                ' Exit Sub still runs Finally, so the timer restarts and this error comes back on
                ' each tick until a command is entered or the loop is stopped.
                If combCmd.Text = "" Then
                    Beep()
                    txtError.Text = "Command box empty"
                    txtError.Visible = True
                    Exit Sub
                Else
                    cmdSend_Click(cmdSend, New System.EventArgs())
                    txtCount.Visible = True
                    lblCount.Visible = True
                    LpCount = LpCount + 1
                    txtCount.Text = CStr(LpCount)
                End If
            End If

        Catch ex As Exception
            MsgBox("Error =" & ex.Message)
        Finally
            ' Restarts after every tick, errors included, so ticks go on when no loop is running.
            Timer1.Start()
        End Try
    End Sub

    Private Sub cmdInit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdInit.Click
        Try
            ' SerialPort will not take a new PortName while open, so the port is closed before
            ' being set up again.
            If MSComm1.IsOpen = True Then
                MSComm1.Close()
            End If
            ' The port name comes from CB_COM, and the link is fixed at 115200 baud, 8 data bits,
            ' no parity, one stop bit, with no handshaking. RTS and DTR are asserted.
            MSComm1.PortName = CB_COM.Text
            MSComm1.BaudRate = 115200
            MSComm1.Parity = System.IO.Ports.Parity.None
            MSComm1.DataBits = 8
            MSComm1.StopBits = System.IO.Ports.StopBits.One
            MSComm1.Handshake = System.IO.Ports.Handshake.None
            ' ReadExisting does not block, so in practice only the write timeout matters here.
            MSComm1.ReadTimeout = 500
            MSComm1.WriteTimeout = 500
            MSComm1.RtsEnable = True
            MSComm1.DtrEnable = True
            MSComm1.Open()
            cmdRST.Enabled = True
            cmdE.Enabled = True
            cmdF.Enabled = True
            cmdCLS.Enabled = True
            cmdSend.Enabled = True
            cmdIDNTst.Enabled = True
            cmdCmdtst.Enabled = True
            cmdIDNtstoff.Enabled = True
            cmdCmdtstoff.Enabled = True

        Catch ex As Exception
            MsgBox("Error =" & ex.Message)
        End Try
    End Sub

    Private Sub combCmd_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles combCmd.KeyPress
        Try
            ' Enter in the command box sends, just as the Send button does.
            If e.KeyChar = vbCr Then
                'Send_Command
                cmdSend_Click(cmdSend, New System.EventArgs())
            End If

        Catch ex As Exception
            MsgBox("Error =" & ex.Message)
        End Try


    End Sub
End Class
