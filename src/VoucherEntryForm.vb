' Drives a single-window form for entering, saving and printing payment vouchers, each tied to a
' tenant (by mobile number and name) and a property. Loading fills the voucher grid and the
' autocomplete lists, and opens a blank voucher if there are none. Typing a mobile or a name looks
' up the other half of the pair. Saving checks the fields, adds a missing tenant, resolves the
' property ID, then inserts or updates the voucher and, when a commission is set, adds a second
' voucher. BTMstAjr switches between edit and browse mode, and the Exit button's caption records
' which mode is active for BExt_Click.
Imports System.Data.OleDb
Imports System.Runtime.InteropServices
Imports App.Persistence
Imports App.ImageAssets

Public Class VoucherEntryForm
    ''' <summary>
    ''' Shared query helper used for every lookup and statement on this form.
    ''' </summary>
    Private ReadOnly ClssSql As ClssQyery = New ClssQyery()
    ''' <summary>
    ''' IDFltr is appended to the grid query. SndNoPub is the voucher number that may be saved
    ''' without the duplicate check; it defaults to 0.
    ''' </summary>
    Public IDFltr As Integer = 0, SndNoPub As Integer = 0
    ''' <summary>
    ''' Rslt holds okTostr or an error message across BSav_Click's nested Try blocks, and SqlTx
    ''' holds the statement being built.
    ''' </summary>
    Dim Rslt, SqlTx As String
    ''' <summary>
    ''' The srf fields are set by the caller before the form is shown. VoucherEntryForm_Shown copies
    ''' them into the fields, and a positive srfamola adds a commission voucher on save.
    ''' </summary>
    Public srfMont As Double = 0, srfamola As Double = 0
    Public srfNam As String = "", srfTsnif As String = ""
    Public srfbyn As String = "", srfbynAmola As String = ""
    ''' <summary>
    ''' Doubles each single quote so the text fits inside a quoted SQL literal, for example it's
    ''' becomes it''s.
    ''' </summary>
    Private Function SqlEsc(ByVal Txt As String) As String
        Return Replace(Txt, "'", "''")
    End Function
    ''' <summary>
    ''' Each box is assigned right after the load that fills its list, so the property box gets the
    ''' lists from the second load.
    ''' </summary>
    Private Sub Fill_SrchCustBros()
        SharedState.LoadAutoCompleteData(SharedState.BuildSelectClause("", "N"))
        MobilTx.AutoCompleteCustomSource = SharedState.NameSuggestions
        NamTx.AutoCompleteCustomSource = SharedState.CodeSuggestions
        SharedState.LoadAutoCompleteData(SharedState.QuoteIdentifier(""))
        AqarNamTx.AutoCompleteCustomSource = SharedState.CodeSuggestions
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
    Private Sub QBros_Click(sender As Object, e As EventArgs) Handles QBros.Click
        Try
            SharedState.ShowCustomerBrowser(SharedState.QuoteIdentifier(Trim(NamTx.Text)), "SoursAqar", "Aqar")
            If CustBros.DialogResult = DialogResult.OK Then
                AqarNamTx.Text = CustBros.BrosNam.Text
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, MainAqr.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Clears the table first so a refill does not stack rows, and runs the month query on the
    ''' shared connection with IDFltr appended.
    ''' </summary>
    Private Sub Fill_GridView()
        AQR_DS.SndS.Rows.Clear()
        FormTA.SelectCommand.Connection = SharedState.AccessConnection
        FormTA.SelectCommand.CommandText = Str9NotsTA1.SrchMnthSnd & IDFltr
        FormTA.Fill(AQR_DS.SndS)
        Fill_SrchCustBros()
    End Sub
    ''' <summary>
    ''' DsVal enables New and Print, and SavVal enables Save and the edit tab. When Save is on, the
    ''' Exit caption becomes the cancel text, which BExt_Click later tests.
    ''' </summary>
    Private Sub BTMstAjr(DsVal As Boolean, SavVal As Boolean)
        Try
            BNew.Enabled = DsVal
            BSav.Enabled = SavVal
            BPrnt.Enabled = DsVal
            TabEnbl.Enabled = SavVal
            If BSav.Enabled = True Then
                BExt.Text = "إلغاء"
            Else
                BExt.Text = "خروج"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, MainAqr.Text)

        End Try
    End Sub
    Private Sub VoucherEntryForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' With no rows to show, a blank voucher is added. The form then opens in edit mode
            ' either way.
            Fill_GridView()
            If FormBS.Count = 0 Then
                BNew.PerformClick()
            End If

            BTMstAjr(False, True)
            ' Payment type index 2 is fixed and cannot be changed here.
            If PayTypCb.SelectedIndex = 2 Then
                PayTypCb.Enabled = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, MainAqr.Text)
        End Try
    End Sub
    Private Sub BSav_Click(sender As Object, e As EventArgs) Handles BSav.Click
        Try
            Try
                ' Rslt starts as okTostr so that an early Exit Sub during validation shows nothing
                ' in the Finally block.
                Rslt = okTostr
                If SharedState.ToLongSafe(SndNoTx.Text, 0) < 1 Then
                    SharedState.ShowMessageDialog("يرجى إدخال رقم السند", False, False, ImageResources.BitmapResource39, Color.Blue)
                    SndNoTx.Focus()
                    Exit Sub
                ElseIf SharedState.ToDoubleSafe(MontTx.Text) = 0 Then
                    SharedState.ShowMessageDialog("يرجى إدخال المبلغ", False, False, ImageResources.BitmapResource39, Color.Blue)
                    MontTx.Focus()
                    Exit Sub
                End If
                Dim MblTxt As String = SharedState.FormatPhoneNumbers(MobilTx.Text, False)
                If MblTxt = "" Then
                    SharedState.ShowMessageDialog("يرجى إدخال رقم الجوال", False, False, ImageResources.BitmapResource39, Color.Blue)
                    MobilTx.Focus()
                    Exit Sub
                ElseIf PayTypCb.Text.Length < 3 Then
                    SharedState.ShowMessageDialog("يرجى اختيار طريقة الدفع", False, False, ImageResources.BitmapResource39, Color.Blue)
                    PayTypCb.Focus()
                    Exit Sub
                ElseIf Trim(NamTx.Text).Length < 3 Then
                    SharedState.ShowMessageDialog("يرجى إدخال اسم المستأجر", False, False, ImageResources.BitmapResource39, Color.Blue)
                    NamTx.Focus()
                    Exit Sub
                ElseIf Trim(AqarNamTx.Text).Length < 3 Then
                    SharedState.ShowMessageDialog("يرجى إدخال اسم العقار", False, False, ImageResources.BitmapResource39, Color.Blue)
                    AqarNamTx.Focus()
                    Exit Sub
                ElseIf SndNoTx.Text <> SndNoPub Then
                    If ClssSql.GetInt(Str9NotsTA1.chkSndNo & SharedState.ToLongSafe(SndNoTx.Text, 0), False) >= 1 Then
                        SharedState.ShowMessageDialog("رقم السند موجود مسبقا", False, False, ImageResources.BitmapResource39, Color.Blue)
                        SndNoTx.Focus()
                        Exit Sub
                    End If
                End If
                If PayTypCb.Text.Length < 2 Then PayTypCb.SelectedIndex = 0
                ' If the tenant lookup gives less than 1, the tenant is new. Its ID is then the
                ' second count plus one, and the tenant row is inserted with the mobile and name.
                ID_CTx.Text = SharedState.RunCountQuery(NamTx.Text)
                If SharedState.ToLongSafe(ID_CTx.Text, 0) < 1 Then    'Add New Customer if Not Exit
                    ID_CTx.Text = SharedState.RunCountQuery("") + 1
                    ClssSql.RunDml(Str9NotsTA1.InsMstakrgan & SqlEsc(MblTxt) & "','" & SqlEsc(Trim(NamTx.Text)) & "')", False)
                End If
                ' The property ID is found by its name. If that gives less than 1, an ID is taken
                ' from a query keyed by the tenant ID.
                AqarIDTx.Text = SharedState.ToLongSafe(ClssSql.GetInt(Str9NotsTA1.AqarIDSmyTsnif & SqlEsc(Trim(AqarNamTx.Text)) & "'", False), 0)
                If SharedState.ToLongSafe(AqarIDTx.Text, 0) < 1 Then
                    Dim TsnifIDTx As Long
                    TsnifIDTx = SharedState.ToLongSafe(ClssSql.GetInt(Str9NotsTA1.TsnifMaxIDAqarNew & SharedState.ToLongSafe(ID_CTx.Text, 0), False), 0)
                    AqarIDTx.Text = TsnifIDTx
                End If
                ' The date is formatted once and then written twice: once converted by
                ' FormatDateForSql and once as plain text.
                Dim FltrDte12 As String = DatDP.Value.ToString(SharedState.ShortDateFormat)
                ' A voucher ID below 1 means an unsaved row, so it is inserted. Otherwise the
                ' update takes the same values with the ID appended last.
                If SharedState.ToLongSafe(IDTx.Text, 0) < 1 Then
                    SqlTx = Str9NotsTA1.InsSndS & SharedState.ToLongSafe(SndNoTx.Text, 0) & "','" & SharedState.FormatDateForSql(FltrDte12, "") & "','" & FltrDte12 & "','" & SharedState.ToDoubleSafe(MontTx.Text) & "','" & SharedState.ToLongSafe(AqarIDTx.Text, 0) & "','" & SqlEsc(Trim(AqarNamTx.Text)) & "','" & SharedState.ToLongSafe(ID_CTx.Text, 0) & "','" & SqlEsc(NotsTx.Text) & "','" & SqlEsc(PayTypCb.Text) & "','" & SqlEsc(BankTx.Text) & "')"
                Else
                    SqlTx = Str9NotsTA1.UpdtSndS1 & SharedState.ToLongSafe(SndNoTx.Text, 0) & "','" & SharedState.FormatDateForSql(FltrDte12, "") & "','" & FltrDte12 & "','" & SharedState.ToDoubleSafe(MontTx.Text) & "','" & SharedState.ToLongSafe(AqarIDTx.Text, 0) & "','" & SqlEsc(Trim(AqarNamTx.Text)) & "','" & SharedState.ToLongSafe(ID_CTx.Text, 0) & "','" & SqlEsc(NotsTx.Text) & "','" & SqlEsc(PayTypCb.Text) & "','" & SqlEsc(BankTx.Text) & "','" & SharedState.ToLongSafe(IDTx.Text, 0) & "')"
                End If
                Rslt = ClssSql.RunDml(SqlTx, False)
                ' A new row gets its Snd_ID here, before a commission voucher takes a later one, so
                ' Print is enabled and the next save updates rather than inserts.
                If Rslt = okTostr AndAlso SharedState.ToLongSafe(IDTx.Text, 0) < 1 Then IDTx.Text = ClssSql.GetInt(Str9NotsTA1.MaxIDsndS, False)
                ' A commission voucher takes the next number with the same date, property and
                ' tenant. For example, 120 gives 121. It is written only after the voucher itself
                ' was saved, so Rslt keeps a failure of the voucher's own statement.
                If srfamola > 0 AndAlso Rslt = okTostr Then
                    SqlTx = Str9NotsTA1.InsSndS & SharedState.ToLongSafe(SndNoTx.Text, 0) + 1 & "','" & SharedState.FormatDateForSql(FltrDte12, "") & "','" & FltrDte12 & "','" & SharedState.ToDoubleSafe(srfamola) & "','" & SharedState.ToLongSafe(AqarIDTx.Text, 0) & "','" & SqlEsc(Trim(AqarNamTx.Text)) & "','" & SharedState.ToLongSafe(ID_CTx.Text, 0) & "','" & SqlEsc(srfbynAmola) & "','','')"
                    Rslt = ClssSql.RunDml(SqlTx, False)
                End If

                ' Only on success is the row committed and the form switched to browse mode. The
                ' autocomplete lists are reloaded so a newly added tenant or property appears.
                If Rslt = okTostr Then
                    FormBS.EndEdit()
                    BTMstAjr(True, False)

                    Fill_SrchCustBros()
                End If
            Catch ex As Exception
                ' Exceptions are turned into Rslt, so the outer Finally reports them the same way
                ' as a failed statement.
                Rslt = ex.Message
            End Try
        Finally
            If Rslt <> okTostr Then
                MsgBox(Rslt, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, MainAqr.Text)
            End If

        End Try
    End Sub
    ''' <summary>
    ''' The caption tells edit from browse mode. Cancelling an edit on an empty list leaves nothing
    ''' to show, so the form closes.
    ''' </summary>
    Private Sub BExt_Click(sender As Object, e As EventArgs) Handles BExt.Click
        Try
            If BExt.Text = "إلغاء" Then
                FormBS.CancelEdit()
                BTMstAjr(True, False)
                If FormBS.Count = 0 Then Me.Close()
            Else
                Me.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, MainAqr.Text)

        End Try
    End Sub
    Private Sub BPrnt_Click(sender As Object, e As EventArgs) Handles BPrnt.Click
        Try
            ' A voucher without a saved ID cannot be printed, so the form only beeps.
            If SharedState.ToLongSafe(IDTx.Text, 0) < 1 Then
                Beep()
            Else
                ' The header: the voucher with its Snd_ID and its amount in words (the statement's parameter).
                Dim Rep As OleDbCommand = FrmRepV.VoucherReportAdapter().SelectCommand
                ' The report's single parameter is the amount in words. CDbl reads the formatted
                ' text, such as 1,500.00, back into a number.
                Rep.Parameters.Clear() : Rep.Parameters.AddWithValue("?", NumberWords.AmountInWords.ConvertToWords(CDbl(MontTx.Text)))
                ' The query text combines the current date-time string with the voucher's Snd_ID.
                ' The parameters are cleared after the report so the shared command is not left
                ' holding this one.
                Rep.CommandText = Str9NotsTA1.slctSndS & Now.ToString(SharedState.DateTimeFormat) & "' AND SndS.Snd_ID=" & SharedState.ToLongSafe(IDTx.Text, 0)
                SharedState.ShowReport("RepSndS", IDTx.Text, FrmRepV.ReportDataSet.SndS.TableName, "سند", Str9NotsTA1.SrchMnthSnd & SharedState.ToLongSafe(IDTx.Text, 0), FrmRepV.ReportDataSet.SndS, "DataSet1", False, "", Nothing)
                Rep.Parameters.Clear()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, MainAqr.Text)

        End Try
    End Sub
    ''' <summary>
    ''' Runs only in edit mode and only once the trimmed mobile has at least LastDigitsCount
    ''' characters. A found name longer than one character replaces the name box, and lookup errors
    ''' are ignored.
    ''' </summary>
    Private Sub MobilTx_Validated(sender As Object, e As EventArgs) Handles MobilTx.Validated
        Try
            If BSav.Enabled = True Then
                Dim MblSrt As String = Trim(MobilTx.Text)
                If MblSrt.Length >= SharedState.LastDigitsCount Then
                    MobilTx.Text = MblSrt
                    MblSrt = ClssSql.GetText(Str9NotsTA1.FndMstkrOnMobil & SqlEsc(MblSrt) & "'", False)
                    If MblSrt.Length > 1 Then NamTx.Text = MblSrt
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Reformats the amount to two decimals, for example 1500 becomes 1,500.00 in a culture that
    ''' groups with commas.
    ''' </summary>
    Private Sub MontTx_Validated(sender As Object, e As EventArgs) Handles MontTx.Validated
        On Error Resume Next
        MontTx.Text = FormatNumber(SharedState.ToDoubleSafe(MontTx.Text), 2)
    End Sub
    ''' <summary>
    ''' The amount box accepts digits plus a comma, and the voucher-number box accepts digits only.
    ''' </summary>
    Private Sub VoucherEntryForm_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        On Error Resume Next
        Select Case Me.ActiveControl.Name
            Case MontTx.Name
                SharedState.FilterNumericKey(e, ",")
            Case SndNoTx.Name
                SharedState.FilterNumericKey(e, "")
        End Select
    End Sub
    ''' <summary>
    ''' Enter moves to the next control, except in the notes box where it stays as typed. F2, F5,
    ''' F11 and Esc act as New, Save, Print and Exit.
    ''' </summary>
    Private Sub VoucherEntryForm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        On Error Resume Next
        Select Case e.KeyCode
            Case Keys.Enter
                If Me.ActiveControl.Name = NotsTx.Name Then Exit Sub
                e.SuppressKeyPress = True
                SendKeys.Send("{TAB}")
            Case Keys.F2
                BNew.PerformClick()
            Case Keys.F5
                BSav.PerformClick()
            Case Keys.F11
                BPrnt.PerformClick()
            Case Keys.Escape
                BExt.PerformClick()
        End Select
    End Sub
    ''' <summary>
    ''' The typed property name is kept and restored around replacing the property list, which is
    ''' reloaded for this tenant. A mobile is filled in only when the result is longer than 8
    ''' characters.
    ''' </summary>
    Private Sub NamTx_Validated(sender As Object, e As EventArgs) Handles NamTx.Validated
        Try
            If Trim(NamTx.Text).Length > 3 And BSav.Enabled = True Then
                Dim AqarNamA As String = AqarNamTx.Text
                Dim MblSrt As String = ClssSql.GetText(Str9NotsTA1.FndMstkrOnNam & SqlEsc(Trim(NamTx.Text)) & "'", False)
                If MblSrt.Length > 8 Then
                    MobilTx.Text = MblSrt
                End If
                SharedState.LoadAutoCompleteData(SharedState.QuoteIdentifier(Trim(NamTx.Text)))
                AqarNamTx.AutoCompleteCustomSource = SharedState.CodeSuggestions
                AqarNamTx.Text = AqarNamA
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' The new number is the largest saved number plus one, for example 119 gives 120. If that
    ''' lookup throws, the number falls back to 1.
    ''' </summary>
    Private Sub BNew_Click(sender As Object, e As EventArgs) Handles BNew.Click
        Try
            FormBS.AddNew()
            SndNoTx.Text = SharedState.ToLongSafe(ClssSql.GetText(Str9NotsTA1.MaxSndNo, False), 0) + 1
            DatDP.Value = Now
            MontTx.Focus()
            BTMstAjr(False, True)
        Catch ex As Exception
            SndNoTx.Text = 1
        End Try
    End Sub
    ''' <summary>
    ''' Reformats the amount whenever the current row changes, so moving between rows shows two
    ''' decimals.
    ''' </summary>
    Private Sub FormBS_CurrentChanged(sender As Object, e As EventArgs) Handles FormBS.CurrentChanged
        On Error Resume Next
        MontTx.Text = FormatNumber(SharedState.ToDoubleSafe(MontTx.Text), 2)
    End Sub

    ''' <summary>
    ''' Any payment type after the first shows the payment-details panel.
    ''' </summary>
    Private Sub PayTypCb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PayTypCb.SelectedIndexChanged
        On Error Resume Next
        If PayTypCb.SelectedIndex > 0 Then
            PnlSdad.Visible = True
        Else
            PnlSdad.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Applied after loading so that the caller's amount, notes, tenant and property override the
    ''' blank voucher. An amount also sets payment type index 1, and the mobile is looked up from
    ''' the name.
    ''' </summary>
    Private Sub VoucherEntryForm_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        If srfMont > 0 Then
            MontTx.Text = FormatNumber(srfMont, 2)
            NotsTx.Text = srfbyn
            PayTypCb.SelectedIndex = 1
        End If
        If srfNam.Length > 0 Then
            NamTx.Text = srfNam
            MobilTx.Text = ClssSql.GetText(Str9NotsTA1.FndMstkrOnNam & SqlEsc(Trim(NamTx.Text)) & "'", False)
        End If
        If srfTsnif.Length > 0 Then AqarNamTx.Text = srfTsnif

    End Sub

    <DllImport("user32.dll")> Private Shared Sub ReleaseCapture()
    End Sub

    <DllImport("user32.dll")> Private Shared Sub SendMessage(ByVal hWnd As IntPtr, ByVal Msg As Integer, ByVal wParam As Integer, ByVal lParam As Integer)
    End Sub
    ''' <summary>
    ''' Mouse capture is released first, then a message is sent to the form's own handle so that
    ''' dragging the title bar or the picture moves the window.
    ''' </summary>
    Private Sub TitlBar_MouseDown(sender As Object, e As MouseEventArgs) Handles titlForm.MouseDown, PictureBox1.MouseDown
        ReleaseCapture()
        SendMessage(Handle, &H112&, &HF012&, 0)
    End Sub

End Class
