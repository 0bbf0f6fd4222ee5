' At startup, writes a per-user FEATURE_BROWSER_EMULATION registry value named after this
' process's executable, with a code picked from the installed WebBrowser major version; at
' shutdown, deletes that value. Both steps swallow every exception, so a failure never stops the
' app.
Imports EjarPro
Namespace My
Partial Friend Class MyApplication

    Private Sub MyApplication_Startup(sender As Object, e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
        Environment()
    End Sub

    Private Sub MyApplication_Shutdown(sender As Object, e As EventArgs) Handles Me.Shutdown
        RemoveEmbeddedSettings()
    End Sub

    Private Sub Environment(Optional ByVal updatePorts As Boolean = False)
        Try
            Dim hKeyu As String = Microsoft.Win32.Registry.CurrentUser.ToString()
            Dim port As Integer

            Dim AssemblyName As String = My.Application.Info.AssemblyName & ".exe"

            Dim WebVersion As Integer = CInt(New WebBrowser().Version.Major)

            ' Version 11 gives 11000, or 11001 when updatePorts is True; any version outside 8 to
            ' 13 returns without writing.
            Select Case WebVersion
                Case 8
                    port = If(updatePorts, 8888, 8000)
                Case 9
                    port = If(updatePorts, 9999, 9000)
                Case 10
                    port = If(updatePorts, 10001, 10000)
                Case 11
                    port = If(updatePorts, 11001, 11000)
                Case 12
                    port = If(updatePorts, 12001, 12000)
                Case 13
                    port = If(updatePorts, 13001, 13000)
                Case Else
                    Return
            End Select
            ' Registry.SetValue needs a hive-qualified path and creates the key if absent.
            Microsoft.Win32.Registry.SetValue(Microsoft.Win32.Registry.CurrentUser.ToString & "\SOFTWARE\Microsoft\Internet Explorer\Main\FeatureControl\FEATURE_BROWSER_EMULATION", Process.GetCurrentProcess.ProcessName & ".exe", port, Microsoft.Win32.RegistryValueKind.DWord)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub RemoveEmbeddedSettings()
        Try
            Using fKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Internet Explorer\Main\FeatureControl\FEATURE_BROWSER_EMULATION", True)
                ' Passing False makes deletion a no-op when the value is missing; a missing key
                ' yields Nothing, whose exception is swallowed.
                fKey.DeleteValue(Process.GetCurrentProcess.ProcessName & ".exe", False)
            End Using
        Catch ex As Exception
        End Try
    End Sub

End Class
End Namespace
