' Loads the Company row with Acc_ID 1 into the dataset, shows its stored password decrypted and
' ticks the box when the subscriber flag is "@". On OK it checks the email and password, then
' saves them: an INSERT when IdLabel holds no positive id, otherwise an UPDATE of that id. The
' statement runs through DMX0.RunDml, and the form closes only when the result equals
' DMX0.SUCCRSLT.
Imports System.Data.OleDb
Imports App.Persistence
Imports App.ImageAssets
Public Class KeyAdd
    Private ReadOnly DMX0 As New ClssQyery
    Private SQLx, QST As String

    Private Sub KeyAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Fill appends rows, so clearing first keeps rows from an earlier load from piling up.
            AQR_DS.Company.Rows.Clear()
            FormTA.SelectCommand.Connection = SharedState.AccessConnection
            FormTA.SelectCommand.CommandText = " Select * From Company Where Acc_ID=1 "
            FormTA.Fill(AQR_DS.Company)


            ' FormBS.Current is the bound row after Fill; if no row came back, the exception goes
            ' to the Catch and its message is shown.
            PassWrdTx.Text = SharedState.DecryptText(FormBS.Current("Acc_Password").ToString, "")

            ' Only the exact text "@" counts as active; any other value, including empty, leaves
            ' the box unchecked.
            If FormBS.Current("Acc_ActvSubscriber").ToString = "@" Then
                ActvPasCB.Checked = True
            Else
                ActvPasCB.Checked = False
            End If
        Catch Ex As Exception
            MsgBox(Ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub
    Private Sub NO_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NO_Button.Click
        Me.Close()
    End Sub
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Try
            Dim ActVPas As String = ""
            ' Spaces are trimmed only for this check; the untrimmed text is what gets saved.
            If Trim(EmilTx.Text).Contains("@") = False Then
                SharedState.ShowMessageDialog("ادخل عنوان البريد الاكتروني الصحيح", False, False, ImageResources.BitmapResource39(), Color.Blue)
                EmilTx.Focus()
                Exit Sub
            End If
            ' A password of only spaces is rejected here, but an accepted password is encrypted
            ' with its spaces intact.
            If Trim(PassWrdTx.Text).Length < 1 Then
                SharedState.ShowMessageDialog("ادخل كلمة المرور", False, False, ImageResources.BitmapResource39(), Color.Blue)
                PassWrdTx.Focus()
                Exit Sub
            End If
            If EmilTx.Text.CompareTo("@") And ActvPasCB.Checked Then
                ActVPas = "@"
            End If
            ' With the default 0, a blank or non-numeric IdLabel such as "" gives 0 and leads to
            ' an INSERT.
            If SharedState.ToLongSafe(IdLabel.Text, 0) < 1 Then
                ' Single quotes in the encrypted password and the email are doubled so they stay
                ' inside the SQL string literals.
                SQLx = "INSERT INTO Company " +
                            "(Acc_Password , Acc_ActvSubscriber , Acc_AliasE)" +
                            "VALUES('" & Replace(SharedState.EncryptText(PassWrdTx.Text, ""), "'", "''") & "' ,'" & ActVPas & "' ,'" & Replace(EmilTx.Text, "'", "''") & "')"
            Else
                SQLx = "UPDATE Company SET Acc_Password = '" & Replace(SharedState.EncryptText(PassWrdTx.Text, ""), "'", "''") & "' , Acc_ActvSubscriber = '" & ActVPas & "' , Acc_AliasE = '" & Replace(EmilTx.Text, "'", "''") & "' Where Acc_ID = " & IdLabel.Text
            End If
            QST = DMX0.RunDml(SQLx, False)
            ' Any other returned text is shown as the message, and the form stays open for another
            ' try.
            If QST = DMX0.SUCCRSLT Then
                Me.Close()
            Else
                MsgBox(QST, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
            End If
        Catch Ex As Exception
            MsgBox(Ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub
End Class
