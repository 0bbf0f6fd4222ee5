Partial Class APPSMS
    Inherits System.Windows.Forms.Form

    Private WithEvents cboParityBits As System.Windows.Forms.ComboBox
    Private WithEvents StopBitsCb As System.Windows.Forms.ComboBox
    Private WithEvents DataBitsCb As System.Windows.Forms.ComboBox
    Private WithEvents BaudRateCb As System.Windows.Forms.ComboBox
    Friend WithEvents PollTimer As System.Windows.Forms.Timer
    Friend WithEvents TimeoutTimer As System.Windows.Forms.Timer
    Friend WithEvents SmsContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RetryTimer As System.Windows.Forms.Timer

    Private Function GetPollTimer() As System.Windows.Forms.Timer
        Return PollTimer
    End Function
    Private Sub SetPollTimer(ByVal value As System.Windows.Forms.Timer)
        PollTimer = value
    End Sub
    Private Function GetTimeoutTimer() As System.Windows.Forms.Timer
        Return TimeoutTimer
    End Function
    Private Sub SetTimeoutTimer(ByVal value As System.Windows.Forms.Timer)
        TimeoutTimer = value
    End Sub
    Private Function GetRetryTimer() As System.Windows.Forms.Timer
        Return RetryTimer
    End Function
    Private Sub SetRetryTimer(ByVal value As System.Windows.Forms.Timer)
        RetryTimer = value
    End Sub
    Private Function GetSmsContextMenu() As System.Windows.Forms.ContextMenuStrip
        Return SmsContextMenu
    End Function
    Private Sub SetSmsContextMenu(ByVal value As System.Windows.Forms.ContextMenuStrip)
        SmsContextMenu = value
    End Sub
    Private ReadOnly DialougeKey As String = ResourceStrings.StringTable.GetString(9876)
    Private ReadOnly conne_bd As String = ResourceStrings.StringTable.GetString(9216)
    Private ReadOnly conne_Url As String = ResourceStrings.StringTable.GetString(11000)
    Private ReadOnly Con_succ As String = ResourceStrings.StringTable.GetString(9762)
    Private ReadOnly مفتوح_منفذ As String = ResourceStrings.StringTable.GetString(9762)
    Private ReadOnly Con_turn As String = ResourceStrings.StringTable.GetString(9826)
    Private ReadOnly disconne_Port As String = ResourceStrings.StringTable.GetString(9850)
    Private ReadOnly Con_Closed As String = ResourceStrings.StringTable.GetString(8498)
    Private ReadOnly Regbase_sms As String = ResourceStrings.StringTable.GetString(9360)
    Private ReadOnly REG_String12 As String = ResourceStrings.StringTable.GetString(9622)
    Private ReadOnly APPMSG13 As String = ResourceStrings.StringTable.GetString(10346)
End Class
