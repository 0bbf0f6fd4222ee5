' Form that sends a message to a phone number through the browser after checking that the number
' formats to a non-empty string, warning and refocusing otherwise.
Imports App.ImageAssets
Imports App.Persistence

Public Class Whatsms
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Sub Bsnd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bsnd.Click


        If SharedState.FormatPhoneNumbers(TextTel.Text, False) = "" Then
            SharedState.ShowMessageDialog("Please enter a phone number.", False, False, ImageResources.BitmapResource39(), Color.Blue)
            TextTel.Focus()
            Exit Sub
        End If
        ' The raw field text, not the formatted number, is passed on.
        SharedState.SendSmsViaBrowser(TextTel.Text, TextMsg.Text)

    End Sub

End Class
