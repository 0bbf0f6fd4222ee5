' Partial MainAqr form code that sends templated messages to DirectSale rows, compacts the Access
' database, and opens the key, help, link and dashboard screens. OnItemSelected takes the target
' column name from the clicked item's Tag and builds a DirectSale query from the user's
' confirmation choice. It then shows the sending panel, enables the refresh timer and calls
' ImportRows, which fills each row's values into a template read from LocalIni, sends the message
' and records the send back in DirectSale. OnSyncClick runs BackupAndCompact inside a WaitForm and
' then shows the text that method left in _lastDmlResult. The handlers report exceptions in a
' message box instead of passing them on.
Imports EjarPro.BarCodGenrator
Imports System.Net.NetworkInformation
Imports System.Text.RegularExpressions
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms
Imports System.ComponentModel
Imports EjarPro.UserSettings
Imports System.Drawing.Drawing2D
Imports System.IO
Imports System.Drawing.Printing
Imports System.Management
Imports System.Runtime.InteropServices
Imports App.Persistence
Imports App.ImageAssets

Partial Public Class MainAqr
    Inherits Form

#Region "SendSMS"
    ''' <summary>
    ''' Sends one message per fetched row. _totalRows counts every row, _sentCount counts sends
    ''' that succeeded and _errorCount counts skipped or failed rows. _sendFinished ends True
    ''' whether the loop finishes or throws, and _sendError then holds any exception text.
    ''' </summary>
    Private Sub ImportRows()
        Try
            _sendError = ""
            _sendFinished = False
            Dim table As New DataTable
            Dim adapter As New OleDbDataAdapter
            ' The query chosen in OnItemSelected is passed through BuildOffsetQuery, so
            ' _confirmMessage must be set before this method runs.
            _commandText = BuildOffsetQuery(_confirmMessage)
            _sentCount = 0
            _errorCount = 0
            _totalRows = 0
            ' The template is read once before the loop, and each row works on its own copy.
            Dim template = SharedState.LocalIni.GetString(My.Resources.Print_Data.Length - 36, 0, My.Resources.Print_Data.Length - 91)
            adapter.SelectCommand = New OleDbCommand(_commandText, SharedState.AccessConnection)
            adapter.Fill(table)
            Dim sendResult As String = ""
            For Each row As DataRow In table.Rows
                ' Lets the refresh timer show the counters while the rows are sent.
                Application.DoEvents()
                _totalRows += 1
                ' Starting each row from the unchanged template stops one row's values from
                ' carrying into the next row's message.
                Dim message = template
                ' _akdText is rebuilt for every row, including rows skipped below, so it holds the
                ' name and subscription lines of the last row read.
                _akdText = "السيد/				" & row("Cnamee").ToString & vbCrLf & "طرفكم رقم الاشتراك		    " & row("Cidbox").ToString
                ' Rows whose Cidbox has 7 or fewer characters are counted as errors and nothing is
                ' sent. For example, "1234567" is skipped and "12345678" is sent.
                If row("Cidbox").ToString.Length > 7 Then
                    ' Replace with start 1 and count -1 replaces every occurrence of the
                    ' placeholder.
                    message = Replace(message, "Dtmbcd.DDR.Cmodjar", row("Cmodjar").ToString, 1, -1)       '----اكواد
                    message = Replace(message, "Dtmbcd.Dir.Cido", row("Cidbox").ToString, 1, -1)          'رقم العقد
                    message = Replace(message, "Dtm_dd.Dir.DtDcod", row("DtDcod").ToString, 1, -1)     ' تاريخ استلام
                    message = Replace(message, "Dtmbcd.DDir.Mrcov", FormatNumber(row("Mrcov").ToString, 0), 1, -1)    'الايجار 
                    message = Replace(message, "Dtm4Gen.Dir.Mdrff", row("Mdrff").ToString, 1, -1)     ' اسم المدينه
                    message = Replace(message, "Dtm4Gen.Dir.NAhya", row("NAhya").ToString, 1, -1)     '-- اسم الحي
                    ' The column chosen in OnItemSelected also selects the sender. CustID uses
                    ' SendSmsToNumbers and Cnamee uses SendSmsViaBrowser, and both use Cidbox as
                    ' the recipient.
                    If _messageText = "CustID" Then
                        sendResult = SharedState.SendSmsToNumbers(row("Cidbox").ToString, message)
                    ElseIf _messageText = "Cnamee" Then
                        sendResult = SharedState.SendSmsViaBrowser(row("Cidbox").ToString, message)
                    End If
                    ' Only the success value of the senders counts as success. Any other reply, including
                    ' an empty one, is an error.
                    If sendResult = ResourceStrings.StringTable.GetString(220) Then
                        _sentCount += 1
                        ' SendNum is set to one more than the row's value in the column named by
                        ' _messageText, read through ToLongSafe with 0 as its second argument. For
                        ' example, a value of 4 writes 5.
                        _lastDmlResult = _queryRunner.RunDml("Update DirectSale   Set  DtSend =getdate(),	SendCont=" & _messageText & "," & "SendNum = " & (SharedState.ToLongSafe(row(_messageText).ToString, 0) + 1) & "  where Cidbox=" & ToSqlStringLiteral(row("Cidbox").ToString), False)
                    Else
                        _errorCount += 1
                    End If
                Else
                    _errorCount += 1
                End If
            Next
            ' _sendFinished is set on both the normal path and the exception path, so code that
            ' watches it always sees the run end.
            _sendFinished = True
        Catch ex As Exception
            _sendFinished = True
            _sendError = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Doubles embedded single quotes and wraps the value in quotes. For example, O'Neil becomes
    ''' 'O''Neil'.
    ''' </summary>
    Private Shared Function ToSqlStringLiteral(value As String) As String
        Return "'" & value.Replace("'", "''") & "'"
    End Function
#End Region

#Region "Compact Database"
    Private Sub BackupAndCompact()
        Try
            ' Q_Temp_Table is run before the file work starts, while the database is still at its
            ' usual path.
            _queryRunner.RunDml(My.Resources.Q_Temp_Table, False)
            Dim tempPath As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\Temp_Aqar.DB_"
            Dim dbFile As New FileInfo(SharedState.AccessDbPath.Replace("\\", "\"))
            ' A missing database file throws here, before anything is renamed, and the outer Catch
            ' stores the message.
            If Not dbFile.Exists Then Throw New FileNotFoundException(My.Resources.Err_Exist_DB)
            ' A copy left at tempPath by an earlier run is deleted so Rename can move the live
            ' file there. After a successful run, the pre-compaction copy stays at tempPath until
            ' the next run deletes it here.
            If (System.IO.File.Exists(tempPath)) Then System.IO.File.Delete(tempPath)
            ' The live file is moved aside so CompactDatabase can write a new file at the original
            ' path. If compaction throws, the copy at tempPath is moved back to the original path.
            Rename(SharedState.AccessDbPath, tempPath)
            Try
                Dim engine As New JRO.JetEngine()
                engine.CompactDatabase("Provider=Microsoft.ACE.OLEDB.12.0;" & "Data Source= " & tempPath & "", "Provider=Microsoft.ACE.OLEDB.12.0;" & "Data Source = " & SharedState.AccessDbPath & ";")
            Catch
                ' A partly written output at the original path is deleted before the copy is moved
                ' back. The rethrow then lets the outer Catch record the message instead of the
                ' success text.
                If System.IO.File.Exists(SharedState.AccessDbPath) Then System.IO.File.Delete(SharedState.AccessDbPath)
                Rename(tempPath, SharedState.AccessDbPath)
                Throw
            End Try
            _lastDmlResult = My.Resources.Scc_Comp_DB
        Catch ex As Exception
            _lastDmlResult = ex.Message
        End Try
    End Sub

    Private Sub OnSyncClick(sender As Object, e As EventArgs) Handles Compact.Click
        Try
            ' The confirmation is read back from DialogMsg.DialogResult, and the code continues
            ' only on OK.
            SharedState.ShowMessageDialog(My.Resources.Err_Comp_DB, False, True, ImageResources.BitmapResource39(), Color.Blue)
            If DialogMsg.DialogResult = DialogResult.OK Then
                Using waitDialog As New WaitForm(AddressOf BackupAndCompact)
                    waitDialog.ShowDialog(Me)
                End Using
                ' _lastDmlResult holds either the success text or the exception message set by
                ' BackupAndCompact.
                Call SharedState.ShowMessageDialog(_lastDmlResult, False, False, ImageResources.BitmapResource39(), Color.Blue)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, Text)
        End Try
    End Sub

    Private Sub OnSupportLinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles emilLb.LinkClicked
        Try
            ' Process.Start opens the resource string with the shell's default handler.
            System.Diagnostics.Process.Start(My.Resources.Sp_Email)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, Text)
        End Try
    End Sub

    Private Sub OnWebsiteLinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles TlWeb.LinkClicked
        Try
            System.Diagnostics.Process.Start(My.Resources.Sp_Web)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, Text)
        End Try
    End Sub
#End Region

#Region "OpenForm"
    Private Sub OnKeyAddClick(sender As Object, e As EventArgs) Handles editPass.Click
        Try
            Dim keyForm = New KeyAdd
            keyForm.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, Text)
        End Try
    End Sub

    Private Sub OnActivateClick(sender As Object, e As EventArgs) Handles closPass.Click
        Try
            ' GetText returns the count as text. A result of "0" opens Key, and any other result
            ' shows Err_Def_DB and then opens KeyAdd.
            If _queryRunner.GetText("select count(*) from Chechtable where CsegneKey='Keyxdd'", False) = "0" Then
                Dim keyForm = New Key
                keyForm.ShowDialog()
            Else
                Call SharedState.ShowMessageDialog(My.Resources.Err_Def_DB, False, False, ImageResources.BitmapResource39(), Color.Blue)
                Dim keyForm = New KeyAdd
                keyForm.ShowDialog()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, Text)
        End Try
    End Sub

    Private Sub OnHelpShortcutKeyDown(sender As Object, e As KeyEventArgs)
        Try
            ' The check needs Alt as the only modifier, so Ctrl+Alt+F1 does not open QueryForm.
            If e.KeyCode = Keys.F1 AndAlso e.Modifiers = Keys.Alt Then
                QueryForm.ShowDialog()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, Text)
        End Try
    End Sub

#End Region

    Private Sub OnItemSelected(sender As Object, e As EventArgs) Handles DofSms.Click, DofEmil.Click
        Try
            ' The Tag value is later placed into the SQL as a column name, both in the queries
            ' below and in the update in ImportRows.
            _messageText = sender.Tag
            ' For CustID, the method exits when ShowSmsSetupIfNeeded returns True, and no
            ' confirmation is shown.
            If _messageText = "CustID" Then If SharedState.ShowSmsSetupIfNeeded() Then Exit Sub
            Call SharedState.ShowMessageDialog(My.Resources.Wr_Confrm_Send, True, True, ImageResources.BitmapResource39(), Color.Blue)
            Select Case DialogMsg.DialogResult
                Case DialogResult.OK
                    ' OK selects rows whose chosen column is filled and whose DTMBCD falls on
                    ' today's date. The dates are compared as style-105 dd-mm-yyyy strings, so the
                    ' time of day is ignored.
                    _confirmMessage = "Select  CustID,Cidbox, Cnamee,max(codcont) as codcont, Mdrff , NAhya , Dond  , Lolt , Dmsft , Dtmbcd,getdate() as DtDcod,format(Mrcov,'###,###') as Mrcov,Nmbmd , Cmodjar    From DirectSale   where  Cidbox is not null and Cidbox <> '' and Cnamee is not null  and " & _messageText & " iS nOT null AND  " & _messageText & " <> '' and convert(varchar(15),dateadd(day,0,DTMBCD),105)=convert(varchar(15),getdate(),105) GROUP BY Cmodjar,CustID,Mrcov ,Lolt ,Dmsft ,Cidbox,Cnamee, MDRFF ,NAhya ,Nmbmd, Dond , DTMBCD"
                Case DialogResult.No
                    ' No selects rows whose chosen column is an empty string, with no date limit.
                    _confirmMessage = "Select CustID,Cidbox, Cnamee,max(codcont) as codcont, Mdrff , NAhya ,Dond  ,  Lolt , Dmsft , Dtmbcd,getdate() as DtDcod,format(Mrcov,'###,###') as Mrcov,Nmbmd, Cmodjar   From DirectSale   where  Cidbox is not null and Cidbox <> '' and Cnamee is not null and " & _messageText & " = '' GROUP BY CustID, Cmodjar,Mrcov ,Lolt ,Dmsft ,Cidbox,Cnamee , MDRFF ,NAhya ,Dond  ,   DTMBCD    , Nmbmd"
                Case DialogResult.Cancel
                    Exit Sub
            End Select
            ViewPanel.Visible = False
            PnlSend.Visible = True
            WaitSend.Visible = True
            ' The timer is enabled before ImportRows runs, and ImportRows calls
            ' Application.DoEvents for each row so the timer can update the counters during the
            ' send.
            GetRefreshTimer().Enabled = True
            ImportRows()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, Text)
        End Try
    End Sub
    Private Sub OnDashboardClick(sender As Object, e As EventArgs) Handles ButDashbord.Click
        ' The dashboard is opened through FormPnlFill with an empty string argument.
        FormPnlFill(Of Dshbord)("")
    End Sub
End Class
