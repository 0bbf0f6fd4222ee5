Partial Class APPSMS
    Inherits System.Windows.Forms.Form

    Private WithEvents Label19 As Label
    Private WithEvents Label17 As Label
    Private WithEvents Label18 As Label
    Private WithEvents Label25 As Label
    Private WithEvents Label15 As Label
End Class
