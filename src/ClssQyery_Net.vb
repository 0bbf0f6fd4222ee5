''' <summary>
''' Declares ClssQyery_Net, which inherits all of WorkTable_Net's OleDb query and command helpers.
''' </summary>
Public Class ClssQyery_Net : Inherits WorkTable_Net : End Class
