' Runs SQL on the shared OleDb connection through one OleDbCommand per WorkTable instance. Each
' public runner stores its statement in a private field and calls a private worker. It calls it
' either directly or, when thread_ok is set and IsReady is true, through a WaitForm dialog that is
' given the worker as a delegate. The worker opens the connection, executes, writes its result to
' Txt, Table or intgr, and closes the connection in Finally; the runner then returns that field.
' Each call therefore overwrites the previous result, and parameters already on Cmd go out with
' the next statement.
Imports System.Data.OleDb
Imports App.Persistence

Public Class WorkTable
    Public Cmd As New OleDbCommand
    Public Pos As Integer
    Public Table As New DataTable
    Public DRow As DataRow
    Public intgr As Integer
    Public Txt As String
    Public Fun_Str As String

    Private Stm_w As String
    Private sel_stm As String
    Private txtfn_slct As String
    Private intfn_slct As String
    Public Sub New()
        Cmd.Connection = SharedState.AccessConnection
    End Sub
    ''' <summary>
    ''' OLE DB binds "?" placeholders by position, so the eight AddWithValue calls must stay in the
    ''' same order as the column list; null strings become "". Clearing before and after keeps stray
    ''' parameters out of this insert and out of later statements on the shared Cmd. The result of
    ''' RunDml is discarded, so a failure here shows only in Txt.
    ''' </summary>
    Sub InsrtOP(ByVal Nomt As Integer, ByVal Typ As String, ByVal Cption As String, ByVal Bayan As String, ByVal Botun As String)
        Cmd.Parameters.Clear()
        Cmd.Parameters.AddWithValue("?", CStr(SharedState.MessageCounter))
        Cmd.Parameters.AddWithValue("?", CStr(SharedState.InvoiceCounter))
        Cmd.Parameters.AddWithValue("?", "" & SharedState.ToLongSafe(CStr(Nomt), 0))
        Cmd.Parameters.AddWithValue("?", If(Cption, ""))
        Cmd.Parameters.AddWithValue("?", CStr(Now))
        Cmd.Parameters.AddWithValue("?", If(Typ, ""))
        Cmd.Parameters.AddWithValue("?", If(Bayan, ""))
        Cmd.Parameters.AddWithValue("?", If(Botun, ""))
        RunDml("INSERT INTO MySys (Mysystem, MySys_Time, ID, Capn, Dat, idtyp, bayn, bottun) values (?, ?, ?, ?, ?, ?, ?, ?)", False)
        Cmd.Parameters.Clear()

    End Sub
    Private Sub Runcode_Dml()
        ' Only an OleDbException becomes an "ERROR: " text. When called directly, any other
        ' exception leaves Txt as "" and reaches RunDml's Catch, which returns that "". The
        ' connection is closed in every case.
        Try
            Cmd.CommandText = Stm_w
            SharedState.AccessConnection.Open()
            Cmd.ExecuteNonQuery()
            Txt = ResourceStrings.StringTable.GetString(3558)
        Catch ex As OleDbException
            Txt = "ERROR: " & ex.Message
        Finally
            SharedState.AccessConnection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Shows the wait dialog only when thread_ok is set and IsReady is true; otherwise runs on the
    ''' calling thread. Parameters already on Cmd are sent with the statement and are not cleared
    ''' here. Returns StringTable.GetString(3558), an error text, or "" if another exception escapes.
    ''' </summary>
    Public Function RunDml(ByVal Stml As String, Optional thread_ok As Boolean = False) As String
        Try
            Stm_w = Stml
            Txt = ""
            If thread_ok And SharedState.IsReady Then
                Using wt = New WaitForm(AddressOf Runcode_Dml)
                    wt.ShowDialog()
                End Using
            Else
                Runcode_Dml()
            End If
            Return Txt
        Catch ex As Exception
            Return Txt
        Finally
            SharedState.DoNothing()
        End Try
    End Function

    Private Sub tbl_SelectCommand()
        Try
            Cmd.CommandText = sel_stm
            SharedState.AccessConnection.Open()
            ' Each query fills a new table, so it holds only its own columns; a DataTable returned
            ' earlier keeps its rows. On a database error a new empty table replaces it.
            Table = New DataTable
            Table.Load(Cmd.ExecuteReader)
        Catch ex As OleDbException
            Table = New DataTable
        Finally
            SharedState.AccessConnection.Close()
        End Try

    End Sub
    ''' <summary>
    ''' This Catch sees only OleDbExceptions that tbl_SelectCommand did not handle itself. On the
    ''' direct path, other exceptions reach the caller after Finally runs.
    ''' </summary>
    Public Function RunQuery(ByVal Str_Q As String, Optional thread_ok As Boolean = False) As DataTable
        Try
            sel_stm = Str_Q
            If thread_ok And SharedState.IsReady Then
                Using wt = New WaitForm(AddressOf tbl_SelectCommand)
                    wt.ShowDialog()
                End Using
            Else
                tbl_SelectCommand()
            End If
            Return Table
        Catch ex As OleDbException
            Return Table
        Finally
            SharedState.DoNothing()
        End Try

    End Function

    Private Sub Rndt()
        Try
            Cmd.CommandType = CommandType.Text
            Cmd.CommandText = txtfn_slct
            SharedState.AccessConnection.Open()
            ' A query with no rows makes ExecuteScalar return Nothing, which is not DBNull, so Txt
            ' becomes Nothing. Otherwise the value comes from a second execution of the same
            ' statement.
            If IsDBNull(Cmd.ExecuteScalar) Then
                Txt = ""
            Else
                Txt = Cmd.ExecuteScalar
            End If
        Catch ex As OleDbException
            Txt = ""
        Finally
            SharedState.AccessConnection.Close()
        End Try
    End Sub
    Public Function GetText(ByVal Selct As String, Optional thread_ok As Boolean = False) As String
        Try
            txtfn_slct = Selct
            Txt = ""
            If thread_ok And SharedState.IsReady Then
                Using wt = New WaitForm(AddressOf Rndt)
                    wt.ShowDialog()
                End Using
            Else
                Rndt()
            End If
            Return Txt
        Catch ex As Exception
            Return Txt
        Finally
            SharedState.DoNothing()
        End Try
    End Function
    Private Sub Rnint()

        Try
            Cmd.CommandType = CommandType.Text
            Cmd.CommandText = intfn_slct
            SharedState.AccessConnection.Open()
            ' The scalar is converted implicitly, and an empty result gives 0. A value that cannot
            ' convert raises InvalidCastException, which is caught neither here nor in GetInt.
            If IsDBNull(Cmd.ExecuteScalar) Then
                intgr = 0
            Else
                intgr = Cmd.ExecuteScalar
            End If
        Catch ex As OleDbException
            intgr = 0
        Finally
            SharedState.AccessConnection.Close()
        End Try
    End Sub
    Public Function GetInt(ByVal Selct_int As String, Optional thread_ok As Boolean = False) As Integer
        Try
            intfn_slct = Selct_int
            intgr = 0
            If thread_ok And SharedState.IsReady Then
                Using wt = New WaitForm(AddressOf Rnint)
                    wt.ShowDialog()
                End Using
            Else
                Rnint()
            End If
            Return intgr
        Catch ex As OleDbException
            Return intgr
        Finally
            SharedState.DoNothing()
        End Try
    End Function

End Class

''' <summary>
''' The only addition is SUCCRSLT, which is initialised once. Callers can compare a RunDml result
''' against the same resource string that Runcode_Dml writes on success.
''' </summary>
Public Class ClssQyery
    Inherits WorkTable
    ''' <summary>What RunDml returns on success.</summary>
    Public Shared ReadOnly SUCCRSLT As String = ResourceStrings.StringTable.GetString(3558)

End Class
