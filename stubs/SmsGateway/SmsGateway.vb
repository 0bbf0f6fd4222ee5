' Stand-in for the web SMS gateway that the program's SMS settings point at (SmsWeb.SendSMS,
' src/SMS.vb). A small HTTP server on 127.0.0.1 that takes the send request the way the program
' makes it: GET with the fields in the URL (the settings' URL with its {User} {Password}
' {Emetteur} {PhoneNumber} {Msg} markers filled in), or POST with them as a form body (the
' settings' JSON box checked; the body is in the settings' encoding, UTF-16 when none is set).
' The number and the text are the fields named "mobile" and "message", as in the program's presets
' (other names through SMSGW_NUMBER_FIELD and SMSGW_TEXT_FIELD). Each message is appended to the log
' as "number<TAB>text", and the answer is the success text the program's settings expect. A request
' that lacks the number or the text is answered "400 missing field" and nothing is logged.
'   mono SmsGateway.exe [port] [success text] [log file]
'   (or SMSGW_PORT, default 8025; SMSGW_SUCCESS, default empty; SMSGW_LOG, default /tmp/sms-gateway.log)

Module SmsGateway
    Sub Main(args As String())
        Dim port As String = Setting(args, 0, "SMSGW_PORT", "8025")
        Dim success As String = Setting(args, 1, "SMSGW_SUCCESS", "")
        Dim logPath As String = Setting(args, 2, "SMSGW_LOG", "/tmp/sms-gateway.log")
        Dim numberField As String = If(Environment.GetEnvironmentVariable("SMSGW_NUMBER_FIELD"), "mobile")
        Dim textField As String = If(Environment.GetEnvironmentVariable("SMSGW_TEXT_FIELD"), "message")
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        Console.WriteLine("SMS gateway stand-in on http://127.0.0.1:" & port & "/, log " & logPath)
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Dim fields As New Dictionary(Of String, String)
            Dim rawUrl As String = context.Request.RawUrl
            If rawUrl.Contains("?") Then ReadFields(rawUrl.Substring(rawUrl.IndexOf("?") + 1), fields)
            If context.Request.HasEntityBody Then
                Dim body As New IO.MemoryStream()
                context.Request.InputStream.CopyTo(body)
                Dim bytes As Byte() = body.ToArray()
                ' UTF-16 text has zero bytes, UTF-8 form text has none.
                ReadFields(If(Array.IndexOf(bytes, CByte(0)) >= 0, Encoding.Unicode, Encoding.UTF8).GetString(bytes), fields)
            End If
            Dim answer As String = success
            If fields.ContainsKey(numberField) AndAlso fields.ContainsKey(textField) AndAlso fields(numberField) <> "" Then
                IO.File.AppendAllText(logPath, fields(numberField) & vbTab & fields(textField).Replace(vbCr, "\r").Replace(vbLf, "\n") & vbLf)
            Else
                context.Response.StatusCode = 400
                answer = "missing field"
            End If
            Dim reply As Byte() = Encoding.UTF8.GetBytes(answer)
            context.Response.ContentType = "text/plain; charset=utf-8"
            context.Response.ContentLength64 = reply.Length
            context.Response.OutputStream.Write(reply, 0, reply.Length)
            context.Response.Close()
        Loop
    End Sub

    Private Sub ReadFields(form As String, fields As Dictionary(Of String, String))
        For Each pair As String In form.Split("&"c)
            Dim parts As String() = pair.Split(New Char() {"="c}, 2)
            If parts.Length = 2 Then fields(WebUtility.UrlDecode(parts(0))) = WebUtility.UrlDecode(parts(1))
        Next
    End Sub

    Private Function Setting(args As String(), index As Integer, name As String, fallback As String) As String
        If args.Length > index Then Return args(index)
        Return If(Environment.GetEnvironmentVariable(name), fallback)
    End Function
End Module
