''' <summary>
''' On load, reloads all Aqod rows through the shared Access connection and preselects the first
''' type; any failure is shown in a message box.
''' </summary>
Public Class TypeSelectForm
    Private Sub TypeSelectForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Cleared first so only freshly read rows remain.
            Me.Data.Aqod.Rows.Clear()
            TypeAdapter.SelectCommand.Connection = Global.App.Persistence.SharedState.AccessConnection
            TypeAdapter.SelectCommand.CommandText = "Select * From Aqod"
            TypeAdapter.Fill(Me.Data.Aqod)
            Me.TypeCombo.SelectedIndex = 0
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub
End Class
