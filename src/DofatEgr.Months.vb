' Month-by-month browsing for this form: a query over a sixty-year window fills a panel with one
' button per row, and clicking a button sets both date pickers to that row's range, reloads the
' records through DofatFill and hides the panel. ButBack shows the panel again and rebuilds the
' buttons, and the month-year picker offers a second path into the same reload. Bill reads two
' integers for the current client and passes them to ProcessSaleRows.
Imports System.Globalization
Imports App.Persistence
Imports ResourceStrings

Partial Public Class DofatEgr
    Inherits Form

    Private Sub Bill_Click(e As Object, m As EventArgs) Handles Bill.Click
        Try
            Dim y, m1 As Integer
            ' Both lookups append the same field of the current client row, converted with
            ' ToLongSafe with 0 as the fallback, to different table strings.
            y = _query.GetInt(StringTable.GetString(61506) & CStr(ToLongSafe(CStr(GetClientBindingSource().Current(StringTable.GetString(14122))), 0)), False)
            m1 = _query.GetInt(StringTable.GetString(61588) & CStr(ToLongSafe(CStr(GetClientBindingSource().Current(StringTable.GetString(14122))), 0)), False)
            ProcessSaleRows(DofatDGV, "", "", m1, y, True)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    Private Sub DataCheckBox_CheckedChanged(e As Object, m As EventArgs) Handles DataCheckBox.CheckedChanged
        ' Both pickers are enabled or disabled together, following the checkbox.
        DofatDP.Enabled = DataCheckBox.Checked
        DofatDPMn.Enabled = DataCheckBox.Checked
    End Sub

    Private Sub Bsum_Click(e As Object, m As EventArgs) Handles Bsum.Click
        On Error Resume Next
        ' The Tag is set before PerformClick runs BFind's handler synchronously. On Error Resume
        ' Next means the Tag is still reset afterwards even if that handler throws.
        BFind.Tag = StringTable.GetString(60314)
        BFind.PerformClick()
        BFind.Tag = StringTable.GetString(516)
    End Sub

    Private Sub TSMyy_Click(e As Object, m As EventArgs) Handles SixthMenuItem.Click
        ApplyDateRange(0, StringTable.GetString(40092))
    End Sub

    Private Sub ButBack_Click(e As Object, m As EventArgs) Handles ButBack.Click
        FlowPanel.Visible = True
        LoadMonthButtons()
    End Sub

    Private Sub MonthButton_Click(e As Object, m As EventArgs)
        Dim b As Button = TryCast(e, Button)
        Dim d1 As Date = CDate(b.Tag.ToString)
        ' d2 is the day before d1 advanced by one interval, so the range ends on an inclusive last
        ' day.
        Dim d2 As Date = DateAdd(StringTable.GetString(61486), 1, d1).AddDays(-1)
        DofatDPMn.Value = StringTable.GetString(61478) & d1.ToString(StringTable.GetString(61670))
        DofatDP.Value = DateAdd(StringTable.GetString(61486), 1, DofatDPMn.Value).AddDays(-1)
        GBox.Text = StringTable.GetString(61690) & d1.ToString(StringTable.GetString(4712)) & StringTable.GetString(61748) & d1.ToString(StringTable.GetString(61758)) & StringTable.GetString(52946) & d2.ToString(StringTable.GetString(61758)) & StringTable.GetString(61782)
        ' The range filter is built from d1 and d2, and the panel is hidden only after DofatFill
        ' has reloaded the records.
        DofatFill(StringTable.GetString(60270) & FormatDateForReport(d1) & StringTable.GetString(53026) & FormatDateForReport(d2) & StringTable.GetString(38514), False)
        FlowPanel.Visible = False
    End Sub

    Private Sub MonthYearPicker1_ValueChanged(e As Object, m As EventArgs) Handles MonthYearPicker1.ValueChanged
        Try
            ' The rebuilt date is stored as a String by implicit conversion. Mid then drops its
            ' first two characters before the text is prefixed and converted back to a Date.
            Dim b As String = New Date(MonthYearPicker1.Value.Year(), MonthYearPicker1.Value.Month(), MonthYearPicker1.Value.Day(), New GregorianCalendar())
            DofatDPMn.Value = StringTable.GetString(61478) & Mid(b, 3)
            DofatDP.Value = DateAdd(StringTable.GetString(61486), 1, DofatDPMn.Value).AddDays(-1)
            GBox.Text = StringTable.GetString(61690) & DofatDPMn.Value.ToString(StringTable.GetString(4712))
            DofatFill(StringTable.GetString(60270) & FormatDateForReport(DofatDPMn.Value) & StringTable.GetString(53026) & FormatDateForReport(DofatDP.Value) & StringTable.GetString(38514), False)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    Private Sub LoadMonthButtons()
        On Error Resume Next
        ' The window runs from 1 January thirty years ago to 31 December thirty years ahead.
        Dim d1 As Date = New Date(Now.Year - 30, 1, 1)
        Dim d2 As Date = New Date(Now.Year + 30, 12, 31)
        Dim s As String = StringTable.GetString(61792) & FormatDateForReport(d1) & StringTable.GetString(53026) & FormatDateForReport(d2) & StringTable.GetString(38514)
        ' The query text is also kept in the shared _activeFilterText field.
        _activeFilterText = StringTable.GetString(61874) & s & StringTable.GetString(62174)
        Dim Cmd As New OleDb.OleDbCommand(_activeFilterText, AccessConnection)
        AccessConnection.Open()
        Dim R As OleDb.OleDbDataReader = Cmd.ExecuteReader
        ' Existing buttons are cleared first, so repeated ButBack clicks do not stack duplicates.
        FlowPanel.Controls.Clear()
        Dim bc As Integer = 0
        While R IsNot Nothing AndAlso R.Read
            bc += 1
            Dim btn As New Button
            btn.Name = StringTable.GetString(44102) & CStr(bc)
            ' MonthButton_Click reads this Tag back with CDate. Column 2 appears in the button
            ' text formatted with no decimals.
            btn.Tag = R.GetDateTime(0)
            btn.Text = R.GetDateTime(0).ToString(StringTable.GetString(62472)) & StringTable.GetString(35008) & FormatNumber(R.GetValue(2).ToString, 0)
            btn.FlatStyle = FlatStyle.Flat
            btn.Font = New Font(StringTable.GetString(1478), 10)
            btn.ForeColor = Color.White
            ' Each channel is 0 to 126, so the backgrounds stay dark behind the white text.
            btn.BackColor = Color.FromArgb(_random.Next(127), _random.Next(127), _random.Next(127))
            btn.Size = New Size(145, 50)
            btn.UseVisualStyleBackColor = True
            ' The buttons are created at runtime, so their click handler is attached here.
            AddHandler btn.Click, AddressOf MonthButton_Click
            FlowPanel.Controls.Add(btn)
        End While

        ' Because of On Error Resume Next, this Close is still reached after a failed read.
        AccessConnection.Close()
    End Sub

End Class
