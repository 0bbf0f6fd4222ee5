Imports System.IO
Imports System.Data.OleDb
Imports App.Persistence
Imports App.ImageAssets
Imports ResourceStrings

Partial Public Class OptionSys
    Inherits Form

#Region "EventAccpt"

    Private Sub OnSaveClick(sender As Object, e As EventArgs) Handles ButSavClos.Click
        Try

            ' This value marks "nothing to report"; the form closes at the end only if
            ' _currentTarget still equals it.
            _currentTarget = StringTable.GetString(3558)
            ' With no backup folder, an OK on the message opens the folder browser and leaves
            ' without saving anything; any other answer goes on with the save.
            If Trim(PatchBukbTx.Text).Length < 1 Then
                SharedState.ShowMessageDialog(StringTable.GetString(122668), False, True, ImageResources.BitmapResource22(), Color.Red)
                If My.Forms.DialogMsg.DialogResult = DialogResult.OK Then
                    BrosCopy.PerformClick()
                    Exit Sub
                End If
            End If
            Me.DialogResult = DialogResult.OK

            If NoApptx.Visible Then
                ' A count of zero or less is stored as an empty string, so Trim(My.Settings.NoApp)
                ' adds nothing to the database path.
                If NoApptx.Value > 0 Then
                    My.Settings.NoApp = NoApptx.Value

                Else
                    My.Settings.NoApp = ""
                End If
            End If
            ' Choosing the default entry stores an empty string instead of its text.
            If PrintReportCB.Text <> StringTable.GetString(122564) Then
                SharedState.LocalIni.WriteString(StringTable.GetString(40222), StringTable.GetString(122604), PrintReportCB.Text)
            Else
                SharedState.LocalIni.WriteString(StringTable.GetString(40222), StringTable.GetString(122604), "")
            End If
            SharedState.CurrencySymbol = Currency1.Text
            SharedState.DefaultCategory = Currency2.Text
            ' CInt on a Boolean in VB gives -1 for True and 0 for False, so a checked box is saved
            ' as -1.
            SharedState.SessionTimeout = CInt(MySubCb.Checked)

            SharedState.ExpiryDays = Convert.ToInt32(DofatInt.Value)
            SharedState.ReminderDays = Convert.ToInt32(AkodEndInt.Value)
            SharedState.NumberPrefix = CodD.Text

            SharedState.LastDigitsCount = Convert.ToInt32(NumM.Value)

            ' Replace with count 1 changes only the first match. CreateBackupCopy and
            ' RestoreDatabase build the same path, so all three must change together.
            SharedState.AccessDbPath = Replace(DBPtchTx.Text, StringTable.GetString(83200), StringTable.GetString(83224) + Trim(My.Settings.NoApp) + StringTable.GetString(83240), 1)

            SharedState.TaxPercent = Convert.ToDouble(TaxTx.Value)
            SharedState.DelaySeconds = Convert.ToInt32(SecWaTx.Value)
            SharedState.LocalIni.WriteString(StringTable.GetString(58362), StringTable.GetString(120356), SharedState.CurrencySymbol)
            SharedState.LocalIni.WriteString(StringTable.GetString(58362), StringTable.GetString(120334), SharedState.DefaultCategory)
            SharedState.LocalIni.WriteInteger(StringTable.GetString(58362), StringTable.GetString(122820), SharedState.SessionTimeout)
            SharedState.LocalIni.WriteInteger(StringTable.GetString(58362), StringTable.GetString(122840), SharedState.ReminderDays)
            SharedState.LocalIni.WriteInteger(StringTable.GetString(58362), StringTable.GetString(120404), SharedState.ExpiryDays)

            SharedState.LocalIni.WriteInteger(StringTable.GetString(83106), StringTable.GetString(83126), BakMdh.SelectedIndex)
            SharedState.LocalIni.WriteString(StringTable.GetString(83106), StringTable.GetString(83160), PatchBukbTx.Text)
            SharedState.LocalIni.WriteString(StringTable.GetString(58362), StringTable.GetString(83174), DBPtchTx.Text)
            SharedState.LocalIni.WriteString(StringTable.GetString(58362), StringTable.GetString(122858), CodD.Text)
            SharedState.LocalIni.WriteInteger(StringTable.GetString(58362), StringTable.GetString(122880), Convert.ToInt32(NumM.Value))
            SharedState.LocalIni.WriteString(StringTable.GetString(58362), StringTable.GetString(77706), SharedState.TaxPercent)
            SharedState.LocalIni.WriteBoolean(StringTable.GetString(58362), StringTable.GetString(58388), HigryRB.Checked)
            SharedState.LocalIni.WriteInteger(StringTable.GetString(122898), StringTable.GetString(122918), SharedState.DelaySeconds)

            SharedState.LocalIni.WriteInteger(StringTable.GetString(58362), StringTable.GetString(70272), DefltForm.SelectedIndex)
            SharedState.LocalIni.WriteBoolean(StringTable.GetString(58362), StringTable.GetString(122420), UpdateAppCB.Checked)

            SharedState.LocalIni.WriteString(StringTable.GetString(58362), StringTable.GetString(122442), BillNoTx.Text)

            SharedState.LocalIni.WriteBoolean(StringTable.GetString(58362), StringTable.GetString(121110), QR_Sa.Checked)
            SharedState.LocalIni.WriteString(StringTable.GetString(58362), StringTable.GetString(122932), attchTx.Text)

            SharedState.LocalIni.WriteInteger(StringTable.GetString(58362), StringTable.GetString(120978), CurCbox.SelectedIndex)
            SharedState.SmsSenderName = attchTx.Text
            ' This must come after AccessDbPath is set, so the connection points at the path just
            ' built.
            SharedState.AccessConnection.ConnectionString = StringTable.GetString(122956) + SharedState.AccessDbPath + StringTable.GetString(123054)

            Dim LangeUg As String = StringTable.GetString(6640)
            Dim DataSourX As String = StringTable.GetString(123138)
            ' HigryRB chooses which pair of values goes to the registry. The first pair is the
            ' default.
            If Not HigryRB.Checked Then
                LangeUg = StringTable.GetString(220)
                DataSourX = StringTable.GetString(123152)
            End If

            My.Computer.Registry.SetValue(StringTable.GetString(123174), StringTable.GetString(123268), StringTable.GetString(123288))
            My.Computer.Registry.SetValue(StringTable.GetString(123174), StringTable.GetString(123298), LangeUg)
            My.Computer.Registry.SetValue(StringTable.GetString(123328), StringTable.GetString(123436), DataSourX)
            GetBindingSource().EndEdit()
            SaveRecord()
            ' The form stays open and shows the text only when _currentTarget no longer holds the
            ' value set at the start.
            If _currentTarget <> StringTable.GetString(3558) Then
                MsgBox(_currentTarget, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, My.Forms.MainAqr.Text)
            Else
                Me.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, My.Forms.MainAqr.Text)
        End Try
    End Sub

    Private Sub Uplod_H_Click(sender As Object, e As EventArgs) Handles Uplod_H.Click
        Try
            _openFileDialog.Filter = StringTable.GetString(123456)
            _openFileDialog.Title = StringTable.GetString(123820)
            If _openFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' Dispose the old image first. Image.FromFile keeps its source file locked for as
                ' long as the image lives.
                If header_img.Image IsNot Nothing Then
                    header_img.Image.Dispose()
                    header_img.Image = Nothing
                End If
                header_img.Image = Image.FromFile(_openFileDialog.FileName)

            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, My.Forms.MainAqr.Text)
        End Try
    End Sub

    Private Sub OnClearHeaderImageClick(sender As Object, e As EventArgs) Handles Delet_H.Click
        header_img.Image = Nothing
    End Sub


    Private Sub OnBrowsePatchFolderClick(sender As Object, e As EventArgs) Handles BrosCopy.Click
        Try
            Dim FBrows As New FolderBrowserDialog
            If FBrows.ShowDialog = Windows.Forms.DialogResult.OK Then
                PatchBukbTx.Text = FBrows.SelectedPath
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, My.Forms.MainAqr.Text)
        End Try
    End Sub

    Private Sub BrosDB_Click(sender As Object, e As EventArgs) Handles BrosDB.Click
        Try
            _openFileDialog.Filter = StringTable.GetString(123866)
            _openFileDialog.Title = StringTable.GetString(123948)

            If _openFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                DBPtchTx.Text = _openFileDialog.FileName
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, My.Forms.MainAqr.Text)
        End Try
    End Sub
    Private Sub OnOpenShrotClick(sender As Object, e As EventArgs) Handles BEdt.Click
        Try

            Dim frm As New Shrot
            frm.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, My.Forms.MainAqr.Text)
        End Try
    End Sub

#End Region

    Private Sub CreateBackupCopy()
        Try
            ' A path of five characters or fewer copies nothing, but the success value is still
            ' set below.
            If PatchBukbTx.Text.Length > 5 Then
                If Not Directory.Exists(PatchBukbTx.Text) Then
                    Directory.CreateDirectory(PatchBukbTx.Text)
                End If
                ' The copy overwrites any file of the same name. The name holds NoApp and the time
                ' in the StringTable format, so two backups with the same formatted time replace
                ' each other.
                File.Copy(Replace(DBPtchTx.Text, StringTable.GetString(83200), StringTable.GetString(83224) + Trim(My.Settings.NoApp) + StringTable.GetString(83240), 1), PatchBukbTx.Text + StringTable.GetString(83252) + Trim(My.Settings.NoApp) + StringTable.GetString(5170) + Now.ToString(StringTable.GetString(61758)) + StringTable.GetString(83302), True)

            End If
            ' _backupError carries the result back to OnBackupClick, because this runs inside
            ' WaitForm.
            _backupError = StringTable.GetString(3558)
        Catch ex As Exception
            _backupError = ex.Message
        End Try
    End Sub
    Private Sub OnBackupClick(sender As Object, e As EventArgs) Handles Bbackup.Click
        Try
            Try
                ' The wait dialog runs CreateBackupCopy. _backupError is read only after the
                ' dialog closes.
                Using Wait As New WaitForm(New Action(AddressOf CreateBackupCopy))
                    Wait.ShowDialog(Me)
                End Using
                If _backupError = StringTable.GetString(3558) Then SharedState.ShowMessageDialog(StringTable.GetString(123990) + Now.ToString(StringTable.GetString(61758)) + StringTable.GetString(83302), False, False, ImageResources.BitmapResource39(), Color.Green)
            Catch ex As Exception
                _backupError = ex.Message
            End Try
        Finally
            ' This runs after both the copy and the outer catch. Any text longer than three
            ' characters is shown as an error.
            If _backupError.Length > 3 Then
                MsgBox(_backupError, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, My.Forms.MainAqr.Text)
            End If
        End Try
    End Sub

    Private Sub OnRestoreClick(sender As Object, e As EventArgs) Handles BRestor.Click
        _openFileDialog.FileName = ""
        If _openFileDialog.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
        _pendingTarget = _openFileDialog.FileName
        Using Wait As New WaitForm(New Action(AddressOf RestoreDatabase))
            Wait.ShowDialog(Me)
        End Using
        If _backupError <> StringTable.GetString(3558) Then MsgBox(_backupError, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, My.Forms.MainAqr.Text)
    End Sub

    Private Sub RestoreDatabase()
        Try
            ' The chosen backup overwrites the live database file at the path built as in
            ' OnSaveClick.
            File.Copy(_pendingTarget, Replace(DBPtchTx.Text, StringTable.GetString(83200), StringTable.GetString(83224) + Trim(My.Settings.NoApp) + StringTable.GetString(83240), 1) _
                         , True)

            _backupError = StringTable.GetString(3558)
        Catch ex As Exception
            _backupError = ex.Message
        End Try
    End Sub

    Private Sub OnFormLoadSetToolTips(sender As Object, e As EventArgs) Handles MySubCb.MouseHover
        ' Tooltip errors are ignored. This runs on every hover over MySubCb, not once at load.
        On Error Resume Next
        GetToolTip1().SetToolTip(MySubCb, StringTable.GetString(124052))

    End Sub

    Private Sub OnBrowseAttachmentFolderClick(sender As Object, e As EventArgs) Handles Battch.Click
        Try
            Dim FBrows As New FolderBrowserDialog
            If FBrows.ShowDialog = Windows.Forms.DialogResult.OK Then
                attchTx.Text = FBrows.SelectedPath
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, My.Forms.MainAqr.Text)
        End Try
    End Sub

End Class
