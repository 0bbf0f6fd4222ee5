' Stand-in for JRO (Jet Replication Objects), whose JetEngine compacts an Access file: here the
' database is SQLite, and the compacted copy is written with VACUUM INTO through the OleDb stand-in.
Namespace Global.JRO

    Public Class JetEngine

        ''' <summary>Writes a compacted copy of the source database (Data Source= of the first
        ''' connection string) to the file named by the second.</summary>
        Public Sub CompactDatabase(sourceConnection As String, destConnection As String)
            Dim source As New OleDb.OleDbConnection(sourceConnection)
            Dim cmd As New OleDb.OleDbCommand("VACUUM INTO ?", source)
            cmd.Parameters.AddWithValue("?", New OleDb.OleDbConnection(destConnection).DataSource)
            source.Open()
            Try
                cmd.ExecuteNonQuery()
            Finally
                source.Close()
            End Try
        End Sub
    End Class
End Namespace
