' Stand-in for the serial keyboard device, which is not to be had here. It plays the device on its
' standard input and output; with-device.sh links those to a pseudo-terminal. Chr(5) turns echo on
' and Chr(6) turns it off. CR or LF ends a command line; an empty line is ignored. Each line is
' echoed while echo is on, a query (a line ending in "?") is answered, and the ready-for-next-message
' prompt ">" follows with no line ending. Every other line sent ends in CR LF.
Module SerialDevice
    Private Output As System.IO.Stream = Console.OpenStandardOutput()

    Private Sub Send(ByVal Text As String)
        Dim bytes As Byte() = System.Text.Encoding.ASCII.GetBytes(Text)
        Output.Write(bytes, 0, bytes.Length)
        Output.Flush()
    End Sub

    Sub Main()
        Dim input As System.IO.Stream = Console.OpenStandardInput()
        Dim echo As Boolean = False
        Dim line As String = ""
        Dim b As Integer = input.ReadByte()
        Do While b >= 0
            If b = 5 Then
                echo = True
            ElseIf b = 6 Then
                echo = False
            ElseIf b = 13 Or b = 10 Then
                If line <> "" Then
                    If echo Then Send(line & vbCrLf)
                    If line.EndsWith("?") Then
                        Send(If(UCase(line) = "*IDN?", "Fabrikam,Serial Keyboard stand-in,0,1.0", "0") & vbCrLf)
                    End If
                    Send(">")
                    line = ""
                End If
            Else
                line &= Chr(b)
            End If
            b = input.ReadByte()
        Loop
    End Sub
End Module
