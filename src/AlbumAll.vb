' Manages the picture attachments of one customer's album: rows of the Album table filtered by
' CustomerId are loaded into AppDataSet.Album and shown through FormBindingSource and RecordsGrid.
' Adding or editing puts the form into edit mode through FormEdite. Saving validates the fields
' and runs run_PicSave inside a WaitForm, which writes the row, copies the chosen picture into an
' Album\CustomerId_aqarid folder, and then the grid is reloaded. Deleting runs RemFun the same
' way. The worker routines report back only through the shared msg field, and the Add_New caption
' together with O_OldPath and O_aqarid, set by New_Click or Edit_Click, decides whether a save
' inserts or updates.
Imports System.IO
Imports App.ImageAssets
Imports App.Persistence

Public Class AlbumAll
    ''' <summary>
    ''' Runs every SQL statement of this form; RunDml results are compared with ClsMsg.Sucssec, and
    ''' any other text is shown to the user.
    ''' </summary>
    Private ReadOnly _Qery As New ClssQyery
    ''' <summary>
    ''' Result shared between run_PicSave or RemFun and the click handler that started them:
    ''' ClsMsg.Sucssec on success, otherwise the error text to show.
    ''' </summary>
    Dim msg As String
    ''' <summary>
    ''' Picture path shown when editing began. It is empty for a new row, so saving always copies.
    ''' On an edit, a different path makes the save delete this file and copy the new one.
    ''' </summary>
    Dim O_OldPath As String = vbNullString
    ''' <summary>
    ''' Must be set before the form loads, since it filters the Album query and names the picture
    ''' folder.
    ''' </summary>
    Public CustomerId As Integer
    ''' <summary>
    ''' The aqarid the record had when editing began, or 0 for a new record; Save_Click checks for a
    ''' clash only when the id differs from it.
    ''' </summary>
    Dim O_aqarid As Integer = Nothing

    ''' <summary>
    ''' e enables the browse-mode buttons and the grid, and r enables saving and shows the edit
    ''' panel; every call here passes them as opposites. Exit_Click tells cancel from close by the
    ''' Exit caption, so both places must use the same text.
    ''' </summary>
    Private Sub FormEdite(e As Boolean, r As Boolean)
        Try
            BNew.Enabled = e
            EditButton.Enabled = e
            BDelt.Enabled = e
            SaveButton.Enabled = r
            EditPanel.Visible = r
            RecordsGrid.Enabled = e

            If SaveButton.Enabled = True Then
                ExitButton.Text = "الغاء (ESC)"
            Else
                ExitButton.Text = "خروج (ESC)"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub


    Private Sub SCustmers_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            ' Clearing first keeps rows from an earlier fill from staying alongside the new ones.
            ' The select command set here is reused when Save_Click refills the table.
            AppDataSet.Album.Rows.Clear()

            DataAdapter.SelectCommand.Connection = SharedState.AccessConnection
            DataAdapter.SelectCommand.CommandText = "SELECT * FROM Album where CustID=" & CustomerId
            DataAdapter.Fill(AppDataSet.Album)

            FormEdite(True, False)

            LstBx_Cont.Text = "عدد المرفقات (" & FormBindingSource.Count

            ' An empty album goes straight into adding a first entry, which also opens the file
            ' dialog.
            If FormBindingSource.Count = 0 Then
                BNew.PerformClick()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try

    End Sub

    Private Sub SCustmers_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' Enter moves focus on like Tab, and function keys click the matching buttons so their own
        ' handlers run; F4, F6 and F7 are swallowed with no action, and errors are ignored.
        On Error Resume Next
        Select Case e.KeyCode
            Case Keys.Enter
                e.SuppressKeyPress = True
                SendKeys.Send("{Tab}")
                Exit Sub
            Case Keys.F2
                BNew.PerformClick()
                Exit Sub
            Case Keys.F3
                EditButton.PerformClick()
                Exit Sub
            Case Keys.F5
                SaveButton.PerformClick()
                Exit Sub
            Case Keys.F8
                BDelt.PerformClick()
                Exit Sub
            Case Keys.Escape
                ExitButton.PerformClick()
                Exit Sub
            Case Keys.F4
                Exit Sub
            Case Keys.F6
                Exit Sub
            Case Keys.F7
                Exit Sub
        End Select
    End Sub


    Private Sub Browse_Click(sender As Object, e As EventArgs) Handles Bros.Click
        Try
            OpenFileImg.Filter = "All Supported Picture Files|*.png;*.jpeg;*.jpg|png|*.png|jpeg|*.jpeg|jpg|*.jpg"
            OpenFileImg.Title = "اختار صورة"

            ' The chosen path is only the source; the file is copied into the album folder when
            ' saving.
            If OpenFileImg.ShowDialog = DialogResult.OK Then
                PicFileTx.Text = OpenFileImg.FileName
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    Private Sub New_Click(sender As Object, e As EventArgs) Handles BNew.Click
        Try
            ' The Add_New caption acts as a mode flag: any value other than AddNEdi makes
            ' run_PicSave insert.
            FormBindingSource.AddNew()
            Add_New.Text = "AddNew"
            CustIDTx.Text = SharedState.WorkerCount
            ' Resetting the edit-start values makes Save_Click always check the new id for a clash
            ' and makes the picture copy always run.
            O_aqarid = 0
            O_OldPath = ""
            ' The new aqarid is the query result plus one. ToLongSafe falls back to 0, so a customer
            ' with no rows starts at 1.
            AqarIdLabel.Text = SharedState.ToLongSafe(CStr(_Qery.GetInt("Select Max(aqarid) from Album Where CustID=" & SharedState.ToLongSafe(CStr(CustomerId), 0), False)), 0) + 1L
            FormEdite(False, True)
            Bros.PerformClick()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub


    Sub run_PicSave()
        Try
            Dim pic As String

            ' Worked example: with CustomerId 5, aqarid 3 and a chosen file C:\img\a.jpg (or
            ' /img/a.jpg), the target ends in Album\5_3\a.jpg.
            pic = SharedState.SmsSenderName & "Album\" & CustomerId & "_" & SharedState.ToLongSafe(AqarIdLabel.Text, 0) & "\" & Path.GetFileName(PicFileTx.Text)
            If Add_New.Text = "AddNEdi" Then
                msg = _Qery.RunDml("Update Album Set CustID=" & CustomerId & ", aqarid=" & SharedState.ToLongSafe(AqarIdLabel.Text, 0) & ",NamFile='" & NamFileTx.Text.Replace("'", "''") & "',PicFile='" & pic.Replace("'", "''") & "' where id=" & IdLabel.Text, False)
                If msg <> ClsMsg.Sucssec Then
                    Exit Sub
                End If
                If O_OldPath <> PicFileTx.Text Then
                    File.Delete(O_OldPath)
                End If
            Else
                msg = _Qery.RunDml("Insert into Album (CustID,AqarID,NamFile,PicFile) values (" & CustomerId & "," & SharedState.ToLongSafe(AqarIdLabel.Text, 0) & ",'" & NamFileTx.Text.Replace("'", "''") & "','" & pic.Replace("'", "''") & "')", False)
                If msg <> ClsMsg.Sucssec Then
                    Exit Sub
                End If
            End If
            ' On insert O_OldPath is empty, so the copy always runs. On an edit that keeps the
            ' same picture, the copy is skipped. The album folder is made when missing; an
            ' existing target is overwritten.
            If O_OldPath <> PicFileTx.Text Then
                ' Mid is 1-based and LastIndexOf 0-based, so this takes everything before the last
                ' backslash: X\Album\5_3\a.jpg gives X\Album\5_3.
                Directory.CreateDirectory(Mid(pic, 1, pic.LastIndexOf("\")))
                File.Copy(PicFileTx.Text, pic, True)
            End If

        Catch ex As Exception
            ' Errors stay inside the routine and come back through msg for Save_Click to show.
            msg = ex.Message
        End Try
    End Sub

    Private Sub Save_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        Try
            msg = ClsMsg.Sucssec

            ' No write happens unless an id exists and the description and picture path each have
            ' at least three characters; a short path reopens the file dialog.
            If SharedState.ToLongSafe(AqarIdLabel.Text, 0) = 0 Then
                SharedState.ShowMessageDialog("يرجى اختيار اللقطة", False, False, ImageResources.BitmapResource39(), Color.Blue)
                AqarIdLabel.Focus()
                Exit Sub
            End If
            If NamFileTx.Text.Length < 3 Then
                SharedState.ShowMessageDialog("يرجى كتابة وصف للقطة", False, False, ImageResources.BitmapResource39(), Color.Blue)
                NamFileTx.Focus()
                Exit Sub
            End If

            If PicFileTx.Text.Length < 3 Then
                SharedState.ShowMessageDialog("يرجى اختيار صورة", False, False, ImageResources.BitmapResource39(), Color.Blue)
                Bros.PerformClick()
                Exit Sub
            End If

            ' Only a new row or a changed id is checked. Example: the customer has ids 1 to 3 and
            ' a new row shows 3, so the count is 1 and the label becomes Max 3 plus 1, which is 4.
            If SharedState.ToLongSafe(AqarIdLabel.Text, 0) <> O_aqarid Then
                If _Qery.GetInt("Select Count(*) from Album Where CustID=" & CustomerId & " and AqarID=" & SharedState.ToLongSafe(AqarIdLabel.Text, 0), False) >= 1 Then
                    AqarIdLabel.Text = _Qery.GetInt("Select Max(aqarid) from Album Where CustID=" & CustomerId, False) + 1
                End If
            End If

            ' run_PicSave is handed to WaitForm, which is shown modally, so msg is read only after
            ' the dialog closes.
            Using loading As New WaitForm(AddressOf run_PicSave)
                loading.ShowDialog(Me)
            End Using
            If msg = ClsMsg.Sucssec Then
                ' The saved row's ID is looked up by the customer and aqarid pair. The refill
                ' reuses the select command from the load, so only this customer's rows return.
                IdLabel.Text = _Qery.GetInt("Select ID from Album Where CustID=" & CustomerId & " and AqarID=" & SharedState.ToLongSafe(AqarIdLabel.Text, 0), False)
                AppDataSet.Album.Rows.Clear()
                DataAdapter.Fill(AppDataSet.Album)

                LstBx_Cont.Text = "عدد المرفقات (" & FormBindingSource.Count
                FormEdite(True, False)
            Else
                MsgBox(msg, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    Private Sub Edit_Click(sender As Object, e As EventArgs) Handles EditButton.Click
        Try
            ' These values let run_PicSave tell whether the picture changed and let Save_Click
            ' tell whether the id changed.
            O_OldPath = PicFileTx.Text
            O_aqarid = CInt(SharedState.ToLongSafe(AqarIdLabel.Text, 0))
            Add_New.Text = "AddNEdi"
            FormEdite(False, True)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    Private Sub RemFun()
        Try
            ' The file is deleted only after the row delete succeeds, so a failed delete leaves
            ' both the row and the file in place.
            msg = _Qery.RunDml("delete from Album Where id=" & IdLabel.Text, False)
            If msg = ClsMsg.Sucssec Then
                File.Delete(PicFileTx.Text)
            End If
        Catch ex As Exception
            msg = ex.Message
        End Try
    End Sub

    Private Sub Delete_Click(sender As Object, e As EventArgs) Handles BDelt.Click
        Try
            msg = ClsMsg.Sucssec
            SharedState.ShowMessageDialog("هل تريد مسح هذا الملف", False, True, ImageResources.BitmapResource22(), Color.Red)
            ' DialogMsg holds the answer to the confirmation shown by ShowMessageDialog; only OK
            ' proceeds.
            If DialogMsg.DialogResult = DialogResult.OK Then

                Using loading As New WaitForm(AddressOf RemFun)
                    loading.ShowDialog(Me)
                End Using
                If msg = ClsMsg.Sucssec Then
                    ' The row is removed from the binding source without refetching, because the
                    ' database row is already gone.
                    FormBindingSource.RemoveCurrent()
                    LstBx_Cont.Text = "عدد المرفقات (" & FormBindingSource.Count
                    ' Deleting the last entry starts a new one at once.
                    If FormBindingSource.Count = 0 Then
                        BNew.PerformClick()
                    End If
                Else
                    MsgBox(msg, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub


    Private Sub Exit_Click(sender As Object, e As EventArgs) Handles ExitButton.Click
        Try
            If ExitButton.Text = "الغاء (ESC)" Then
                ' CancelEdit drops the pending new row or edits. If the album is still empty, as
                ' when the automatic first entry is cancelled, the form closes.
                FormBindingSource.CancelEdit()
                FormEdite(True, False)
                If FormBindingSource.Count = 0 Then Me.Close()
            Else
                Me.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub


    Private Sub DGV_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles RecordsGrid.CellContentClick
        Try
            ' Only column 1 reacts. The file name is cut from the stored PicFile together with its
            ' leading backslash, so X\Album\5_3\a.jpg yields \a.jpg. The folder part is rebuilt
            ' from CustomerId and the current AqarIdLabel value, and the full path is copied to
            ' the clipboard and passed to Process.Start.
            If e.ColumnIndex = 1 Then
                Dim NamFolder As String = RecordsGrid.Item("PicFile", e.RowIndex).Value.ToString
                Clipboard.SetText(SharedState.SmsSenderName & "Album\" & CustomerId & "_" & SharedState.ToLongSafe(AqarIdLabel.Text, 0) & Mid(NamFolder, NamFolder.LastIndexOf("\") + 1))
                Process.Start(SharedState.SmsSenderName & "Album\" & CustomerId & "_" & SharedState.ToLongSafe(AqarIdLabel.Text, 0) & Mid(NamFolder, NamFolder.LastIndexOf("\") + 1))
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub


End Class
