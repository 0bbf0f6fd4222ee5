Imports System.Data.SqlClient
Imports App.Persistence

Partial Public Class AkdEgar
    Inherits System.Windows.Forms.Form

    Private Sub ApplyDateFilter(ByVal days As Integer, Optional ByVal mode As String = "")
        Try
            Dim Yr As String = ""
            If Not DataCheckBox.Checked Then
                DataCheckBox.Checked = True
            End If
            CodeDatePicker.Value = Today.AddDays(days)
            Dim TS As String
            If mode = "mo" Then
                Dim Y As New Date(Today.Year, Today.Month, 1)
                Y = Y.AddMonths(1)
                CodeDatePicker.Value = Y.AddDays(-1)
            ElseIf mode = "yo" Then
                Dim Y As New Date(Today.Year, 1, 1)
                Y = Y.AddYears(1)
                CodeDatePicker.Value = Y.AddDays(-1)
            End If
            TS = "Where Khadam.DateUpdateEgar='" & SharedState.FormatDateForReport(CStr(CodeDatePicker.Value)) & "'"
            If mode = "egarz" Then
                Yr = mode
                TS = ""
            End If
            LoadRecords(TS, Yr)
        Catch p As Exception
            MsgBox(p.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqr.Text)
        End Try
    End Sub

    Private Sub OnTodayClick(ByVal sender As Object, ByVal e As EventArgs) Handles OpenMenuItem.Click
        ApplyDateFilter(0, "")
    End Sub

    Private Sub OnLastWeekClick(ByVal sender As Object, ByVal e As EventArgs) Handles SaveMenuItem.Click
        ApplyDateFilter(7, "")
    End Sub

    Private Sub OnLastTwoWeeksClick(ByVal sender As Object, ByVal e As EventArgs) Handles PrintMenuItem.Click
        ApplyDateFilter(14, "")
    End Sub

    Private Sub OnLastMonthClick(ByVal sender As Object, ByVal e As EventArgs) Handles ExportMenuItem.Click
        ApplyDateFilter(30, "")
    End Sub

    Private Sub OnThisMonthClick(ByVal sender As Object, ByVal e As EventArgs) Handles SearchMenuItem.Click
        ApplyDateFilter(0, "mo")
    End Sub

    Private Sub OnThisYearClick(ByVal sender As Object, ByVal e As EventArgs) Handles HelpMenuItem.Click
        ApplyDateFilter(0, "yo")
    End Sub

    Private Sub OnCustomRangeClick(ByVal sender As Object, ByVal e As EventArgs) Handles ReportMenuItem.Click
        ApplyDateFilter(0, "egarz")
    End Sub

    Private Sub OnSearchClick(ByVal sender As Object, ByVal e As EventArgs) Handles PrintButton.Click

        Try
            My.Forms.FrmRepV.GetHeaderAdapter().SelectCommand.CommandText = "SELECT [UserFinalView].* FROM [UserFinalView] " & GBox.Text & ""
            SharedState.ShowReport(My.Resources.AYFXAYAEQRAYFAYFAYFAYFJXX, 0, My.Forms.FrmRepV.GetReportDataSet().AkodEgar.TableName, "Egar", _savedFilter, My.Forms.FrmRepV.GetReportDataSet().AkodEgar, My.Resources.SGMGNGMTFGMNTFFNAZMBGSNJ, True, GetContractBindingSource().Sort, Nothing)
        Catch p As Exception
            MsgBox(p.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqr.Text)
        End Try

    End Sub

    Private Sub OnNameTextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NameTextBox.Validated

        Try
            SharedState.LoadAutoCompleteData(SharedState.QuoteIdentifier(Trim(NameTextBox.Text)))
            TsnifTx.AutoCompleteCustomSource = SharedState.CodeSuggestions
        Catch aa As Exception
            Beep()
        End Try

    End Sub

    Private Sub OnDateCheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles DataCheckBox.CheckedChanged
        If DataCheckBox.Checked Then
            CodeDatePicker.Enabled = True
        Else
            CodeDatePicker.Enabled = False
        End If
    End Sub

    Private Sub OnResetClick(ByVal sender As Object, ByVal e As EventArgs) Handles TSMAll.Click
        DataCheckBox.Checked = False
        SearchBox.Text = ""
        TypeComboBox.SelectedIndex = 0
        NameTextBox.Text = ""
        TsnifTx.Text = ""
        Mont1.Text = ""
        Mont2.Text = ""
        BFind.PerformClick()
    End Sub
End Class
