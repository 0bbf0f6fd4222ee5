' Passes keystrokes to SharedState.FilterNumericKey while MontTx has focus, then rewrites its text
' with two decimals once it validates.
Imports App.Persistence

Public Class NewMont
    Sub New()
        InitializeComponent()
    End Sub


    Private Sub MontTx_Validated(sender As Object, e As EventArgs) Handles MontTx.Validated
        On Error Resume Next
        ' Under On Error Resume Next, a failed conversion skips this assignment and leaves the
        ' typed text as it was.
        MontTx.Text = FormatNumber(SharedState.ToDoubleSafe(MontTx.Text), 2)

    End Sub

    Private Sub NewMont_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        On Error Resume Next
        Select Case Me.ActiveControl.Name
            Case "MontTx" : SharedState.FilterNumericKey(e)
        End Select
    End Sub
End Class
