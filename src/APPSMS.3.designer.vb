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
End Class
