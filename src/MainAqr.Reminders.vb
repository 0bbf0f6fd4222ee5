' Runs a backup check behind a wait dialog when the form closes, switches the content panel, and
' sends reminder messages for the rows a date-bounded query returns. HandleSendClick gets the
' channel from the clicked button into _messageText and takes a condition fragment from a
' confirmation dialog into _confirmMessage. It then shows the send panel, enables the refresh
' timer and calls SendPendingMessages on the same thread. SendPendingMessages updates shared
' fields (_commandText, _totalRows, _sentCount, _errorCount, _akdText, _sendError, _sendFinished),
' and RefreshSendStatus reads them into labels until _sendFinished is set.
Imports System.Data.OleDb
Imports App.Persistence
Imports App.ImageAssets
Imports ResourceStrings

Partial Public Class MainAqr
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Whatever _errorMessage holds after the wait dialog closes is shown, whether it was set by
    ''' the Catch or earlier; for example a five-character message is shown and a three-character
    ''' one is not.
    ''' </summary>
    Private Sub HandleFormClosing(sender As Object, e As FormClosingEventArgs)
        Try

            ' The Using block disposes the wait form once ShowDialog returns.
            Using Frm As New WaitForm(New System.Action(AddressOf RunBackupCheck))
                Frm.ShowDialog(Me)
            End Using
        Catch ex As Exception
            _errorMessage = ex.Message
        Finally
            If _errorMessage.Length > 3 Then
                MsgBox(_errorMessage, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, Text)
            End If
        End Try
    End Sub

    Private Sub ButHome_Click(sender As Object, e As EventArgs) Handles ButHome.Click
        Try
            Me.FormPnlFill(Of Home)("")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, Text)
        End Try
    End Sub

    Private Sub ShowSmsDialog(sender As Object, e As EventArgs) Handles ButSms.Click
        Try
            My.Forms.APPSMS.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, Text)
        End Try
    End Sub

#Region "ConditionSetings"


    ''' <summary>
    ''' Joins two fixed strings, a date ExpiryDays from now formatted by FormatDateForReport, the
    ''' caller's fragment and a closing string; for example, with ExpiryDays = 30 the date is thirty
    ''' days ahead. Any exception returns an empty string.
    ''' </summary>
    Private Function BuildOffsetQuery(GContit As String) As String
        Try
            Return StringTable.GetString(83314) & SharedState.FormatDateForReport(Now.AddDays(SharedState.ExpiryDays)) & StringTable.GetString(41536) & GContit & StringTable.GetString(77038)
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Same shape as BuildOffsetQuery, but it uses ReminderDays and different opening and closing
    ''' strings; SendPendingMessages passes _confirmMessage as the fragment.
    ''' </summary>
    Private Function BuildRecentQuery(GContit As String) As String
        Try
            Return StringTable.GetString(83428) & SharedState.FormatDateForReport(Now.AddDays(SharedState.ReminderDays)) & StringTable.GetString(41536) & GContit & StringTable.GetString(39252)
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Chooses one of four status prefixes from the first marker string found in _commandText. The
    ''' first two markers take their totals from GetDofatCount and the last two from GetAkdCount.
    ''' </summary>
    Private Sub RefreshSendStatus(sender As Object, e As EventArgs)
        Try
            If _commandText.Contains(StringTable.GetString(83548)) Then
                SendReslt.Text = StringTable.GetString(83584) & _totalRows & StringTable.GetString(83690) & GetDofatCount("") & StringTable.GetString(76070)
            ElseIf _commandText.Contains(StringTable.GetString(83702)) Then
                SendReslt.Text = StringTable.GetString(83742) & _totalRows & StringTable.GetString(83690) & GetDofatCount("") & StringTable.GetString(76070)
            ElseIf _commandText.Contains(StringTable.GetString(83844)) Then
                SendReslt.Text = StringTable.GetString(83880) & _totalRows & StringTable.GetString(83690) & GetAkdCount("") & StringTable.GetString(76070)
            ElseIf _commandText.Contains(StringTable.GetString(83972)) Then
                SendReslt.Text = StringTable.GetString(84012) & _totalRows & StringTable.GetString(83690) & GetAkdCount("") & StringTable.GetString(76070)
            End If
            ' Shows the live counters that SendPendingMessages updates row by row.
            SendSucesTx.Text = _sentCount
            SendErrTx.Text = _errorCount
            MessageLabel.Text = _akdText
            ' After the send finishes, the success figure comes from a filtered GetDofatCount or
            ' GetAkdCount call rather than from _sentCount.
            If _sendFinished Then
                If _commandText.Contains(StringTable.GetString(83548)) Then
                    SendSucesTx.Text = GetDofatCount(StringTable.GetString(84100))
                    SendReslt.Text = StringTable.GetString(84126) + SendSucesTx.Text & StringTable.GetString(83690) & GetDofatCount("") & StringTable.GetString(76070)
                ElseIf _commandText.Contains(StringTable.GetString(83702)) Then
                    SendSucesTx.Text = GetDofatCount(StringTable.GetString(84228))
                    SendReslt.Text = StringTable.GetString(84258) + SendSucesTx.Text & StringTable.GetString(83690) & GetDofatCount("") & StringTable.GetString(76070)
                ElseIf _commandText.Contains(StringTable.GetString(83844)) Then
                    SendSucesTx.Text = GetAkdCount(StringTable.GetString(84100))
                    SendReslt.Text = StringTable.GetString(84356) + SendSucesTx.Text & StringTable.GetString(83690) & GetAkdCount("") & StringTable.GetString(76070)
                ElseIf _commandText.Contains(StringTable.GetString(83972)) Then
                    SendSucesTx.Text = GetAkdCount(StringTable.GetString(84228))
                    SendReslt.Text = StringTable.GetString(84444) + SendSucesTx.Text & StringTable.GetString(83690) & GetAkdCount("") & StringTable.GetString(76070)
                End If
                ' Only a non-empty error, longer than two characters, replaces the current-row
                ' text; SendPendingMessages clears _sendError at the start of each run.
                If _sendError.Length > 2 Then
                    MessageLabel.Text = _sendError
                End If
                WaitSend.Visible = False
                GetRefreshTimer().Enabled = False
            End If
        Catch ex As Exception
            ' Disabling the timer here stops the status refresh after the first failure instead of
            ' leaving it enabled.
            GetRefreshTimer().Enabled = False
            Beep()
        End Try
    End Sub

    ''' <summary>
    ''' Runs the reminder query and sends one message per row, counting successes and failures. It
    ''' sets _sendFinished when finished, even after an error, because the refresh handler uses that
    ''' flag to stop the wait indicator and its timer.
    ''' </summary>
    Private Sub SendPendingMessages()
        Try
            Dim MesgCondi As String
            ' These resets come before the query so that a previous run's error or finished flag
            ' does not reach the refresh handler.
            _sendError = ""
            _sendFinished = False
            Dim TamCod As New DataTable
            Dim Admap As New OleDbDataAdapter
            ' The query is kept in _commandText because RefreshSendStatus picks its labels from
            ' the marker strings in it.
            _commandText = BuildRecentQuery(_confirmMessage)
            _sentCount = 0
            _errorCount = 0
            _totalRows = 0
            Dim Mesgs As String = SharedState.LocalIni.GetString(StringTable.GetString(9360), StringTable.GetString(9622), StringTable.GetString(9652))
            Admap.SelectCommand = New OleDbCommand(_commandText, SharedState.AccessConnection)
            Admap.Fill(TamCod)
            Dim sendResult As String = ""
            For Each TamDr As DataRow In TamCod.Rows
                ' Lets the refresh timer show the counters while the rows are sent.
                Application.DoEvents()
                ' Every row is counted, whether sent or not, so at the end _sentCount plus
                ' _errorCount equals _totalRows.
                _totalRows += 1
                MesgCondi = Mesgs
                _akdText = StringTable.GetString(84528) & TamDr(StringTable.GetString(13730)).ToString & StringTable.GetString(84546) & TamDr(StringTable.GetString(13708)).ToString
                ' A value of four characters or fewer, such as "123", counts as an error and no
                ' send is tried.
                If TamDr(StringTable.GetString(13708)).ToString.Length > 4 Then

                    ' Two placeholders in the template are replaced with values from the current
                    ' row.
                    MesgCondi = Replace(MesgCondi, StringTable.GetString(7850), TamDr(StringTable.GetString(13350)).ToString)
                    MesgCondi = Replace(MesgCondi, StringTable.GetString(8230), TamDr(StringTable.GetString(13578)).ToString)
                    If _messageText = StringTable.GetString(1202) Then
                        sendResult = SharedState.SendSmsToNumbers(TamDr(StringTable.GetString(13708)).ToString, MesgCondi)
                    ElseIf _messageText = StringTable.GetString(1316) Then
                        sendResult = SharedState.SendSmsViaBrowser(TamDr(StringTable.GetString(13708)).ToString, MesgCondi)
                    End If

                    ' Only an exact match with the fixed success string counts as sent. The update
                    ' then sets the column named by _messageText to its current value plus one,
                    ' where ToLongSafe turns a non-numeric value into 0: "2" becomes 3 and ""
                    ' becomes 1.
                    If sendResult = StringTable.GetString(220) Then
                        _sentCount += 1
                        _lastDmlResult = _queryRunner.RunDml(StringTable.GetString(84570) & _messageText & StringTable.GetString(84606) & SharedState.ToLongSafe(TamDr(_messageText).ToString, 0) + 1 & StringTable.GetString(84616) & TamDr(StringTable.GetString(1856)).ToString, False)
                    Else
                        _errorCount += 1
                    End If
                Else
                    _errorCount += 1
                End If
            Next
            ' Both the normal path and the Catch set _sendFinished, so RefreshSendStatus always
            ' reaches its stop branch.
            _sendFinished = True
        Catch ex As Exception
            _sendFinished = True
            _sendError = ex.Message
        End Try
    End Sub
#End Region
    ''' <summary>
    ''' Both buttons share this handler. CallByName reads a property of the clicked control by late
    ''' binding, and the value both chooses the sender and names the counter column that
    ''' SendPendingMessages updates.
    ''' </summary>
    Private Sub HandleSendClick(sender As Object, e As EventArgs) Handles AkdSms.Click, AkdEmil.Click
        Try
            _messageText = CallByName(sender, StringTable.GetString(59882), CallType.Get)
            If _messageText = StringTable.GetString(1202) Then
                ' For one channel, setup is offered first, and a True result from
                ' ShowSmsSetupIfNeeded cancels the send.
                If SharedState.ShowSmsSetupIfNeeded() Then Exit Sub
            End If
            SharedState.ShowMessageDialog(StringTable.GetString(84644), True, True, ImageResources.BitmapResource39(), Color.Blue)

            ' OK and No each build a different condition fragment around _messageText; Cancel
            ' leaves before any panel changes. Any other result keeps the previous click's
            ' _confirmMessage.
            Select Case My.Forms.DialogMsg.DialogResult
                Case DialogResult.OK
                    _confirmMessage = StringTable.GetString(84774) & _messageText & StringTable.GetString(84800) & _messageText & StringTable.GetString(84828)
                Case DialogResult.No
                    _confirmMessage = StringTable.GetString(84840) & _messageText & StringTable.GetString(84864)
                Case DialogResult.Cancel
                    Exit Sub
            End Select
            ' The panels are switched and the timer is enabled before the send starts, because the
            ' DoEvents call in the loop is what lets the status refresh run during the send.
            ViewPanel.Visible = False
            PnlSend.Visible = True
            WaitSend.Visible = True
            GetRefreshTimer().Enabled = True
            SendPendingMessages()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, Text)
        End Try
    End Sub

    ''' <summary>
    ''' Returns to the view panel, and a failure only beeps.
    ''' </summary>
    Private Sub ShowViewPanel(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles Clos1.LinkClicked
        Try
            ViewPanel.Visible = True
            PnlSend.Visible = False
        Catch ex As Exception
            Beep()
        End Try
    End Sub

    Private Sub ActivateSendButton(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles TitlAkd.LinkClicked
        ' Clicks whichever button the form has set as its AcceptButton.
        AcceptButton.PerformClick()
    End Sub

    Private Sub OpenHistoryPanel(sender As Object, e As EventArgs) Handles Hrka.Click
        Try
            ' Errors from filling the panel are shown in a message box, as for the Home button.
            Me.FormPnlFill(Of Hrka)("")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, Text)
        End Try
    End Sub

End Class
