Imports App.Persistence
Imports App.ImageAssets
Imports NumberWords

''' <summary>
''' Enters, saves and prints one receipt voucher (SndK). Opened empty for a new receipt, or with
''' FilterId (the receipt's id_sndk) and PublishedContractNo (its number) to edit a chosen one.
''' </summary>
Public Class RentalContractForm
    Private ReadOnly _query As New ClssQyery()
    Public FilterId As Integer = 0, PublishedContractNo As Integer = 0
    Private Rslt As String

    ''' <summary>Sets the parameters of the next statement run on _query, in the order of its ? markers.</summary>
    Private Sub SetParams(ParamArray values() As Object)
        _query.Cmd.Parameters.Clear()
        For Each v As Object In values
            _query.Cmd.Parameters.AddWithValue("?", v)
        Next
    End Sub

    Private Sub SetEditState(DsVal As Boolean, SavVal As Boolean)
        BNew.Enabled = DsVal
        BPrnt.Enabled = DsVal
        BSav.Enabled = SavVal
        TableLayoutPanel1.Enabled = SavVal
        If SavVal Then BExt.Text = "إلغاء" Else BExt.Text = "خروج"
    End Sub

    Private Sub LoadReceipt()
        SetParams(FilterId)
        Dim dt As DataTable = _query.RunQuery("SELECT SndNo, Dat, Mont, Nam, Mobil, AqarNam, PayTyp, Bank, Nots FROM SndK WHERE id_sndk=?", False)
        _query.Cmd.Parameters.Clear()
        If dt.Rows.Count = 0 Then Exit Sub
        Dim r As DataRow = dt.Rows(0)
        IDTx.Text = FilterId
        SndNoTx.Text = r("SndNo").ToString
        If IsDate(r("Dat")) Then DatDP.Value = CDate(r("Dat"))
        MontTx.Text = FormatNumber(SharedState.ToDoubleSafe(r("Mont").ToString), 2)
        NamTx.Text = r("Nam").ToString
        MobilTx.Text = r("Mobil").ToString
        AqarNamTx.Text = r("AqarNam").ToString
        PayTypCb.Text = r("PayTyp").ToString
        BankTx.Text = r("Bank").ToString
        NotsTx.Text = r("Nots").ToString
    End Sub

    Private Sub RentalContractForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            If FilterId > 0 Then
                LoadReceipt()
                SetEditState(False, True)
            Else
                BNew.PerformClick()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, MainAqr.Text)
        End Try
    End Sub

    Private Sub BNew_Click(sender As Object, e As EventArgs) Handles BNew.Click
        Try
            FilterId = 0 : PublishedContractNo = 0 : IDTx.Text = "0"
            MontTx.Text = "" : NamTx.Text = "" : MobilTx.Text = "" : AqarNamTx.Text = "" : BankTx.Text = "" : NotsTx.Text = ""
            PayTypCb.SelectedIndex = 0
            DatDP.Value = Now
            SndNoTx.Text = SharedState.ToLongSafe(_query.GetText("SELECT MAX(SndNo) FROM SndK", False), 0) + 1
            SetEditState(False, True)
            MontTx.Focus()
        Catch ex As Exception
            SndNoTx.Text = 1
        End Try
    End Sub

    Private Sub BSav_Click(sender As Object, e As EventArgs) Handles BSav.Click
        Try
            Rslt = okTostr
            Dim sndNo As Long = SharedState.ToLongSafe(SndNoTx.Text, 0)
            Dim mont As Double = SharedState.ToDoubleSafe(MontTx.Text)
            Dim mblTxt As String = SharedState.FormatPhoneNumbers(MobilTx.Text, False)
            If sndNo < 1 Then
                SharedState.ShowMessageDialog("يرجى إدخال رقم السند", False, False, ImageResources.BitmapResource39, Color.Blue) : SndNoTx.Focus() : Exit Sub
            ElseIf mont = 0 Then
                SharedState.ShowMessageDialog("يرجى إدخال المبلغ", False, False, ImageResources.BitmapResource39, Color.Blue) : MontTx.Focus() : Exit Sub
            ElseIf mblTxt = "" Then
                SharedState.ShowMessageDialog("يرجى إدخال رقم الجوال", False, False, ImageResources.BitmapResource39, Color.Blue) : MobilTx.Focus() : Exit Sub
            ElseIf Trim(NamTx.Text).Length < 3 Then
                SharedState.ShowMessageDialog("يرجى إدخال اسم المستأجر", False, False, ImageResources.BitmapResource39, Color.Blue) : NamTx.Focus() : Exit Sub
            ElseIf sndNo <> PublishedContractNo Then
                SetParams(sndNo)
                Dim found As Integer = _query.GetInt("SELECT COUNT(*) FROM SndK WHERE SndNo=?", False)
                _query.Cmd.Parameters.Clear()
                If found >= 1 Then
                    SharedState.ShowMessageDialog("رقم السند موجود مسبقا", False, False, ImageResources.BitmapResource39, Color.Blue) : SndNoTx.Focus() : Exit Sub
                End If
            End If
            ' The tenant is added to the parties (Cust) when his name is not there yet.
            Dim custId As Integer = SharedState.RunCountQuery(NamTx.Text)
            If custId < 1 Then
                SetParams(mblTxt, Trim(NamTx.Text))
                Rslt = _query.RunDml("INSERT INTO Cust (Mobil, Nam) VALUES (?, ?)", False)
                _query.Cmd.Parameters.Clear()
                If Rslt <> okTostr Then Exit Sub
                custId = SharedState.RunCountQuery(NamTx.Text)
            End If
            Dim dat As String = DatDP.Value.ToString(SharedState.ShortDateFormat)
            SetParams(sndNo, DatDP.Value.Date, dat, mont, Trim(AqarNamTx.Text), custId, mblTxt, Trim(NamTx.Text), NotsTx.Text, PayTypCb.Text, BankTx.Text, sndNo, mont)
            If FilterId < 1 Then
                Rslt = _query.RunDml("INSERT INTO SndK (SndNo, Dat, DatTx, Mont, AqarNam, ID_C, Mobil, Nam, Nots, PayTyp, Bank, notPub, QabdHand) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", False)
            Else
                _query.Cmd.Parameters.AddWithValue("?", FilterId)
                Rslt = _query.RunDml("UPDATE SndK SET SndNo=?, Dat=?, DatTx=?, Mont=?, AqarNam=?, ID_C=?, Mobil=?, Nam=?, Nots=?, PayTyp=?, Bank=?, notPub=?, QabdHand=? WHERE id_sndk=?", False)
            End If
            _query.Cmd.Parameters.Clear()
            If Rslt = okTostr Then
                If FilterId < 1 Then FilterId = _query.GetInt("SELECT MAX(id_sndk) FROM SndK", False)
                IDTx.Text = FilterId : PublishedContractNo = CInt(sndNo)
                SetEditState(True, False)
            End If
        Catch ex As Exception
            Rslt = ex.Message
        Finally
            If Rslt <> okTostr Then MsgBox(Rslt, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, MainAqr.Text)
        End Try
    End Sub

    Private Sub BPrnt_Click(sender As Object, e As EventArgs) Handles BPrnt.Click
        Try
            If FilterId < 1 Then Beep() : Exit Sub
            Dim header As OleDb.OleDbCommand = FrmRepV.GetReportAdapter().SelectCommand
            header.CommandText = "EXEC SP_A_qbod 0, 1, ?, ?, ?"
            header.Parameters.Clear()
            header.Parameters.AddWithValue("?", Now.ToString(SharedState.DateTimeFormat))
            header.Parameters.AddWithValue("?", AmountInWords.ConvertToWords(SharedState.ToDoubleSafe(MontTx.Text)))
            header.Parameters.AddWithValue("?", SharedState.ToLongSafe(SndNoTx.Text, 0))
            Dim main As OleDb.OleDbCommand = FrmRepV.ReportAdapter.SelectCommand
            main.Parameters.Clear()
            main.Parameters.AddWithValue("?", FilterId)
            SharedState.ShowReport("", CStr(FilterId), FrmRepV.GetReportDataSet().SndK.TableName, "RPT/SndKRep.rdlc", "SELECT * FROM SndK WHERE id_sndk=?", FrmRepV.GetReportDataSet().SndK, "", False, "", Nothing)
            main.Parameters.Clear()
            header.Parameters.Clear()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, MainAqr.Text)
        End Try
    End Sub

    Private Sub BExt_Click(sender As Object, e As EventArgs) Handles BExt.Click
        If BSav.Enabled And FilterId > 0 Then
            LoadReceipt() : SetEditState(True, False)
        Else
            Close()
        End If
    End Sub

    Private Sub GBros_Click(sender As Object, e As EventArgs) Handles GBros.Click
        Try
            SharedState.ShowCustomerBrowser(SharedState.BuildSelectClause("", "N"), "SoursAqar", "Mustajir")
            If CustBros.DialogResult = DialogResult.OK Then
                MobilTx.Text = CustBros.BrosNo.Text
                NamTx.Text = CustBros.BrosNam.Text
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, MainAqr.Text)
        End Try
    End Sub

    Private Sub MontTx_Validated(sender As Object, e As EventArgs) Handles MontTx.Validated
        MontTx.Text = FormatNumber(SharedState.ToDoubleSafe(MontTx.Text), 2)
    End Sub

    Private Sub RentalContractForm_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                If ActiveControl Is NotsTx Then Exit Sub
                e.SuppressKeyPress = True
                SendKeys.Send("{TAB}")
            Case Keys.F2 : BNew.PerformClick()
            Case Keys.F5 : BSav.PerformClick()
            Case Keys.F11 : BPrnt.PerformClick()
            Case Keys.Escape : BExt.PerformClick()
        End Select
    End Sub

End Class
