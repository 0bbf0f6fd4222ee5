' Handlers on the Home form build report queries, format money fields, look up an owner's mobile
' number, switch the form between three contract modes and open a context menu from the contracts
' grid. The two report handlers set SQL text on the FrmRepV adapters from form fields and lookup
' queries. They then pass a query string and the viewer's Aqod_Dof table to
' SharedState.ShowReport. All SQL is built by string concatenation, so free text goes through
' SqlText and ids go through ToLongSafe. The grid handler stores the clicked row in RowIndx and
' idrow before it shows MenuStrip.
Imports App.Persistence
Imports NumberWords
Imports ResourceStrings

Partial Public Class Home
    Inherits Form

    ''' <summary>
    ''' Holds the query that BuildAndRunReport passes to ShowReport; it keeps that value after the
    ''' call returns.
    ''' </summary>
    Private QrToRep As String

    ''' <summary>
    ''' Doubles each apostrophe so the text can sit inside a single-quoted SQL literal, e.g. O'Hara
    ''' becomes O''Hara.
    ''' </summary>
    Private Shared Function SqlText(value As String) As String
        Return Replace(value, "'", "''")
    End Function

    ''' <summary>
    ''' The three FrmRepV adapter commands are set before ShowReport runs. Any exception from a
    ''' lookup or the report is shown in a message box, and then no report appears.
    ''' </summary>
    Private Sub BuildAndRunReport(sender As Object, e As EventArgs) Handles PrintAddMenuItem.Click
        Try
            ' Every text starts empty, so the deposit and remarks columns stay empty unless a
            ' deposit is entered.
            Dim AkdNo As String = "", MoagrNam As String = "", MalkNam As String = "", AqarNam As String = "", TminNam As String = "", AmelNam As String = "",
               StartEgar As String = "", EndEgar As String = "", MontEgar As String = "", PaymentPeriodEgar As String = "", TaminMont As String = "", Remarks As String = "", SubFilter As String = "", TypAkd As String = TypCB.Text

            AkdNo = AkdNoTx.Text
            ' The monthly amount goes into the report in words, not as digits, between two fixed
            ' table strings.
            MoagrNam = StringTable.GetString(10322) & AmountInWords.ConvertToWords(SharedState.ToDoubleSafe(MonteDG.Text)) & StringTable.GetString(76070)
            ' This lookup and the three after it use the IdATLabel id; the four from StartEgar
            ' onward use the IdMTLabel id. A non-numeric label gives 0, and the lookup runs with
            ' that 0.
            MalkNam = CurrentQuery.GetText(StringTable.GetString(76076) & SharedState.ToLongSafe(IdATLabel.Text, 0), False)
            AmelNam = CurrentQuery.GetText(StringTable.GetString(76154) & SharedState.ToLongSafe(IdATLabel.Text, 0), False)
            '********************************************************************************************
            AqarNam = CurrentQuery.GetText(StringTable.GetString(76232) & SharedState.ToLongSafe(IdATLabel.Text, 0), False)
            TminNam = CurrentQuery.GetText(StringTable.GetString(76314) & SharedState.ToLongSafe(IdATLabel.Text, 0), False)
            StartEgar = CurrentQuery.GetText(StringTable.GetString(76076) & SharedState.ToLongSafe(IdMTLabel.Text, 0), False)
            EndEgar = CurrentQuery.GetText(StringTable.GetString(76154) & SharedState.ToLongSafe(IdMTLabel.Text, 0), False)
            MontEgar = CurrentQuery.GetText(StringTable.GetString(76232) & SharedState.ToLongSafe(IdMTLabel.Text, 0), False)
            PaymentPeriodEgar = CurrentQuery.GetText(StringTable.GetString(76314) & SharedState.ToLongSafe(IdMTLabel.Text, 0), False)

            ' The deposit texts are filled only for a positive amount, formatted to two decimals;
            ' e.g. 1500 gives 1,500.00 under a culture that uses comma grouping.
            If SharedState.ToDoubleSafe(TaminMontTx.Text) > 0 Then
                TaminMont = StringTable.GetString(10322) & FormatNumber(SharedState.ToDoubleSafe(TaminMontTx.Text), 2) & StringTable.GetString(5170) & SharedState.CurrencySymbol & StringTable.GetString(76070)
                ' Unlike TaminMont, the middle text comes from the local ini setting, with a table
                ' string as its default.
                Remarks = StringTable.GetString(10322) & FormatNumber(SharedState.ToDoubleSafe(TaminMontTx.Text), 2) & StringTable.GetString(5170) & SharedState.LocalIni.GetString(StringTable.GetString(58362), StringTable.GetString(76394), StringTable.GetString(76412)) & StringTable.GetString(76070)
            End If
            '******************************************************************************************* 
            If CurrentQuery.GetInt(StringTable.GetString(76422) & SqlText(TypCB.Text) & StringTable.GetString(39678), False) < 1 Then TypAkd = StringTable.GetString(76508)
            ' The contract date comes from DatDb and the print date from the calendar-aware
            ' formatter; each text value is escaped by SqlText before it is joined in.
            My.Forms.FrmRepV.MainAdapter().SelectCommand.CommandText = StringTable.GetString(76526) & DatDb.Value.ToString(SharedState.ShortDateFormat) & StringTable.GetString(45316) & SharedState.FormatDateWithCalendar(Now, SharedState.ShortDateFormat) & StringTable.GetString(76568) & SqlText(AkdNo) & StringTable.GetString(45342) & SqlText(MoagrNam) & StringTable.GetString(45372) & SqlText(MalkNam) & StringTable.GetString(45402) & SqlText(AqarNam) & StringTable.GetString(45432) & SqlText(TminNam) & StringTable.GetString(45462) & SqlText(StartEgar) & StringTable.GetString(45490) & SqlText(EndEgar) & StringTable.GetString(45520) & SqlText(MontEgar) & StringTable.GetString(45550) & SqlText(PaymentPeriodEgar) & StringTable.GetString(45580) & SqlText(AmelNam) & StringTable.GetString(45610) & SqlText(TaminMont) & StringTable.GetString(45642) & SqlText(Remarks) & StringTable.GetString(76596) & SqlText(ZydaNsbaTx.Text) & StringTable.GetString(76628)
            ' The id comes from IdLabel, or 0 when the label is not numeric.
            My.Forms.FrmRepV.GetDataAdapter().SelectCommand.CommandText = StringTable.GetString(76680) & SharedState.ToLongSafe(IdLabel.Text, 0)
            ' TypAkd is TypCB's text unless the count query on that text returned less than 1, in
            ' which case a fixed table string is used.
            My.Forms.FrmRepV.DetailsAdapter().SelectCommand.CommandText = StringTable.GetString(76756) & SqlText(TypAkd) & StringTable.GetString(76838) & SharedState.ToLongSafe(CStr(TypeComboBox.SelectedIndex), 0)

            ' taxLine defaults to "0" so the query always has a value in that place; with
            ' TaxPercent 15, the fixed text gets 15 inserted twice.
            Dim taxLine As String = CStr(0)
            If SharedState.TaxPercent > 0 Then taxLine = StringTable.GetString(76870) & SharedState.TaxPercent & StringTable.GetString(76906) & SharedState.TaxPercent
            QrToRep = StringTable.GetString(76918) & taxLine & StringTable.GetString(76960) & SharedState.ToLongSafe(IdLabel.Text, 0) & StringTable.GetString(77038)
            ' SubFilter is non-empty only for sublease modes (type index above 0), which changes
            ' the report argument built below.
            If TypeComboBox.SelectedIndex > 0 Then SubFilter = StringTable.GetString(77072)

            SharedState.ShowReport(StringTable.GetString(68160), AkdNoTx.Text, StringTable.GetString(12808), StringTable.GetString(77078) & SubFilter & StringTable.GetString(45726), QrToRep, My.Forms.FrmRepV.ReportDataSet().Aqod_Dof, StringTable.GetString(254), False, "", Nothing)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqr.Text)
        End Try
    End Sub
    '****************************************************************************************************
    Private Sub RunSearchReport(sender As Object, e As EventArgs) Handles PrntDitls.Click
        Try
            ' Only the main adapter is set here; the search boxes go in as typed, and only the
            ' property and contract number are trimmed.
            My.Forms.FrmRepV.MainAdapter().SelectCommand.CommandText = StringTable.GetString(76526) & Now.ToString(SharedState.ShortDateFormat) & StringTable.GetString(45316) & SqlText(Trim(AqarNamTx.Text)) & StringTable.GetString(45342) & SqlText(MalkNamTx.Text) & StringTable.GetString(45372) & SqlText(AmelNamTx.Text) & StringTable.GetString(45402) & SqlText(StartEgarTx.Text) & StringTable.GetString(45432) & SqlText(EndEgarTx.Text) & StringTable.GetString(45462) & SqlText(Trim(AkdNoTx.Text)) & StringTable.GetString(45490) & SqlText(MonteDG.Text) & StringTable.GetString(45520) & SqlText(NotsTx.Text) & StringTable.GetString(77098)
            ' The query handed to ShowReport is built from IdLabel alone, not from QrToRep.
            SharedState.ShowReport(StringTable.GetString(59632), IdLabel.Text, StringTable.GetString(12808), StringTable.GetString(77148), StringTable.GetString(77190) & SharedState.ToLongSafe(IdLabel.Text, 0), My.Forms.FrmRepV.ReportDataSet().Aqod_Dof, StringTable.GetString(40222), False, StringTable.GetString(75660), Nothing)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqr.Text)
        End Try

    End Sub
    ''' <summary>
    ''' Runs only while editing and when the trimmed owner name is longer than three characters, so
    ''' "Ali" is skipped. Any exception is swallowed and the fields keep their values.
    ''' </summary>
    Private Sub LookupMobileNumber(sender As Object, e As EventArgs) Handles MalkNamTx.Validated
        Try
            If Trim(MalkNamTx.Text).Length > 3 And SaveButton.Enabled = True Then

                ' Both lookups match on the trimmed, escaped owner name.
                Dim MalkMobil As String = CurrentQuery.GetText(StringTable.GetString(48558) & SqlText(Trim(MalkNamTx.Text)) & StringTable.GetString(39678), False)

                ' IdMTLabel gets the owner id, or 0 when the lookup gives nothing numeric;
                ' BuildAndRunReport later reads this id.
                IdMTLabel.Text = SharedState.ToLongSafe(CStr(CurrentQuery.GetInt(StringTable.GetString(70524) & SqlText(Trim(MalkNamTx.Text)) & StringTable.GetString(39678), False)), 0)
                ' Only a result longer than eight characters replaces the mobile box, so an empty
                ' or short result keeps the existing number.
                If MalkMobil.Length > 8 Then MalkMobilTx.Text = MalkMobil

            End If
        Catch ex As Exception

        End Try
    End Sub
    '****************************************************************************************************
    Private Sub FilterKeyPress(sender As Object, e As KeyPressEventArgs)
        On Error Resume Next
        ' Chooses by the active control, not the sender. The money boxes get mode "I" and return
        ' at once. Every other control, including the three name boxes, falls through to the call
        ' with an empty mode.
        Select Case Me.ActiveControl.Name
            Case "AqarNamTx", "AmelNamTx", "MalkNamTx"
            Case "TaminMontTx", "PricEgarTx", "MontEgarTx"
                SharedState.FilterNumericKey(e, "I")
                Exit Sub
        End Select
        SharedState.FilterNumericKey(e, "")
    End Sub

    Private Sub FormatPriceField(sender As Object, e As EventArgs) Handles PricEgarTx.Validated
        On Error Resume Next
        ' Rewrites the price as two-decimal text so the shown value matches the format used when a
        ' record is loaded.
        PricEgarTx.Text = FormatNumber(SharedState.ToDoubleSafe(PricEgarTx.Text), 2)
    End Sub

    Private Sub FormatDepositField(sender As Object, e As EventArgs) Handles TaminMontTx.Validated
        On Error Resume Next
        ' Same two-decimal rewrite as for the price box, applied to the deposit.
        TaminMontTx.Text = FormatNumber(SharedState.ToDoubleSafe(TaminMontTx.Text), 2)
    End Sub

    '*************************************************************************************************************************************************
    Private Sub RestoreFormState(sender As Object, e As EventArgs) Handles MainBindingSource.CurrentChanged
        On Error Resume Next
        ' Selecting the record's stored type index fires OnTypeChanged, which reapplies the mode
        ' for that record. If the record has no usable value, errors are skipped and the two money
        ' fields are still reformatted.
        Dim typeIndex = SharedState.ToLongSafe(MainBindingSource.Current(StringTable.GetString(13320)).ToString, False)
        TypeComboBox.SelectedIndex = typeIndex

        PricEgarTx.Text = FormatNumber(SharedState.ToDoubleSafe(PricEgarTx.Text), 2)
        TaminMontTx.Text = FormatNumber(SharedState.ToDoubleSafe(TaminMontTx.Text), 2)

    End Sub
    ''' <summary>
    ''' OnTypeChanged always passes showMain and showSub as opposites, so the main-lease and
    ''' sublease controls swap visibility.
    ''' </summary>
    Private Sub ApplyMode(ownerText As String, partyText As String, showMain As Boolean, showSub As Boolean)
        MoagrCB.Text = ownerText
        AmelNamLb.Text = StringTable.GetString(77420) & partyText
        SelectionGroupBox.Visible = showSub
        TL1.Enabled = showMain
        TL2.Enabled = showMain
        TL3.Enabled = showMain
        Aqod_DofDGV.Columns(StringTable.GetString(14202)).Visible = showMain
        DatToP.Visible = showMain
        Aqod_DofDGV.Columns(StringTable.GetString(14308)).Visible = showSub
        WsfTextBox.Visible = showSub
    End Sub

    ''' <summary>
    ''' Three combos share this handler, but only TypeComboBox's index is read. An index outside 0
    ''' to 2, such as -1 with no selection, leaves the form unchanged. Modes 1 and 2 differ only in
    ''' the owner label text.
    ''' </summary>
    Private Sub OnTypeChanged(sender As Object, e As EventArgs) Handles TypeComboBox.SelectedIndexChanged, TabqCB.SelectedIndexChanged, TypCB.SelectedIndexChanged
        On Error Resume Next
        If TypeComboBox.SelectedIndex = 0 Then
            ApplyMode("المؤجرالاصلي", "مستأجر", True, False)

        ElseIf TypeComboBox.SelectedIndex = 1 Then
            ApplyMode("المؤجرالاصلي", "مستأجر من الباطن", False, True)
        ElseIf TypeComboBox.SelectedIndex = 2 Then
            ApplyMode("المؤجر من الباطن", "مستأجر من الباطن", False, True)

        End If
    End Sub
    ''' <summary>
    ''' Runs on Shown, after the controls exist. When BtnEdt is set, it enters edit mode first, then
    ''' ticks MoagrCB, then clicks AmelBros.
    ''' </summary>
    Private Sub OnFormLoaded(sender As Object, e As EventArgs) Handles MyBase.Shown
        LoadAutoCompleteSources()

        If BtnEdt = True Then
            EditButton.PerformClick()
            MoagrCB.Checked = True
            AmelBros.PerformClick()
        End If
    End Sub

    Private Sub OnGridCellMouseUp(sender As Object, e As DataGridViewCellMouseEventArgs) Handles Aqod_DofDGV.CellMouseUp
        Try
            ' Acts only on a left click outside editing. The row test skips the header row (-1)
            ' and the first column (0).
            If e.Button = MouseButtons.Left And SaveButton.Enabled = False Then


                If e.RowIndex >= 0 And e.ColumnIndex > 0 Then
                    RowIndx = e.RowIndex
                    idrow = SharedState.ToLongSafe(Aqod_DofDGV(StringTable.GetString(1856), RowIndx).Value.ToString, 0)

                    ' A zero in this column shows SadadF, a nonzero value hides it, and SadadP's
                    ' caption changes to match.
                    If SharedState.ToLongSafe(CStr(Aqod_DofDGV(StringTable.GetString(14346), RowIndx).Value), 0) = 0 Then
                        SadadF.Visible = True
                        SadadP.Text = StringTable.GetString(3372)
                    Else
                        SadadF.Visible = False
                        SadadP.Text = StringTable.GetString(77508)
                    End If

                    ' SandK is hidden only when this column is positive and the second column is
                    ' zero. In both branches the menu is shown at the grid location and then at
                    ' the cursor.
                    If SharedState.ToLongSafe(CStr(Aqod_DofDGV(StringTable.GetString(14346), RowIndx).Value), 0) > 0 And SharedState.ToLongSafe(CStr(Aqod_DofDGV(StringTable.GetString(14234), RowIndx).Value), 0) = 0 Then
                        SandK.Visible = False
                        MenuStrip.Show(Aqod_DofDGV, e.Location)

                        MenuStrip.Show(Cursor.Position)
                    Else
                        SandK.Visible = True
                        MenuStrip.Show(Aqod_DofDGV, e.Location)

                        MenuStrip.Show(Cursor.Position)
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqr.Text)

        End Try
    End Sub
End Class
