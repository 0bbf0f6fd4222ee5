''' <summary>
''' Beeps and clears its checkbox on every load; OK or NO stores the checkbox state under AskName
''' and "ShowDialog" in the local INI.
''' </summary>
Public Class DialogAsk
    ''' <summary>
    ''' Set this before either button is clicked, because it picks where the checkbox state is
    ''' written.
    ''' </summary>
    Public AskName As String
    Private Sub DialogAsk_Load(sender As Object, e As EventArgs) Handles Me.Load
        CheckBox1.Checked = False
        Beep()
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click, NO_Button.Click
        App.Persistence.SharedState.LocalIni.WriteBoolean(AskName, "ShowDialog", CheckBox1.Checked)
    End Sub
End Class
