' Lets the user choose the path of an .mdf database file and stores it in the batchStr setting. On
' load, the box shows the saved path, or a default aqr.mdf in the roaming application-data folder.
' OK saves only paths that end in ".mdf" and then closes the dialog.
Imports System.Data.OleDb

Public Class Ptchsiting
    Dim dbfile As New OpenFileDialog
    Private Sub BrosDB_Click(sender As Object, e As EventArgs) Handles BrosDB.Click
        Try
            dbfile.Filter = "Text Files (*.mdf)|*.mdf"
            dbfile.Title = "قاعدة البيانات"
            If dbfile.ShowDialog = DialogResult.OK Then
                DatabasePathTextBox.Text = dbfile.FileName
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + vbInformation, My.Forms.MainAqr.Text)
        End Try
    End Sub

    Private Sub Ptchsiting_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A saved value that trims to fewer than three characters counts as unset, so the default
        ' path is used instead.
        If Trim(My.Settings.batchStr).Length < 3 Then
            DatabasePathTextBox.Text = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\aqr.mdf"
        Else
            DatabasePathTextBox.Text = My.Settings.batchStr
        End If
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        ' The check is case-sensitive, so a path ending in ".MDF" is rejected.
        If DatabasePathTextBox.Text.EndsWith(".mdf") Then
            My.Settings.batchStr = DatabasePathTextBox.Text
            ' Setting DialogResult closes the form when it is shown modally.
            DialogResult = Windows.Forms.DialogResult.OK
        Else
            ' The path is not saved and the form stays open so the user can correct it.
            Global.App.Persistence.SharedState.ShowMessageDialog("صيغة الملف يجب ان تكون (.mdf)", False, False, Global.App.ImageAssets.ImageResources.BitmapResource39(), Color.Red)
        End If

    End Sub
End Class
