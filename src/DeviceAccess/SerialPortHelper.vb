' Drives a serial-port device by writing command frames made of control characters and then
' waiting for its replies. OpenPort configures a port from SharedState, creates a fresh
' DataReceivedSignal and hooks OnDataReceived, which sets that signal when characters arrive.
' SendCommand clears the buffers and writes the command plus Chr(3); ReadResponse then gathers
' chunks on each signal until a terminator ends the text. SendSms chains six SendCommand calls and
' sends the number and message as hex from EncodeUnicodeHex. OpenPort must run before SendCommand,
' because only OpenPort creates DataReceivedSignal.
Imports EjarPro
Imports System.IO.Ports
Imports System.Threading
Imports App.Persistence
Namespace Global.DeviceAccess
Module SerialPortHelper
    ''' <summary>
    ''' Shared by every port opened here: each OpenPort call replaces it, and OnDataReceived sets
    ''' whichever instance is current, so characters from any hooked port wake the same waiter.
    ''' </summary>
    Public DataReceivedSignal As AutoResetEvent
    Private ReadOnly secondarySignal As AutoResetEvent = New AutoResetEvent(False)
    Function OpenPort() As SerialPort
        Dim port As New SerialPort
        DataReceivedSignal = New AutoResetEvent(False)
        Try
            port.PortName = SharedState.ModemPin
            port.BaudRate = SharedState.BaudRate
            port.DataBits = SharedState.DataBits
            port.StopBits = StopBits.One
            port.Parity = Parity.None
            port.ReadTimeout = SharedState.ReadTimeout
            port.WriteTimeout = SharedState.WriteTimeout
            ' Encoding.GetEncoding throws for a name or code page it doesn't recognise, and the
            ' Catch below rethrows that to the caller of OpenPort.
            port.Encoding = System.Text.Encoding.GetEncoding(SharedState.ModemInitCommand)
            AddHandler port.DataReceived, AddressOf OnDataReceived
            port.Open()
            port.DtrEnable = True
            port.RtsEnable = True
        Catch ex As Exception
            Throw ex
        End Try
        Return port
    End Function
    Sub ClosePort(ByVal port As SerialPort)
        Try
            port.Close()
            AddHandler port.DataReceived, AddressOf OnDataReceived
            port = Nothing
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    Function GetComPorts() As DataTable
        Dim table As New DataTable
        table.Columns.Add("Com")
        table.Columns.Add("Name")
        Try
            ' Lists Plug and Play devices whose name contains "(COM" and keeps only those whose
            ' Status is OK; the first column joins the caption and device ID with three spaces,
            ' and the second holds the caption alone.
            Dim searcher As New Management.ManagementObjectSearcher("Select * From Win32_PnPEntity Where Name Like '%(COM%'")
            For Each device As Management.ManagementObject In searcher.Get
                If device("Status") = "OK" Then
                    table.Rows.Add(device("Caption") & "   " & device("DeviceID"), device("Caption"))
                End If
            Next
            Return table
        Catch ex As Management.ManagementException
            My.Forms.MainAqr.ModmCon.Text = ex.Message.ToString
            Return table
        End Try
    End Function
    Function Get_PortName() As DataTable
        Dim table As New DataTable
        table.Columns.Add("PortName")
        For Each name As String In SerialPort.GetPortNames()
            table.Rows.Add(name)
        Next
        Return table
    End Function
    Function SendCommand(ByVal port As SerialPort, ByVal command As String, ByVal timeout As Integer) As String
        Try
            ' Stale bytes are discarded and the signal is reset so that leftovers or an earlier
            ' event can't end the first wait in ReadResponse too early.
            port.DiscardOutBuffer()
            port.DiscardInBuffer()
            DataReceivedSignal.Reset()
            port.Write(command & Convert.ToString(Chr(&H3)))
            Dim response As String = ReadResponse(port, timeout)
            ' ReadResponse also stops at a line feed, but such a reply is rejected here because
            ' only Chr(2) or Chr(3) is accepted as the final character.
            If response.Length = 0 OrElse (Not response.EndsWith(Chr(&H2)) AndAlso Not response.EndsWith(Chr(&H3))) Then
                Throw New ApplicationException("RFID reader did not respond in the Expected time.")
            End If
            Return response
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Sub OnDataReceived(ByVal sender As Object, ByVal e As SerialDataReceivedEventArgs)
        Try
            If e.EventType = SerialData.Chars Then
                DataReceivedSignal.[Set]()
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    Function ReadResponse(ByVal port As SerialPort, ByVal timeout As Integer) As String
        Dim received As String = String.Empty
        Try
            ' The timeout covers each wait, not the whole reply: a reply arriving as OK and then
            ' Chr(3) in two chunks passes two waits and returns both joined; it throws only when
            ' one wait lapses with nothing pending.
            Do
                ' The signal is an AutoResetEvent, so each wait consumes one Chars event. Mono never
                ' raises DataReceived, so bytes already waiting at the end of the wait count too.
                If DataReceivedSignal.WaitOne(timeout, False) OrElse port.BytesToRead > 0 Then
                    Dim chunk As String = port.ReadExisting()
                    received += chunk
                Else
                    If received.Length > 0 Then
                        Throw New ApplicationException("Response received is incomplete.")
                    Else
                        Throw New ApplicationException("No data received from RFID reader within the expected time.")
                    End If
                End If
            Loop While Not received.EndsWith(Chr(&H3)) AndAlso Not received.EndsWith(Chr(&H2)) AndAlso Not received.EndsWith(vbLf)
        Catch ex As Exception
            Throw ex
        End Try
        Return received
    End Function
    ''' <summary>
    ''' Sends six frames in a fixed order, each waiting 300 ms except the message, which waits 3000
    ''' ms; intermediate replies are checked only by SendCommand, which throws on a bad one.
    ''' </summary>
    Function SendSms(ByVal port As SerialPort, ByVal number As String, ByVal message As String) As String
        Dim result As String = ""
        Try
            Dim response As String = SendCommand(port, Chr(27) & Chr(&H52) & Chr(&H3), 300)
            response = SendCommand(port, Chr(25), 300)
            response = SendCommand(port, Chr(27) & Chr(&H77) & Chr(35), 300)
            response = SendCommand(port, Chr(27) & Chr(&H50) & Chr(&H3), 300)
            Dim command As String = Convert.ToString(Chr(27) & Chr(39)) & EncodeUnicodeHex(number) & Chr(&H3)
            response = SendCommand(port, command, 300)
            command = EncodeUnicodeHex(message) & Char.ConvertFromUtf32(26) & Chr(&H3)
            response = SendCommand(port, command, 3000)
            ' Returns 1 when the last reply ends in Chr(3), the text Can not find card when the
            ' reply contains it, and an empty string otherwise, for example for a reply ending in
            ' Chr(2) without that text.
            If response.EndsWith(Chr(&H3)) Then
                result = "1"
            ElseIf response.Contains("Can not find card") Then
                result = "Can not find card"
            End If
            Return result
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Turns each UTF-16 code unit into uppercase hex padded to an even width: A (65) gives 41 and
    ''' U+0628 gives 628, padded to 0628, so ASCII takes two digits and most other characters four;
    ''' an empty input returns an empty string.
    ''' </summary>
    Function EncodeUnicodeHex(ByVal text As String) As String
        Dim charCode, hexValue As String
        Dim result As String = ""
        Dim index As Integer
        Dim length As Integer = Len(text)
        For index = 1 To length
            charCode = AscW(Mid(text, index, 1))
            hexValue = Hex(charCode)
            If Len(hexValue) = 1 Then
                result = result & "0" & hexValue
            ElseIf Len(hexValue) = 2 Then
                result = result & "" & hexValue
            ElseIf Len(hexValue) = 3 Then
                result = result & "0" & hexValue
            Else
                result += hexValue
            End If
        Next
        Return result
    End Function
    Private Sub OnSecondaryDataReceived(ByVal sender As Object, ByVal e As SerialDataReceivedEventArgs)
        Try
            If e.EventType = SerialData.Chars Then
                secondarySignal.[Set]()
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

End Module
End Namespace
