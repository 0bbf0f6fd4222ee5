Imports System.Data.SqlClient
Imports QRCoder
Imports System.Windows.Forms.DataVisualization.Charting
Imports App.Persistence
Imports App.ImageAssets
Imports ResourceStrings

Partial Public Class Home
    Inherits Form

    '-------------Aqar Store--------------------
    Dim _periodTypeText As String '      PirodqmTx & PirodTypCB
    Dim _malkMobileKey As String '      MalkMobile
    Private Sub OnSaveClicked(sender As Object, e As EventArgs) Handles SaveButton.Click
        Try
            _lastResult = StringTable.GetString(3558)
            If Trim(BuildNamTx.Text).Length < 3 Then
                SharedState.ShowMessageDialog(StringTable.GetString(72306), False, False, ImageResources.BitmapResource39(), Color.Blue) : BuildNamTx.Focus() : Exit Sub
            End If
            If Trim(TypCB.Text).Length < 1 Then
                SharedState.ShowMessageDialog(StringTable.GetString(72350), False, True, ImageResources.BitmapResource39(), Color.Blue)
                If DialogMsg.DialogResult = Windows.Forms.DialogResult.No Then
                    TypCB.DroppedDown = True : Exit Sub
                End If
            End If
            If SharedState.ToLongSafe(AqarNoTx.Text, 0) < 1 Then
                SharedState.ShowMessageDialog(StringTable.GetString(72470), False, True, ImageResources.BitmapResource39(), Color.Blue)
                If DialogMsg.DialogResult = Windows.Forms.DialogResult.No Then
                    AqarNoTx.Focus() : Exit Sub
                End If
            End If
            AqarNamTx.Text = BuildDisplayName()
            If Trim(AqarNamTx.Text) <> LastAqarName Then
                If CurrentQuery.GetInt(StringTable.GetString(72588) & QuoteSql(Trim(AqarNamTx.Text)) & StringTable.GetString(39678), False) >= 1 Then
                    SharedState.ShowMessageDialog(StringTable.GetString(72680), False, False, ImageResources.BitmapResource39(), Color.Blue) : Exit Sub
                End If
            End If
            _malkMobileKey = SharedState.FormatPhoneNumbers(MalkMobilTx.Text, False) ' ---------- Mobile
            If _malkMobileKey = "" Then
                SharedState.ShowMessageDialog(StringTable.GetString(72740), False, False, ImageResources.BitmapResource39(), Color.Blue) : MalkMobilTx.Focus() : Exit Sub
            End If
            If Trim(MalkNamTx.Text).Length < 3 Then
                SharedState.ShowMessageDialog(StringTable.GetString(72806), False, False, ImageResources.BitmapResource39(), Color.Blue) : MalkNamTx.Focus() : Exit Sub
            End If
            '------------------------------------ Aqar Store--------------------
            _tabqText = TabqCB.Text
            _typeText = TypCB.Text
            _contractTypeIndex = TypeComboBox.SelectedIndex
            If PendingCode <> AqarNamTx.Text And PendingCode.Length > 2 Then
                _sqlText = StringTable.GetString(72852) & QuoteSql(AqarNamTx.Text) & StringTable.GetString(72912) & QuoteSql(PendingCode) & StringTable.GetString(72950) & QuoteSql(AqarNamTx.Text) & StringTable.GetString(72912) & QuoteSql(PendingCode) & StringTable.GetString(73018) & QuoteSql(AqarNamTx.Text) & StringTable.GetString(72912) & QuoteSql(PendingCode) & StringTable.GetString(73090)
                Dim nestedArray As String() = _sqlText.Split(Chr(13))
                For Each newkLine As String In nestedArray
                    If Trim(newkLine).Length > 9 Then
                        _lastResult = CurrentQuery.RunDml(newkLine, False)
                    End If
                Next
            End If
            '------------------------------------ ModeAgarAgr = Ten
            If MoagrCB.Checked = True Then
                If Trim(AkdNoTx.Text).Length < 1 Then
                    SharedState.ShowMessageDialog(StringTable.GetString(73098), False, False, ImageResources.BitmapResource39(), Color.Blue) : AkdNoTx.Focus() : Exit Sub
                End If
                If AkdNoTx.Text <> SavedNumber Then
                    _sqlText = StringTable.GetString(73142) & QuoteSql(Trim(AkdNoTx.Text)) & StringTable.GetString(73260) & QuoteSql(Trim(AkdNoTx.Text)) & StringTable.GetString(3720)
                    If CurrentQuery.GetInt(_sqlText, False) >= 1 Then
                        SharedState.ShowMessageDialog(StringTable.GetString(73358), False, False, ImageResources.BitmapResource39(), Color.Blue) : Exit Sub
                    End If
                End If
                If SharedState.ToDoubleSafe(PricEgarTx.Text) = 0 Then
                    SharedState.ShowMessageDialog(StringTable.GetString(69846) & PricEgarBtn.Text, False, False, ImageResources.BitmapResource39(), Color.Blue) : PricEgarTx.Focus() : Exit Sub
                End If
                _amelMobileKey = SharedState.FormatPhoneNumbers(AmelMobilTx.Text, False)
                If _amelMobileKey = "" Then
                    SharedState.ShowMessageDialog(StringTable.GetString(73416), False, False, ImageResources.BitmapResource39(), Color.Blue) : AmelMobilTx.Focus() : Exit Sub
                End If
                If Trim(AmelNamTx.Text).Length < 3 Then
                    SharedState.ShowMessageDialog(StringTable.GetString(73486), False, False, ImageResources.BitmapResource39(), Color.Blue) : AmelNamTx.Focus() : Exit Sub
                End If
                If SharedState.ToLongSafe(TypeComboBox.SelectedIndex, 0) = 0 Then
                    If DateDiff(StringTable.GetString(39290), StartEgarDP.Value, EndEgarDP.Value) < 1 Then
                        SharedState.ShowMessageDialog(StringTable.GetString(69882), False, False, ImageResources.BitmapResource39(), Color.Blue) : EndEgarDP.Focus() : Exit Sub
                    End If
                    If SharedState.ToLongSafe(PirodRqmTx.Value, 0) < 1 Or PirodTypCB.Text = "" Then
                        SharedState.ShowMessageDialog(StringTable.GetString(70048), False, False, ImageResources.BitmapResource39(), Color.Blue) : BPirod.PerformClick() : Exit Sub
                    End If
                    _periodType = PirodTypCB.Text
                    StartEgarTx.Text = StartEgarDP.Value.ToString(SharedState.ShortDateFormat)
                    EndEgarTx.Text = EndEgarDP.Value.ToString(SharedState.ShortDateFormat)
                Else
                    StartEgarTx.Text = DatDb.Value.ToString(SharedState.ShortDateFormat)
                    EndEgarTx.Text = DatDb.Value.ToString(SharedState.ShortDateFormat)
                End If
                DatTx.Text = DatDb.Value.ToString(SharedState.ShortDateFormat)
                Dim rCount As Integer = 0
                Dim clCount As Integer = 0
                If SharedState.ToLongSafe(TypeComboBox.SelectedIndex, 0) = 0 Then
                    For Each row As DataGridViewRow In Aqod_DofDGV.Rows
                        If Not row.IsNewRow Then
                            If SharedState.ToLongSafe(Aqod_DofDGV(StringTable.GetString(14138), clCount).Value.ToString(), 0) > 0 Then
                                rCount += 1
                            End If
                            clCount += 1
                        End If
                    Next
                    If rCount < 1 Then
                        SharedState.ShowMessageDialog(StringTable.GetString(73536), False, False, ImageResources.BitmapResource39(), Color.Blue) : Exit Sub
                    End If
                End If
            Else '                And MoagrCB.Checked = False
                _periodType = "" : AkdNoTx.Text = "" : PricEgarTx.Text = 0 : AmelMobilTx.Text = "" : AmelNamTx.Text = "" : DatTx.Text = "" : StartEgarTx.Text = "" : EndEgarTx.Text = ""
            End If
            If SharedState.ToLongSafe(IdLabel.Text, 0) < 1 Then
                _lastResult = CurrentQuery.RunDml(StringTable.GetString(73606) & QuoteSql(Trim(AqarNamTx.Text)) & StringTable.GetString(3720), False)
                If _lastResult = StringTable.GetString(3558) Then
                    IdLabel.Text = CurrentQuery.GetInt(StringTable.GetString(73684) & QuoteSql(Trim(AqarNamTx.Text)) & StringTable.GetString(39678), False)
                Else
                    Exit Sub
                End If
            End If
            IdMTLabel.Text = SharedState.RunCountQuery(MalkNamTx.Text)
            If SharedState.ToLongSafe(IdMTLabel.Text, 0) < 1 Then
                CurrentQuery.RunDml(StringTable.GetString(73770) & _malkMobileKey & StringTable.GetString(48042) & QuoteSql(Trim(MalkNamTx.Text)) & StringTable.GetString(73862), False)
                IdMTLabel.Text = SharedState.RunCountQuery(MalkNamTx.Text)
            End If
            If MoagrCB.Checked = True Then
                IdATLabel.Text = SharedState.RunCountQuery(AmelNamTx.Text)
                If SharedState.ToLongSafe(IdATLabel.Text, 0) < 1 Then
                    CurrentQuery.RunDml(StringTable.GetString(73770) & _amelMobileKey & StringTable.GetString(48042) & QuoteSql(Trim(AmelNamTx.Text)) & StringTable.GetString(73886), False)
                    IdATLabel.Text = SharedState.RunCountQuery(AmelNamTx.Text)
                End If
            End If
            Using neweInputBox As New WaitForm(AddressOf SaveRecord)
                neweInputBox.ShowDialog(Me)
            End Using
            If _lastResult = StringTable.GetString(3558) Then
                MainBindingSource.Current(StringTable.GetString(13320)) = SharedState.ToLongSafe(TypeComboBox.SelectedIndex, 0) : MainBindingSource.EndEdit()
                LoadAqodDofData()
                SetEditState(True, False) : LoadAutoCompleteSources()
            Else
                Exit Sub
            End If

        Catch ex As Exception : _lastResult = ex.Message
        Finally
            If _lastResult <> StringTable.GetString(3558) Then MsgBox(_lastResult, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub
    Private Sub OnAddNewClicked(sender As Object, e As EventArgs) Handles EditButton.Click
        Try
            LastAqarName = AqarNamTx.Text
            SavedNumber = AkdNoTx.Text
            PendingCode = AqarNamTx.Text '    For CurrentAqar
            CurrentAction = EditButton.Name
            Add_New.Text = StringTable.GetString(3372)
            SetEditState(False, True)
        Catch ex As Exception : MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub
    Private Sub OnDeleteClicked(sender As Object, e As EventArgs) Handles BDelt.Click
        Try
            SharedState.ShowMessageDialog(StringTable.GetString(73914), False, True, ImageResources.BitmapResource22(), Color.Red)
            If DialogMsg.DialogResult = Windows.Forms.DialogResult.OK Then
                _lastResult = CurrentQuery.RunDml(StringTable.GetString(74064) & IdLabel.Text, False)
                If _lastResult = StringTable.GetString(3558) Then
                    MainBindingSource.RemoveCurrent()
                    If MainBindingSource.Count = 0 Then BNew.PerformClick()
                Else
                    MsgBox(_lastResult, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
                End If
            End If
        Catch ex As Exception : MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub
    Private Sub ApplyPeriod(typeIndex As Integer, count As Integer)
        Try
            PirodRqmTx.Value = count : PirodTypCB.SelectedIndex = typeIndex
            If PirodRqmTx.Enabled = True Then
                PirodRqmTx.Enabled = False : PirodTypCB.Enabled = False : PirodB.Enabled = False
            End If
            PeriodCount = SharedState.ToLongSafe(PirodRqmTx.Value, 0) '       CorPirodqm
            _periodTypeText = PirodTypCB.Text
            If SharedState.ToDoubleSafe(PaidDG.Text) > 0 Then ' -------- Tasdid 
                SharedState.ShowMessageDialog(StringTable.GetString(74122), False, False, ImageResources.BitmapResource39(), Color.Blue) : Exit Sub
            Else
                If SharedState.ToDoubleSafe(ZydaNsbaTx.Text) > 0 And SharedState.ToLongSafe(ZydaNsbaTx.Tag.ToString(), 0) < 1 Then
                    SharedState.ShowMessageDialog(StringTable.GetString(74280), False, False, ImageResources.BitmapResource39(), Color.Blue) : PrintButton.PerformClick() : Exit Sub
                End If
            End If
            GenerateRows()
        Catch ex As Exception : MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub
    Private Sub OnPeriodApplyClicked(sender As Object, e As EventArgs) Handles PirodB.Click
        Try
            If SharedState.ToLongSafe(PirodRqmTx.Value, 0) < 1 Or PirodTypCB.Text.Length < 2 Then
                Beep() : Exit Sub
            End If
            PeriodCount = SharedState.ToLongSafe(PirodRqmTx.Value, 0)
            _periodTypeText = PirodTypCB.Text
            If SharedState.ToDoubleSafe(PaidDG.Text) > 0 Then
                SharedState.ShowMessageDialog(StringTable.GetString(74122), False, False, ImageResources.BitmapResource39(), Color.Blue) : Exit Sub
            Else
                If SharedState.ToDoubleSafe(ZydaNsbaTx.Text) > 0 And SharedState.ToLongSafe(ZydaNsbaTx.Tag.ToString(), 0) < 1 Then
                    SharedState.ShowMessageDialog(StringTable.GetString(74280), False, False, ImageResources.BitmapResource39(), Color.Blue) : PrintButton.PerformClick() : Exit Sub
                End If
            End If
            GenerateRows()
        Catch ex As Exception : MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub
    Private Sub OnPeriodOneClicked(sender As Object, e As EventArgs) Handles MenuItemOne.Click
        ApplyPeriod(2, 1)
    End Sub
    Private Sub OnPeriodTwoClicked(sender As Object, e As EventArgs) Handles MenuItemTwo.Click
        ApplyPeriod(2, 2)
    End Sub
    Private Sub OnPeriodThreeClicked(sender As Object, e As EventArgs) Handles MenuItemThree.Click
        ApplyPeriod(2, 3)
    End Sub
End Class
