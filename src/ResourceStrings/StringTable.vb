' The program's table of hidden strings. The program keeps its own strings hidden behind these ids; none is
' decoded here: every accessor answers the same stable placeholder, the id in braces, e.g. "{61506}".
Namespace Global.ResourceStrings
    Public Class StringTable
        Public Shared Function GetString(ByVal id As Integer) As String
            Return "{" & id & "}"
        End Function

        Public Shared Function kdZO4PlS5Wc(ByVal id As Integer) As String
            Return GetString(id)
        End Function
    End Class
End Namespace
