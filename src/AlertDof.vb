''' <summary>
''' The pop-up that MainAqr.Alert shows: a message and its date at the bottom right of the screen,
''' coloured by its kind, closing itself after a few seconds.
''' </summary>
Public Class AlertDof
    Public Enum enmType
        Success
        Warning
        [Error]
        Info
    End Enum

    Public Sub showAlert(ByVal msg As String, ByVal Dat As String, ByVal type As enmType)
        lblMsg.Text = msg
        lblDate.Text = Dat
        Select Case type
            Case enmType.Success
                Me.BackColor = Color.SeaGreen
            Case enmType.Warning
                Me.BackColor = Color.DarkOrange
            Case enmType.Error
                Me.BackColor = Color.DarkRed
            Case enmType.Info
                Me.BackColor = Color.RoyalBlue
        End Select
        Dim area As Rectangle = Screen.PrimaryScreen.WorkingArea
        Me.Location = New Point(area.Right - Me.Width - 10, area.Bottom - Me.Height - 10)
        Me.Show()
        CloseTimer.Start()
    End Sub

    Private Sub CloseTimer_Tick(sender As Object, e As EventArgs) Handles CloseTimer.Tick, lblMsg.Click
        CloseTimer.Stop()
        Me.Close()
    End Sub
End Class
