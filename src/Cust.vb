Imports App.Persistence
Imports App.ImageAssets

''' <summary>
''' The card of one party (Cust): opened with typStrP (the kind, I_Owner or I_Tenant) to add one,
''' or with FilterId (the party's ID) to show and edit one. Opens the party's pictures (AlbumAll).
''' </summary>
Public Class Cust
    Private ReadOnly _query As New ClssQyery()
    Public typStrP As String = ""
    Public FilterId As Integer = 0
    ''' <summary>The kinds in the order of TypCb's items.</summary>
    Private ReadOnly _kinds() As String = {"I_Owner", "I_Tenant"}

    Private Sub Cust_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            If FilterId > 0 Then
                _query.Cmd.Parameters.Clear()
                _query.Cmd.Parameters.AddWithValue("?", FilterId)
                Dim dt As DataTable = _query.RunQuery("SELECT Nam, Mobil, Typ, Adres, Nots FROM Cust WHERE ID=?", False)
                _query.Cmd.Parameters.Clear()
                If dt.Rows.Count > 0 Then
                    NamTx.Text = dt.Rows(0)("Nam").ToString
                    MobilTx.Text = dt.Rows(0)("Mobil").ToString
                    typStrP = dt.Rows(0)("Typ").ToString
                    AdresTx.Text = dt.Rows(0)("Adres").ToString
                    NotsTx.Text = dt.Rows(0)("Nots").ToString
                End If
            End If
            IDLabel.Text = FilterId
            TypCb.SelectedIndex = Array.IndexOf(_kinds, typStrP)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, MainAqr.Text)
        End Try
    End Sub

    Private Sub BSav_Click(sender As Object, e As EventArgs) Handles BSav.Click
        Dim Rslt As String = okTostr
        Try
            Dim mblTxt As String = SharedState.FormatPhoneNumbers(MobilTx.Text, False)
            If Trim(NamTx.Text).Length < 3 Then
                SharedState.ShowMessageDialog("يرجى إدخال الاسم", False, False, ImageResources.BitmapResource39, Color.Blue) : NamTx.Focus() : Exit Sub
            ElseIf mblTxt = "" Then
                SharedState.ShowMessageDialog("يرجى إدخال رقم الجوال", False, False, ImageResources.BitmapResource39, Color.Blue) : MobilTx.Focus() : Exit Sub
            End If
            If TypCb.SelectedIndex >= 0 Then typStrP = _kinds(TypCb.SelectedIndex)
            _query.Cmd.Parameters.Clear()
            _query.Cmd.Parameters.AddWithValue("?", Trim(NamTx.Text))
            _query.Cmd.Parameters.AddWithValue("?", mblTxt)
            _query.Cmd.Parameters.AddWithValue("?", typStrP)
            _query.Cmd.Parameters.AddWithValue("?", AdresTx.Text)
            _query.Cmd.Parameters.AddWithValue("?", NotsTx.Text)
            If FilterId < 1 Then
                Rslt = _query.RunDml("INSERT INTO Cust (Nam, Mobil, Typ, Adres, Nots) VALUES (?, ?, ?, ?, ?)", False)
            Else
                _query.Cmd.Parameters.AddWithValue("?", FilterId)
                Rslt = _query.RunDml("UPDATE Cust SET Nam=?, Mobil=?, Typ=?, Adres=?, Nots=? WHERE ID=?", False)
            End If
            _query.Cmd.Parameters.Clear()
            If Rslt = okTostr Then
                If FilterId < 1 Then FilterId = _query.GetInt("SELECT MAX(ID) FROM Cust", False)
                IDLabel.Text = FilterId
                DialogResult = DialogResult.OK
            End If
        Catch ex As Exception
            Rslt = ex.Message
        Finally
            If Rslt <> okTostr Then MsgBox(Rslt, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, MainAqr.Text)
        End Try
    End Sub

    Private Sub BAlbum_Click(sender As Object, e As EventArgs) Handles BAlbum.Click
        If FilterId < 1 Then Beep() : Exit Sub
        Dim album As New AlbumAll With {.CustomerId = FilterId}
        album.ShowDialog()
    End Sub

    Private Sub BExt_Click(sender As Object, e As EventArgs) Handles BExt.Click
        Close()
    End Sub

    Private Sub Cust_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                If ActiveControl Is NotsTx Then Exit Sub
                e.SuppressKeyPress = True
                SendKeys.Send("{TAB}")
            Case Keys.F5 : BSav.PerformClick()
            Case Keys.Escape : BExt.PerformClick()
        End Select
    End Sub

End Class
