Imports App.Persistence

''' <summary>
''' The parties screen (Cust) that MainAqr shows in its panel: lists and searches the parties by
''' name or mobile and opens the card (Cust) of one, or an empty card to add one.
''' </summary>
Public Class CustR
    Private ReadOnly _query As New ClssQyery()

    Private Sub LoadParties()
        Try
            Dim find As String = "%" & Trim(SerchTx.Text) & "%"
            _query.Cmd.Parameters.Clear()
            _query.Cmd.Parameters.AddWithValue("?", find)
            _query.Cmd.Parameters.AddWithValue("?", find)
            CustDGV.DataSource = _query.RunQuery("SELECT ID, Nam, Mobil FROM Cust WHERE Nam LIKE ? OR Mobil LIKE ? ORDER BY Nam", False)
            _query.Cmd.Parameters.Clear()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, MainAqr.Text)
        End Try
    End Sub

    Private Sub OpenCard(id As Integer)
        Dim card As New Cust With {.FilterId = id}
        card.ShowDialog()
        LoadParties()
    End Sub

    Private Sub CustR_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadParties()
    End Sub

    Private Sub SerchTx_TextChanged(sender As Object, e As EventArgs) Handles SerchTx.TextChanged
        LoadParties()
    End Sub

    Private Sub BNew_Click(sender As Object, e As EventArgs) Handles BNew.Click
        OpenCard(0)
    End Sub

    Private Sub BViow_Click(sender As Object, e As EventArgs) Handles BViow.Click, CustDGV.CellDoubleClick
        If CustDGV.CurrentRow Is Nothing Then Beep() : Exit Sub
        OpenCard(CInt(SharedState.ToLongSafe(CustDGV.CurrentRow.Cells(IDColumn.Index).Value.ToString, 0)))
    End Sub

    Private Sub BExt_Click(sender As Object, e As EventArgs) Handles BExt.Click
        Close()
    End Sub

End Class
