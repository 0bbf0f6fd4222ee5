' Runs OleDb statements on SharedState.SecondaryConnection. Each public Run method stores its SQL
' in a field and then runs a private worker, either directly or by passing it as an Action to a
' WaitForm shown modally. The method returns what the worker left in Txt, Table or intgr. Every
' worker opens the connection, runs its command and closes the connection in Finally, so the
' connection has to be closed when a call starts. The fields are instance state reused by each
' call, so overlapping calls on one instance would overwrite each other's SQL and results.
Imports App.Persistence
Public Class WorkTable_Net
    Public Cmd As New OleDb.OleDbCommand
    Public Pos As Integer
    Public Table As New DataTable
    Public DRow As DataRow
    Public intgr As Integer
    Public Txt As String
    Public Fun_Str As String
    Dim strQ4Thread_ As String
    Dim str1 As String
    Dim str2 As String
    Dim str3 As String
    Sub New()
        Cmd.Connection = SharedState.SecondaryConnection
    End Sub
    Private Sub stread_RunDml()
        Try
            Cmd.CommandText = strQ4Thread_
            SharedState.SecondaryConnection.Open()
            Cmd.ExecuteNonQuery()
            ' Success and OleDb failure are reported only as text: a fixed Arabic success message,
            ' or a fixed Arabic prefix followed by the provider's message. Callers tell the two
            ' apart by the text.
            Txt = "تم التنفيـــــذ"
        Catch ex As OleDb.OleDbException
            Txt = "عفوا حدث خطأ " + ex.Message
        Finally
            SharedState.SecondaryConnection.Close()
        End Try
    End Sub
    Public Function RunDml(ByVal Stml As String, Optional thread_ok As Boolean = True) As String
        Try
            strQ4Thread_ = Stml
            Txt = ""
            If thread_ok Then
                Using dlg As New WaitForm(New Action(AddressOf stread_RunDml))
                    dlg.ShowDialog()
                End Using
            Else
                stread_RunDml()
            End If
            Return Txt
        Catch ex As Exception
            Return Txt
        End Try
    End Function
    Private Sub strRunQuery()
        Try
            Cmd.CommandText = str1
            SharedState.SecondaryConnection.Open()
            ' Reset drops the previous query's columns as well as its rows, so Load builds the
            ' schema afresh; the same Table object is returned on each success, so an earlier
            ' result held by a caller changes with the next query.
            Table.Reset()
            Table.Load(Cmd.ExecuteReader)
        Catch ex As OleDb.OleDbException
            Table = New DataTable
        Finally
            SharedState.SecondaryConnection.Close()
        End Try
    End Sub
    Public Function RunQuery(ByVal Str_Q As String, Optional thread_ok As Boolean = True) As DataTable
        Try
            str1 = Str_Q

            If thread_ok Then
                Using dlg As New WaitForm(New Action(AddressOf strRunQuery))
                    dlg.ShowDialog()
                End Using
            Else
                strRunQuery()
            End If

            Return Table
        Catch ex As OleDb.OleDbException
            Return Table
        End Try

    End Function
    Private Sub stread_TxtFn()
        Try
            Cmd.CommandType = CommandType.Text
            Cmd.CommandText = str2
            SharedState.SecondaryConnection.Open()
            ' ExecuteScalar is evaluated once for the DBNull test and again for the value, so the
            ' statement runs twice whenever the first result isn't DBNull; stread_IntFn does the
            ' same.
            If IsDBNull(Cmd.ExecuteScalar) Then
                Txt = ""
            Else
                Txt = Cmd.ExecuteScalar
            End If
        Catch ex As OleDb.OleDbException
            Txt = ""
        Finally
            SharedState.SecondaryConnection.Close()
        End Try
    End Sub
    Public Function RunScalarText(ByVal Selct As String, Optional thread_ok As Boolean = True) As String
        Try
            str2 = Selct
            Txt = ""

            If thread_ok Then
                Using dlg As New WaitForm(New Action(AddressOf stread_TxtFn))
                    dlg.ShowDialog()
                End Using
            Else
                stread_TxtFn()
            End If

            Return Txt
        Catch ex As Exception
            Return Txt
        End Try
    End Function
    Private Sub stread_IntFn()
        Try
            Cmd.CommandType = CommandType.Text
            Cmd.CommandText = str3
            SharedState.SecondaryConnection.Open()
            If IsDBNull(Cmd.ExecuteScalar) Then
                intgr = 0
            Else
                ' Assigned with implicit conversion, which rounds halves to even, so 2.5 becomes 2
                ' and 3.5 becomes 4; a value that can't convert raises InvalidCastException, which
                ' the OleDbException handler here doesn't catch.
                intgr = Cmd.ExecuteScalar
            End If
        Catch ex As OleDb.OleDbException
            intgr = 0
        Finally
            SharedState.SecondaryConnection.Close()
        End Try
    End Sub
    Public Function RunScalarInt(Selct_int As String, Optional thread_ok As Boolean = True) As Integer
        Try
            str3 = Selct_int
            intgr = 0
            If thread_ok Then
                Using dlg As New WaitForm(New Action(AddressOf stread_IntFn))
                    dlg.ShowDialog()
                End Using
            Else
                stread_IntFn()
            End If
            Return intgr

        Catch ex As OleDb.OleDbException
            Return intgr
        End Try
    End Function
End Class
