' Gives the typed dataset (LeaseDataSet) the types of its columns: each column names its type by a type
' token, and this resolves the token to the runtime handle of that type.
Namespace Global.App.MetadataHandles
    Public Class MetadataHandleResolver
        Private Shared ReadOnly TokenTypes As New Dictionary(Of Integer, Type) From {
            {16777219, GetType(Integer)},
            {16777220, GetType(Boolean)},
            {16777226, GetType(String)},
            {16777412, GetType(Double)},
            {16777485, GetType(Date)}}

        Public Shared Function TypeHandleFromToken(ByVal token As Integer) As RuntimeTypeHandle
            Return TokenTypes(token).TypeHandle
        End Function
    End Class
End Namespace
