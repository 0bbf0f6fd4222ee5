''' <summary>
''' Declares class Bulksms and class Bulksms_N, which inherits from Bulksms.
''' </summary>
Public Class Bulksms : End Class
Public Class Bulksms_N : Inherits Bulksms : End Class
