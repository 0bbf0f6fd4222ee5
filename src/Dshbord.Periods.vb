' Fills the dashboard's period summary: a date range is chosen, the date pickers and title are
' set, and one query's rows are split by a kind column into the _N and _B labels, which are then
' summed and differenced. Each period menu handler only computes day offsets from today and passes
' them to LoadPeriodTotals along with its own text as the caption. Derived totals are parsed back
' from label text, so the per-kind labels must be filled before the sums. Two ToolStrip handlers
' write the clicked item's Name into the local ini file.
Imports App.Persistence.SharedState
Imports ResourceStrings

Partial Public Class Dshbord
    Inherits Form

    ''' <summary>
    ''' daysFrom and daysTo are day offsets from today and are used only when mode is empty. The two
    ''' known mode strings compute the range from the month start instead. Any other mode leaves
    ''' both pickers unchanged, so the query runs on the previous range.
    ''' </summary>
    Private Sub LoadPeriodTotals(daysFrom As Integer, daysTo As Integer, caption As String, Optional mode As String = "")
        Try
            Dim whereClause As String
            Dim table As DataTable
            If mode = "" Then
                DatTpMn.Value = Today.AddDays(daysFrom)
                DatTpTo.Value = Today.AddDays(daysTo)
            ElseIf mode = StringTable.GetString(40084) Then
                Dim firstDay As New Date(Today.Year, Today.Month, 1)
                DatTpMn.Value = firstDay
                DatTpTo.Value = Today.AddDays(daysTo)
            ElseIf mode = StringTable.GetString(55492) Then
                ' For example, on 15 March the range runs from 1 February to the last day of
                ' February, because it is built from the first day of the current month.
                Dim monthStart As New Date(Today.Year, Today.Month, 1)
                DatTpMn.Value = monthStart.AddMonths(-1)
                DatTpTo.Value = monthStart.AddDays(-1)
            End If
            Titl_S.Text = StringTable.GetString(55502) & CStr(DatTpMn.Value) & StringTable.GetString(52946) & CStr(DatTpTo.Value) & StringTable.GetString(55582) & caption
            ' All labels are reset to 0 first, so they show zero when the query returns no rows or
            ' no matching kind.
            Kbd_N.Text = 0
            Srf_N.Text = 0
            Kbd_B.Text = 0
            Srf_B.Text = 0
            KeyboardLabel.Text = 0
            SurfaceLabel.Text = 0
            ResultDataLabel.Text = 0
            Rsd_N.Text = 0
            Rsd_B.Text = 0

            ' Both bounds are read back from the pickers, so they reflect whichever branch above
            ' set them.
            whereClause = StringTable.GetString(55596) & FormatDateForReport(CStr(DatTpMn.Value)) & StringTable.GetString(53026) & FormatDateForReport(CStr(DatTpTo.Value)) & StringTable.GetString(38514)
            SQlTxt = StringTable.GetString(55640) & whereClause & StringTable.GetString(55830)
            table = _classQuery.RunQuery(SQlTxt, False)
            If table.Rows.Count >= 1 Then
                For Each row As DataRow In table.Rows
                    Dim kind As String = row(StringTable.GetString(14318)).ToString
                    ' Rows whose kind matches neither string are skipped. If two rows share a
                    ' kind, the later row overwrites the earlier one.
                    If kind = StringTable.GetString(52080) Then
                        Kbd_N.Text = FormatNumberSafe(row(StringTable.GetString(31934)).ToString, 0)
                        Srf_N.Text = FormatNumberSafe(row(StringTable.GetString(31944)).ToString, 0)
                    ElseIf kind = StringTable.GetString(52092) Then
                        Kbd_B.Text = FormatNumberSafe(row(StringTable.GetString(31934)).ToString, 0)
                        Srf_B.Text = FormatNumberSafe(row(StringTable.GetString(31944)).ToString, 0)
                    End If
                Next
                KeyboardLabel.Text = FormatNumberSafe(ToDoubleSafe(Kbd_N.Text) + ToDoubleSafe(Kbd_B.Text), 0)
                SurfaceLabel.Text = FormatNumberSafe(ToDoubleSafe(Srf_N.Text) + ToDoubleSafe(Srf_B.Text), 0)
                ResultDataLabel.Text = FormatNumberSafe(KeyboardLabel.Text - SurfaceLabel.Text, 0)
                Rsd_N.Text = FormatNumberSafe(ToDoubleSafe(Kbd_N.Text) - ToDoubleSafe(Srf_N.Text), 0)
                Rsd_B.Text = FormatNumberSafe(ToDoubleSafe(Kbd_B.Text) - ToDoubleSafe(Srf_B.Text), 0)
            End If
            ' These counts are fetched whether or not the period query returned rows.
            NkdyCPB.Text = FormatNumberSafe(_classQuery.GetInt(StringTable.GetString(55866), False), 0)
            BnkCPB.Text = FormatNumberSafe(_classQuery.GetInt(StringTable.GetString(55990), False), 0)
            EjarLb.Text = _classQuery.GetInt(StringTable.GetString(56114), False)
            EjarMLb.Text = _classQuery.GetInt(StringTable.GetString(56206), False)
            EjarNLb.Text = _classQuery.GetInt(StringTable.GetString(56332), False)
            BeaLb.Text = _classQuery.GetInt(StringTable.GetString(56460), False)
            BeaMLb.Text = _classQuery.GetInt(StringTable.GetString(56552), False)
            BeaNLb.Text = _classQuery.GetInt(StringTable.GetString(56678), False)
        Catch ex As Exception
            ' On any exception the labels keep whatever values were set before the failure.
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqr.Text)
        End Try
    End Sub

    Private Sub MenuItem0_Click(sender As Object, e As System.EventArgs) Handles MenuItem0.Click
        LoadPeriodTotals(0, 0, MenuItem0.Text, "")
    End Sub
    Private Sub MenuItemP1_Click(sender As Object, e As System.EventArgs) Handles MenuItemP1.Click
        LoadPeriodTotals(-1, -1, MenuItemP1.Text, "")
    End Sub
    Private Sub MenuItem7_Click(sender As Object, e As System.EventArgs) Handles MenuItem7.Click
        LoadPeriodTotals(-7, 0, MenuItem7.Text, "")
    End Sub
    Private Sub MenuItem14_Click(sender As Object, e As System.EventArgs) Handles MenuItem14.Click
        LoadPeriodTotals(-14, 0, MenuItem14.Text, "")
    End Sub
    Private Sub MenuItem30_Click(sender As Object, e As System.EventArgs) Handles MenuItem30.Click
        LoadPeriodTotals(-30, 0, MenuItem30.Text, "")
    End Sub
    Private Sub MenuItemWindow_Click(sender As Object, e As System.EventArgs) Handles MenuItemWindow.Click
        ' Because DayOfWeek counts Sunday as 0, a Wednesday gives -3, so the range starts on the
        ' latest Sunday.
        LoadPeriodTotals(-Now.DayOfWeek, 0, MenuItemWindow.Text, "")
    End Sub
    Private Sub MenuItemPw_Click(sender As Object, e As System.EventArgs) Handles MenuItemPw.Click
        ' On a Wednesday this gives -10 to -4, which is the full Sunday-to-Saturday week before
        ' the current one.
        LoadPeriodTotals((-Now.DayOfWeek) - 7, (-Now.DayOfWeek) - 1, MenuItemPw.Text, "")
    End Sub
    Private Sub MenuItemMm_Click(sender As Object, e As System.EventArgs) Handles MenuItemMm.Click
        LoadPeriodTotals(0, 0, MenuItemMm.Text, StringTable.GetString(40084))
    End Sub
    Private Sub MenuItemPmm_Click(sender As Object, e As System.EventArgs) Handles MenuItemPmm.Click
        LoadPeriodTotals(0, 0, MenuItemPmm.Text, StringTable.GetString(55492))
    End Sub
    Private Sub MenuItemYy_Click(sender As Object, e As System.EventArgs) Handles MenuItemYy.Click
        ' With DayOfYear 40, the offset is -39, which starts the range on 1 January.
        LoadPeriodTotals(-Now.DayOfYear + 1, 0, MenuItemYy.Text, "")
    End Sub
    Private Sub PeriodMenu_ItemClicked(sender As Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs)
        ' Stores the clicked item's Name under a section and key taken from the string table.
        LocalIni.WriteString(StringTable.GetString(52842), StringTable.GetString(56806), e.ClickedItem.Name)
    End Sub
    Private Sub BFind_Click(sender As Object, e As System.EventArgs) Handles BFind.Click
        Try
            ' The period is loaded before the charts, so the pickers hold the year-to-date range
            ' when LoadCharts runs.
            LoadPeriodTotals(-Now.DayOfYear + 1, 0, MenuItemYy.Text, StringTable.GetString(56828))
            LoadCharts(3, StringTable.GetString(55472))
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqr.Text)
        End Try
    End Sub
    Private Sub SecondMenu_ItemClicked(sender As Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs)
        ' Uses the same section as PeriodMenu_ItemClicked but a different key.
        LocalIni.WriteString(StringTable.GetString(52842), StringTable.GetString(56842), e.ClickedItem.Name)
    End Sub
End Class
