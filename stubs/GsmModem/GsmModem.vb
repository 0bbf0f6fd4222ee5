' Stand-in for the GSM modem that the program drives through its serial port
' (DeviceAccess.SerialPortHelper.SendSms and SendCommand). socat joins a pseudo-terminal, which the
' program opens as its port, to this program's standard input and output:
'   socat pty,raw,echo=0,link=/dev/ttyUSB0 EXEC:"mono GsmModem.exe"
' (Mono 6.8 opens a pty as a serial port only with mono-config, next to this file, as the
' program's $HOME/.mono/config.)
' Every frame the program writes ends in 0x03 (SendCommand adds one more, so empty frames are
' skipped), and each is answered "OK" and 0x03, the ending SendCommand waits for. The frame
' ESC "'" <hex> carries the number and the frame <hex> Ctrl-Z the text, both in the hex of
' SerialPortHelper.EncodeUnicodeHex: two digits for a character below 0x100, four above (0x100 to
' 0xFFF padded with a zero), so two digits below 0x20 other than tab, LF and CR start a four-digit
' character. At the Ctrl-Z frame the message is appended to the log (GSM_MODEM_LOG, default
' /tmp/gsm-modem.log) as "number<TAB>text". Standard output is the modem line, so nothing else is
' written to it.
Module GsmModem
    Sub Main()
        Dim input As IO.Stream = Console.OpenStandardInput()
        Dim output As IO.Stream = Console.OpenStandardOutput()
        Dim logPath As String = If(Environment.GetEnvironmentVariable("GSM_MODEM_LOG"), "/tmp/gsm-modem.log")
        Dim reply As Byte() = Text.Encoding.ASCII.GetBytes("OK" & Chr(3))
        Dim frame As New Text.StringBuilder()
        Dim number As String = ""
        Do
            Dim b As Integer = input.ReadByte()
            If b < 0 Then Exit Do
            If b <> 3 Then
                frame.Append(ChrW(b))
                Continue Do
            End If
            If frame.Length = 0 Then Continue Do
            Dim command As String = frame.ToString()
            frame.Clear()
            If command.StartsWith(Chr(27) & "'", StringComparison.Ordinal) Then
                number = FromHex(command.Substring(2))
            ElseIf command.EndsWith(Chr(26), StringComparison.Ordinal) Then
                Dim message As String = FromHex(command.Substring(0, command.Length - 1))
                IO.File.AppendAllText(logPath, number & vbTab & message.Replace(vbCr, "\r").Replace(vbLf, "\n") & vbLf)
            End If
            output.Write(reply, 0, reply.Length)
            output.Flush()
        Loop
    End Sub

    Private Function FromHex(hex As String) As String
        Dim text As New Text.StringBuilder()
        Dim i As Integer = 0
        Do While i + 1 < hex.Length
            Dim code As Integer = Convert.ToInt32(hex.Substring(i, 2), 16)
            If code < &H20 AndAlso code <> 9 AndAlso code <> 10 AndAlso code <> 13 AndAlso i + 3 < hex.Length Then
                code = Convert.ToInt32(hex.Substring(i, 4), 16)
                i += 2
            End If
            text.Append(ChrW(code))
            i += 2
        Loop
        Return text.ToString()
    End Function
End Module
