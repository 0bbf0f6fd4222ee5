' The table adapter type of the dashboard's BrosTableAdapter field (the Bros table of LeaseDataSet).
Namespace Global.EjarPro.AQR_DSTableAdapters
    Public Class BrosTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
End Namespace
