' Stand-in for xdg-open, the desktop's "open this URL" command. Process.Start of a URL
' (SharedState.SendSmsViaBrowser hands a WhatsApp message over that way) runs the first xdg-open
' on the PATH with the URL as its argument; the build puts the launcher xdg-open (one exec line
' that runs this program under Mono) next to XdgOpen.exe, and that folder goes first on the PATH.
' It appends the URL it is given to the log named by XDG_OPEN_LOG (default /tmp/xdg-open.log), one
' line per call. Mono 6.8 (Debian 12) finds xdg-open on the PATH but then fails Process.Start(URL)
' with "Cannot find the specified file" without running it.
Module XdgOpen
    Function Main(args As String()) As Integer
        If args.Length = 0 Then Return 1
        Dim logPath As String = If(Environment.GetEnvironmentVariable("XDG_OPEN_LOG"), "/tmp/xdg-open.log")
        IO.File.AppendAllText(logPath, String.Join(" ", args).Replace(vbCr, "\r").Replace(vbLf, "\n") & vbLf)
        Return 0
    End Function
End Module
