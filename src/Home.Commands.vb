Imports System.Data.SqlClient
Imports System.Management
Imports App.Persistence
Imports App.ImageAssets
Imports NumberWords
Partial Public Class Home
    Inherits Form

    Private msgout As String

    Private Sub ExecuteSqlBatch()
        Try
            _lastResult = ResourceStrings.StringTable.GetString(3558)
            msgout = ""
            If SharedState.ToDoubleSafe(PaidDG.Text) > 0 Then
                msgout = ResourceStrings.StringTable.GetString(74884) & SharedState.ToLongSafe(IdLabel.Text, 0)
                msgout += ResourceStrings.StringTable.GetString(74996) & QuoteSql(AkdNoTx.Text) & ResourceStrings.StringTable.GetString(71498) & SharedState.ToLongSafe(IdLabel.Text, 0)
            End If
            msgout += ResourceStrings.StringTable.GetString(75064) & SharedState.ToLongSafe(IdLabel.Text, 0)
            msgout += ResourceStrings.StringTable.GetString(71606) & SharedState.ToLongSafe(IdLabel.Text, 0)
            If Trim(msgout).Length < 9 Then Exit Sub
            For Each rins As String In msgout.Split(Chr(13))
                If Len(Trim(rins)) > 9 Then _lastResult = CurrentQuery.RunDml(rins, False)
                If _lastResult <> ResourceStrings.StringTable.GetString(3558) Then Exit Sub
            Next

        Catch ex As Exception
            _lastResult = ex.Message
        End Try
    End Sub
    Private Sub OnSaveClick(e As Object, m As EventArgs) Handles BEndAkd.Click
        Try
            If MoagrCB.Checked = False Then Exit Sub
            If Trim(AkdNoTx.Text).Length <= 0 Then Exit Sub
            SharedState.ShowMessageDialog(ResourceStrings.StringTable.GetString(75428), False, True, ImageResources.BitmapResource22(), Color.Red)
            If My.Forms.DialogMsg.DialogResult = DialogResult.OK Then
                Using pf As New WaitForm(AddressOf ExecuteSqlBatch)
                    pf.ShowDialog(Me)
                End Using
                If _lastResult = ResourceStrings.StringTable.GetString(3558) Then
                    MoagrCB.Checked = False
                    AkdNoTx.Text = ""
                    DatTx.Text = ""
                    PricEgarTx.Text = 0
                    AmelMobilTx.Text = ""
                    AmelNamTx.Text = ""
                    StartEgarTx.Text = ""
                    EndEgarTx.Text = ""
                    PirodRqmTx.Value = 1
                    MainBindingSource.EndEdit()
                    LoadAqodDofData()

                Else
                    MsgBox(_lastResult, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqr.Text)

                End If
                UpdateTotals()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqr.Text)
        End Try
    End Sub
    Private Sub OnMenuButtonClick(e As Object, m As EventArgs) Handles BPrnt.Click
        Try
            Dim cnt As ContextMenuStrip = GetMainContextMenu()
            cnt.Show(BPrnt, BPrnt.Width, BPrnt.Height)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqr.Text)
        End Try

    End Sub
    Private Sub ConfirmUpdateRecord()

        Try
            SharedState.ShowAskDialog(ResourceStrings.StringTable.GetString(75502),
                                     ResourceStrings.StringTable.GetString(75560),
                                     ImageResources.BitmapResource22(), Color.Blue)
            If My.Forms.DialogAsk.DialogResult = DialogResult.OK Then

                Dim EjrE As String = CurrentQuery.GetText(ResourceStrings.StringTable.GetString(59662) & CStr(idrow), False)
                My.Forms.FrmRepV.DofatAdapter.SelectCommand.CommandText = ResourceStrings.StringTable.GetString(40108) & Now.ToString(SharedState.DateTimeFormat) & ResourceStrings.StringTable.GetString(45316) & AmountInWords.ConvertToWords(EjrE) & ResourceStrings.StringTable.GetString(59582)
                SharedState.ShowReport(ResourceStrings.StringTable.GetString(59748), idrow, ResourceStrings.StringTable.GetString(12894), ResourceStrings.StringTable.GetString(59766), ResourceStrings.StringTable.GetString(75584) & SharedState.ToLongSafe(idrow, 0), My.Forms.FrmRepV.ReportDataSet.Dofat, ResourceStrings.StringTable.GetString(40222), False, ResourceStrings.StringTable.GetString(75660), Nothing)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqr.Text)
        End Try

    End Sub

    Private Sub OnDeleteClick(e As Object, m As EventArgs) Handles SadadF.Click
        Try
            SharedState.ShowMessageDialog(ResourceStrings.StringTable.GetString(75682), False, True, ImageResources.BitmapResource22(), Color.Red)
            If My.Forms.DialogMsg.DialogResult = DialogResult.OK Then
                SharedState.LastErrorMessage = CurrentQuery.RunDml(ResourceStrings.StringTable.GetString(75760) & idrow, False)

                If Trim(SharedState.LastErrorMessage) = ResourceStrings.StringTable.GetString(3558) Then
                    LoadAqodDofData()
                    UpdateTotals()
                    My.Forms.MainAqr.EsharViow(False)

                    Dim pp As Form = (From ppp In My.Forms.MainAqr.PnlContenr.Controls.OfType(Of DofatEgr)() Select ppp).FirstOrDefault
                    If (pp Is Nothing) Then Else pp.Close()
                    If SqlFilter.Contains(ResourceStrings.StringTable.GetString(76008)) Then
                        pp = (From ppp In My.Forms.MainAqr.PnlContenr.Controls.OfType(Of Home)() Select ppp).FirstOrDefault
                        If (pp Is Nothing) Then Else pp.Close()
                    End If
                ElseIf Trim(SharedState.LastErrorMessage).Length > 5 Then
                    MsgBox(SharedState.LastErrorMessage, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqr.Text)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqr.Text)
        End Try
    End Sub
    Private Sub OnSaveRecordClick(e As Object, m As EventArgs) Handles SadadP.Click

        Try
            SharedState.SavePaymentRecord(Aqod_DofDGV, RowIndx, idrow, AqarNamTx.Text, AkdNoTx.Text, CInt(SharedState.ToLongSafe(TypeComboBox.SelectedIndex, 0)))
            If Trim(SharedState.LastErrorMessage) = ResourceStrings.StringTable.GetString(3558) Then
                LoadAqodDofData()
                UpdateTotals()
                My.Forms.MainAqr.EsharViow(False)
                Dim pp As Form = (From ppp In My.Forms.MainAqr.PnlContenr.Controls.OfType(Of DofatEgr)() Select ppp).FirstOrDefault
                If (pp Is Nothing) Then Else pp.Close()
                If SqlFilter.Contains(ResourceStrings.StringTable.GetString(76008)) Then
                    pp = (From ppp In My.Forms.MainAqr.PnlContenr.Controls.OfType(Of Home)() Select ppp).FirstOrDefault
                    If (pp Is Nothing) Then Else pp.Close()
                End If
                If SharedState.LocalIni.GetInteger(ResourceStrings.StringTable.GetString(75560), ResourceStrings.StringTable.GetString(35220), 0) = 0 Then
                    ConfirmUpdateRecord()
                End If
            ElseIf Trim(SharedState.LastErrorMessage).Length > 5 Then
                MsgBox(SharedState.LastErrorMessage, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqr.Text)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqr.Text)
        End Try
    End Sub
    Private Sub OnActionMenuClick(e As Object, m As EventArgs) Handles WSUP.Click, BSms.Click
        Try
            Dim sT As String = e.name
            Dim reslt As String

            reslt = SharedState.BuildReceiptText(Aqod_DofDGV, RowIndx, AqarNamTx.Text, AkdNoTx.Text, AmelNamTx.Text)

            If sT = ResourceStrings.StringTable.GetString(1202) Then
                reslt = SharedState.SendSmsToNumbers(AmelMobilTx.Text, reslt)
            ElseIf sT = ResourceStrings.StringTable.GetString(1316) Then
                reslt = SharedState.SendSmsViaBrowser(AmelMobilTx.Text, reslt)
            End If
            If reslt = ResourceStrings.StringTable.GetString(220) Then
                reslt = CurrentQuery.RunDml(ResourceStrings.StringTable.GetString(59892) & sT & ResourceStrings.StringTable.GetString(59936) & sT & ResourceStrings.StringTable.GetString(59952) & idrow, False)
            Else
                MsgBox(reslt, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqr.Text)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqr.Text)
        End Try
    End Sub


    Private Sub OnHelpClick(e As Object, m As EventArgs)
        Process.Start(ResourceStrings.StringTable.GetString(76030))
    End Sub


    Private Sub OnRefreshClick(e As Object, m As EventArgs)
        UpdateTotals()
    End Sub

End Class
