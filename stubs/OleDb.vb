' Stand-in for System.Data.OleDb: the Jet/ACE engine and its OLE DB provider do not run here, so
' these classes hand the program's statements to SQLite (Mono.Data.Sqlite). Only the members the
' program calls are here. The Access and SQL Server forms the program's statements use are
' translated to SQLite, and EXEC runs a procedure body kept in the database's Procs table.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbException
        Inherits DbException

        Public Sub New(message As String)
            MyBase.New(message)
        End Sub
    End Class

    Public Class OleDbConnection
        Inherits DbConnection

        Friend ReadOnly Inner As New SqliteConnection

        Shared Sub New()
            SqliteFunction.RegisterFunction(GetType(GetYearsFunction))
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String

        ''' <summary>The file named by Data Source=, else the text between the hidden parts at the
        ''' start and end of the connection string. A wholly hidden string names no file.</summary>
        Public Overrides ReadOnly Property DataSource As String
            Get
                Dim m = Regex.Match(ConnectionString, "Data Source\s*=\s*([^;]*)", RegexOptions.IgnoreCase)
                If m.Success Then Return m.Groups(1).Value.Trim()
                Return Regex.Replace(ConnectionString, "^\{\d+\}|\{\d+\}$", "")
            End Get
        End Property

        ''' <summary>A missing database file is refused, as the engine refuses it; so is the vendor's
        ''' registration server (SecondaryConnection), whose wholly hidden string names no file.</summary>
        Public Overrides Sub Open()
            Dim path = DataSource
            If Not IO.File.Exists(path) Then Throw New OleDbException("Could not find file '" & path & "'.")
            Inner.ConnectionString = "Data Source=" & path
            Inner.Open()
        End Sub

        Public Overrides Sub Close()
            Inner.Close()
        End Sub

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return Inner.ServerVersion
            End Get
        End Property

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Return Inner.BeginTransaction(isolationLevel)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function
    End Class

    Public Class OleDbCommand
        Inherits DbCommand

        Private ReadOnly Inner As New SqliteCommand

        Public Sub New()
        End Sub

        Public Sub New(commandText As String, connection As OleDbConnection)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        Public Overrides Property CommandText As String
        Public Overrides Property CommandTimeout As Integer
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource
        Protected Overrides Property DbConnection As DbConnection
        Protected Overrides Property DbTransaction As DbTransaction

        Public Shadows ReadOnly Property Parameters As New OleDbParameterCollection(Inner.Parameters)

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return Inner.Parameters
            End Get
        End Property

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return Inner.CreateParameter()
        End Function

        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        ''' <summary>Runs the given work on a SQLite command over the open connection with the
        ''' translated text and these parameters (unnamed where the text has ? markers, which bind
        ''' by position), turning SQLite's errors into OleDbException.</summary>
        Private Function Run(Of T)(work As Func(Of SqliteCommand, T)) As T
            Try
                Dim c As New SqliteCommand("", DirectCast(Connection, OleDbConnection).Inner)
                c.CommandText = Translator.ToSqlite(CommandText, c)
                Dim positional = c.CommandText.Contains("?")
                For Each p As SqliteParameter In Inner.Parameters
                    c.Parameters.AddWithValue(If(positional, Nothing, p.ParameterName), p.Value)
                Next
                Return work(c)
            Catch ex As SqliteException
                Throw New OleDbException(ex.Message)
            End Try
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return Run(Function(c) c.ExecuteNonQuery())
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Return Run(Function(c) c.ExecuteScalar())
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Run(Function(c) c.ExecuteReader()))
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return Run(Function(c) c.ExecuteReader(behavior))
        End Function
    End Class

    Public Class OleDbParameterCollection
        Private ReadOnly Items As SqliteParameterCollection

        Friend Sub New(items As SqliteParameterCollection)
            Me.Items = items
        End Sub

        Public Sub Clear()
            Items.Clear()
        End Sub

        ''' <summary>Parameters named "?" are kept unnamed: SQLite's collection replaces a parameter
        ''' of the same name, while OleDb binds each one by its position.</summary>
        Public Function AddWithValue(name As String, value As Object) As DbParameter
            Return Items.AddWithValue(If(name = "?", Nothing, name), value)
        End Function
    End Class

    Public Class OleDbDataAdapter
        Inherits DbDataAdapter
    End Class

    ''' <summary>Passes every call on to the SQLite reader.</summary>
    Public Class OleDbDataReader
        Inherits DbDataReader

        Private ReadOnly R As DbDataReader

        Friend Sub New(reader As DbDataReader)
            R = reader
        End Sub

        Public Overrides Function Read() As Boolean
            Return R.Read()
        End Function

        Public Overrides Function NextResult() As Boolean
            Return R.NextResult()
        End Function

        Public Overrides Sub Close()
            R.Close()
        End Sub

        Public Overrides Function GetSchemaTable() As DataTable
            Return R.GetSchemaTable()
        End Function

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return R.Depth
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return R.FieldCount
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return R.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return R.IsClosed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return R.RecordsAffected
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return R(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(name As String) As Object
            Get
                Return R(name)
            End Get
        End Property

        Public Overrides Function GetBoolean(ordinal As Integer) As Boolean
            Return R.GetBoolean(ordinal)
        End Function

        Public Overrides Function GetByte(ordinal As Integer) As Byte
            Return R.GetByte(ordinal)
        End Function

        Public Overrides Function GetBytes(ordinal As Integer, dataOffset As Long, buffer() As Byte, bufferOffset As Integer, length As Integer) As Long
            Return R.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChar(ordinal As Integer) As Char
            Return R.GetChar(ordinal)
        End Function

        Public Overrides Function GetChars(ordinal As Integer, dataOffset As Long, buffer() As Char, bufferOffset As Integer, length As Integer) As Long
            Return R.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetDataTypeName(ordinal As Integer) As String
            Return R.GetDataTypeName(ordinal)
        End Function

        Public Overrides Function GetDateTime(ordinal As Integer) As Date
            Return R.GetDateTime(ordinal)
        End Function

        Public Overrides Function GetDecimal(ordinal As Integer) As Decimal
            Return R.GetDecimal(ordinal)
        End Function

        Public Overrides Function GetDouble(ordinal As Integer) As Double
            Return R.GetDouble(ordinal)
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return R.GetEnumerator()
        End Function

        Public Overrides Function GetFieldType(ordinal As Integer) As Type
            Return R.GetFieldType(ordinal)
        End Function

        Public Overrides Function GetFloat(ordinal As Integer) As Single
            Return R.GetFloat(ordinal)
        End Function

        Public Overrides Function GetGuid(ordinal As Integer) As Guid
            Return R.GetGuid(ordinal)
        End Function

        Public Overrides Function GetInt16(ordinal As Integer) As Short
            Return R.GetInt16(ordinal)
        End Function

        Public Overrides Function GetInt32(ordinal As Integer) As Integer
            Return R.GetInt32(ordinal)
        End Function

        Public Overrides Function GetInt64(ordinal As Integer) As Long
            Return R.GetInt64(ordinal)
        End Function

        Public Overrides Function GetName(ordinal As Integer) As String
            Return R.GetName(ordinal)
        End Function

        Public Overrides Function GetOrdinal(name As String) As Integer
            Return R.GetOrdinal(name)
        End Function

        Public Overrides Function GetString(ordinal As Integer) As String
            Return R.GetString(ordinal)
        End Function

        Public Overrides Function GetValue(ordinal As Integer) As Object
            Return R.GetValue(ordinal)
        End Function

        Public Overrides Function GetValues(values() As Object) As Integer
            Return R.GetValues(values)
        End Function

        Public Overrides Function IsDBNull(ordinal As Integer) As Boolean
            Return R.IsDBNull(ordinal)
        End Function
    End Class

    ''' <summary>Rewrites the Access and SQL Server forms the program's statements use into SQLite.
    ''' Text inside string literals is left alone.</summary>
    Friend Module Translator

        Function ToSqlite(sql As String, cmd As SqliteCommand) As String
            Dim exec = Regex.Match(sql, "^\s*EXEC\s+(\w+)\s*(.*)$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If exec.Success Then sql = ProcedureText(exec.Groups(1).Value, exec.Groups(2).Value, cmd)
            sql = Regex.Replace(sql, "CONVERT\(DATETIME,\s*'([^']*)',\s*103\)", Function(m) DateLiteral(m.Groups(1).Value, m.Value, "dd/MM/yyyy"), RegexOptions.IgnoreCase)
            sql = Regex.Replace(sql, "#([^#']+)#", Function(m) DateLiteral(m.Groups(1).Value, m.Value))
            Dim parts = Regex.Split(sql, "('(?:[^']|'')*')")
            For i = 0 To parts.Length - 1 Step 2
                Dim p = parts(i)
                p = Regex.Replace(p, "\[?dbo\]?\.", "", RegexOptions.IgnoreCase)
                p = Regex.Replace(p, "\bgetdate\(\)", "datetime('now','localtime')", RegexOptions.IgnoreCase)
                p = Regex.Replace(p, "CAST\(([^()]+?)\s+AS\s+DATE\)", "date($1)", RegexOptions.IgnoreCase)
                p = p.Replace("&", "||")
                p = Regex.Replace(p, "(?<=[^;\s])\s+(?=(UPDATE|INSERT|DELETE)\s)", "; ", RegexOptions.IgnoreCase)
                If i > 0 Then p = Regex.Replace(p, "^\s*\+", " ||")
                If i < parts.Length - 1 Then
                    p = Regex.Replace(p, "\bN$", "")
                    p = Regex.Replace(p, "\+\s*$", "|| ")
                End If
                parts(i) = p
            Next
            Return String.Concat(parts)
        End Function

        ''' <summary>An Access (#M/d/yyyy#) or dd/MM/yyyy date in SQLite's text form; text that is
        ''' no date stays as it was.</summary>
        Private Function DateLiteral(text As String, original As String, Optional format As String = Nothing) As String
            Dim d As Date
            If Not (format IsNot Nothing AndAlso Date.TryParseExact(text, format, CultureInfo.InvariantCulture, DateTimeStyles.None, d)) AndAlso
               Not Date.TryParse(text, CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return original
            Return "'" & d.ToString(If(d.TimeOfDay.Ticks = 0, "yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss"), CultureInfo.InvariantCulture) & "'"
        End Function

        ''' <summary>EXEC name args: the body and parameter names come from the Procs table; each
        ''' argument (a literal, or an @name bound from the command's parameters) takes the place of
        ''' its parameter in the body.</summary>
        Private Function ProcedureText(name As String, args As String, cmd As SqliteCommand) As String
            Dim look As New SqliteCommand("SELECT Params, Body FROM Procs WHERE Name = @n", cmd.Connection)
            look.Parameters.AddWithValue("@n", name)
            Dim paramNames() As String, body As String
            Using r = look.ExecuteReader()
                If Not r.Read() Then Throw New OleDbException("no such procedure: " & name)
                paramNames = r.GetString(0).Split(","c)
                body = r.GetString(1)
            End Using
            Dim values = Regex.Matches(args, "(?:N?'(?:[^']|'')*'|[^,'])+")
            For i = 0 To paramNames.Length - 1
                Dim a = If(i < values.Count, values(i).Value.Trim(), "NULL")
                body = Regex.Replace(body, Regex.Escape(paramNames(i).Trim()) & "\b", Function(m) a)
            Next
            Return body
        End Function
    End Module

    ''' <summary>GetYears(date): the year of a date, as text.</summary>
    <SqliteFunction(Name:="GetYears", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class GetYearsFunction
        Inherits SqliteFunction

        Public Overrides Function Invoke(args() As Object) As Object
            Dim d As Date
            If args(0) Is DBNull.Value OrElse Not Date.TryParse(CStr(args(0)), d) Then Return DBNull.Value
            Return CStr(d.Year)
        End Function
    End Class
End Namespace
