' Lets the user pick a row from a list filtered by name. Each keystroke in the search box rebuilds
' the binding source filter and refreshes the count label. Selecting a row, pressing Enter or
' clicking OK copies the list's SelectedValue into SharedState.SelectedIndex. OK then closes the
' dialog with DialogResult.OK, but only when the name box is non-empty.
Imports App.Persistence
Imports App.ImageAssets

Public Class CustBros

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click, ResultsList.DoubleClick
        ' An empty name box blocks closing with a message. A list double-click runs this same
        ' check.
        If BrosNam.Text = "" Then
            SharedState.ShowMessageDialog("فضلاً إختر شئ ما !", False, False, ImageResources.BitmapResource39(), Color.Black)
            Return
        Else
            SharedState.SelectedIndex = CInt(ResultsList.SelectedValue)
        End If

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Serch_Tx_TextChanged(sender As Object, e As EventArgs) Handles Serch_Tx.TextChanged
        ' Example: typing 50% gives the filter "BrosNam Like '%50[%]%'". Single quotes are doubled
        ' so the filter string stays well-formed.
        BrosDataBS.Filter = "BrosNam Like '%" & EscapeLikeChars(Serch_Tx.Text).Replace("'", "''") & "%'"
        LstBx_Cont.Text = "عدد المكاتب " & BrosDataBS.Count
    End Sub

    ' Wraps wildcard and bracket characters in brackets so they match literally.
    Private Function EscapeLikeChars(value As String) As String
        Dim sb As New System.Text.StringBuilder()
        For Each c As Char In value
            ' Only these four characters are bracketed. An empty search gives Like '%%', which
            ' matches every row.
            If c = "["c OrElse c = "]"c OrElse c = "*"c OrElse c = "%"c Then
                sb.Append("["c).Append(c).Append("]"c)
            Else
                sb.Append(c)
            End If
        Next
        Return sb.ToString()
    End Function


    Private Sub CustBros_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        On Error Resume Next
        Select Case e.KeyCode
            Case Keys.Enter : SharedState.SelectedIndex = CInt(ResultsList.SelectedValue) : OK_Button.PerformClick()
            Case Keys.Escape : Me.Close()
            Case Keys.Up : If ActiveControl.Name <> "LstBx" Then BrosDataBS.MovePrevious()
            Case Keys.Down : If ActiveControl.Name <> "LstBx" Then BrosDataBS.MoveNext()
            ' Any other key sends focus back to the search box, so typing from anywhere feeds the
            ' filter.
            Case Else : Serch_Tx.Focus()
        End Select
    End Sub

    Private Sub CustBros_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Serch_Tx.Focus()
        OK_Button.BackColor = SystemColors.HotTrack
        Cancel_Button.BackColor = SystemColors.HotTrack
        OK_Button.ForeColor = Color.White
        Cancel_Button.ForeColor = Color.White
    End Sub

    Private Sub ResultsList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ResultsList.SelectedIndexChanged
        ' Cancel does not reset this value, so SharedState keeps the last highlighted row.
        SharedState.SelectedIndex = CInt(ResultsList.SelectedValue)
    End Sub

    Private Sub SortButton_Click(sender As Object, e As EventArgs) Handles BٍSort.Click
        ' Any sort other than ascending, including none, switches to ascending, so the first click
        ' sorts ascending.
        If BrosDataBS.Sort = "BrosNam" Then
            BrosDataBS.Sort = "BrosNam desc"
        Else
            BrosDataBS.Sort = "BrosNam"
        End If
    End Sub

    ' The name SharedState.ShowCustomerBrowser reaches the browser's table name by.
    Public Function TblNam() As TextBox
        Return TableNameBox
    End Function
End Class
