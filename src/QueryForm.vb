''' <summary>
''' Runs each line of the query box through mQry.RunDml and counts each result that equals string
''' 3558 as a success, any other as a failure. Only the last line's result decides the outcome: a
''' non-empty result other than string 3558 is shown on its own, otherwise a summary of both counts
''' is shown. Any exception goes to a message box.
''' </summary>
Public Class QueryForm
    Private ReadOnly mQry As New ClssQyery

    Public Sub New()
        mQry = New ClssQyery
        InitializeComponent()
    End Sub

    Private Sub OkButton_Click(e As Object, m As EventArgs) Handles OkButton.Click
        Dim rz As Object
        Try
            Dim qq As String = QueryText.Text, suc As Object = 0, flr As Object = 0
            For Each ff As String In qq.Split({vbCrLf, vbLf}, StringSplitOptions.None)
                If Trim(ff).Length > 9 Then
                    rz = mQry.RunDml(ff, False)
                    If rz = ResourceStrings.StringTable.GetString(3558) Then
                        suc += 1
                    Else
                        flr += 1
                    End If
                End If
            Next
            If rz <> "" And rz <> ResourceStrings.StringTable.GetString(3558) Then  ' Err
                Global.App.Persistence.SharedState.ShowMessageDialog(rz, False, False, Global.App.ImageAssets.ImageResources.BitmapResource39(), Color.Blue)
                Return
            End If
            If suc > 0 Then rz = "Execute successful " & suc & " Statments"
            If flr > 0 Then rz += vbCrLf + "Execute faild " & flr & " Statments"
            Global.App.Persistence.SharedState.ShowMessageDialog(rz, False, False, Global.App.ImageAssets.ImageResources.BitmapResource39(), Color.Blue)
        Catch x As Exception
            MsgBox(x.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqr.Text)
        End Try
    End Sub

End Class
