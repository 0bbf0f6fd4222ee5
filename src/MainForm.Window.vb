Imports System.Data.OleDb
Imports App.Persistence
Imports App.ImageAssets
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents Command17 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Command18 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Command19 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Command20 As System.Data.OleDb.OleDbCommand

    Private Sub LoadAutoCompleteSources()
        SharedState.LoadAutoCompleteData(SharedState.BuildSelectClause("", ""))
        NameTextBox.AutoCompleteCustomSource = SharedState.CodeSuggestions
        SharedState.LoadAutoCompleteData(SharedState.QuoteIdentifier(Trim(NameTextBox.Text)))
        TsnifTx.AutoCompleteCustomSource = SharedState.CodeSuggestions
    End Sub
    Private Sub UpdateAutoComplete(ByVal e As Object, ByVal m As System.EventArgs) Handles NameTextBox.Validated
        Try
            SharedState.LoadAutoCompleteData(SharedState.QuoteIdentifier(Trim(NameTextBox.Text)))
            TsnifTx.AutoCompleteCustomSource = SharedState.CodeSuggestions
        Catch ex As Exception
            Beep()
        End Try
    End Sub
    Private Sub SearchByDateRange()
        Dim FilterStr As String = ""
        If DateDiff("d", StartDatePicker.Value, EndDatePicker.Value) < 0 Then
            SharedState.ShowMessageDialog("", False, False, ImageResources.BitmapResource39(), System.Drawing.Color.Blue)
            EndDatePicker.Focus()
            Exit Sub
        End If
        If EndDatePicker.Enabled = True Then
            _currentFilter &= " And I3.MDDT BETWEEN CONVERT(DATETIME,'" & StartDatePicker.Value.ToString(SharedState.ShortDateFormat) & "',103) AND CONVERT(DATETIME,'" & EndDatePicker.Value.ToString(SharedState.ShortDateFormat) & "',103)"
            FilterStr = " AND I3.MDDT BETWEEN '" & SharedState.FormatDateForReport(StartDatePicker.Value) & "' AND '" & SharedState.FormatDateForReport(EndDatePicker.Value) & "' "
        End If
        If PayTypCb.SelectedIndex > 0 Then
            FilterStr &= " AND I3.MPayType='" & PayTypCb.Text.Replace("'", "''") & "' "
        End If
        FilterStr &= _collectedFilterText
        _deleteSql = "" & FilterStr & "" & FilterStr & ""

        Me.Dataset.SndK_Rep.Rows.Clear()
        Adapter.SelectCommand.Connection = SharedState.AccessConnection
        Adapter.SelectCommand.CommandText = _deleteSql
        Adapter.Fill(Me.Dataset.SndK_Rep)
    End Sub
    Private Sub CloseForm(ByVal e As Object, ByVal m As System.EventArgs) Handles ButClose.Click, BClos.Click
        Try
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub
    Private Sub HandleKeyDown(ByVal e As Object, ByVal m As System.Windows.Forms.KeyEventArgs)
        On Error Resume Next
        Select Case m.KeyCode
            Case Keys.Enter
                m.SuppressKeyPress = True
                SendKeys.Send("")
            Case Keys.F2
                BNew.PerformClick()
            Case Keys.F7
                BFind.PerformClick()
            Case Keys.F11
                PrintButton.PerformClick()

        End Select
    End Sub
    Private Sub RestoreWindow(ByVal e As Object, ByVal m As System.EventArgs) Handles ButNormal.Click
        Try
            Me.Dock = Windows.Forms.DockStyle.None
            Me.Location = New Point(_selectedRow, _recordCount)
            ButNormal.Visible = False
            ButMaximize.Visible = True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub
    Private Sub MaximizeWindow(ByVal e As Object, ByVal m As System.EventArgs) Handles ButMaximize.Click
        Try
            _selectedRow = Me.Location.X
            _recordCount = Me.Location.Y
            Me.Dock = Windows.Forms.DockStyle.Fill
            ButMaximize.Visible = False
            ButNormal.Visible = True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub
    Private Sub MinimizeWindow(ByVal e As Object, ByVal m As System.EventArgs) Handles ButMinimize.Click
        Me.WindowState = Windows.Forms.FormWindowState.Minimized
    End Sub
    Private Sub OpenNewEntry(ByVal e As Object, ByVal m As System.EventArgs) Handles BNew.Click
        Try
            Dim frm As New VoucherEntryForm
            frm.ShowDialog()
            BFind.PerformClick()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub
    Private Sub ShowPopupMenu(ByVal e As Object, ByVal m As System.EventArgs) Handles BViow.Click
        Try
            GetRowContextMenu().Show(BViow, BViow.Width, BViow.Height)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqr.Text)
            Exit Sub
        End Try
    End Sub
    Private Sub HandleTitleBarClick(ByVal e As Object, ByVal m As System.Windows.Forms.MouseEventArgs) Handles titlForm.MouseDown, PictureBox1.MouseDown
        On Error Resume Next
        If m.Clicks = 2 Then
            If ButNormal.Visible = True Then
                ButNormal.PerformClick()

            ElseIf ButMaximize.Visible = True Then
                ButMaximize.PerformClick()
            End If
        End If
        If ButMaximize.Visible = True Then
            ReleaseCapture()
            SendMessage(Me.Handle, &H112, &HF012, 0)
        End If

    End Sub
    Private Sub SetDateRange(ByVal STh As Integer, ByVal EDy As Integer, ByVal Perd As String, Optional ByVal Actn As String = "")
        Try
            If DateCheckBox.Checked = False Then
                DateCheckBox.Checked = True
            End If
            StartDatePicker.Value = Today.AddDays(STh)
            EndDatePicker.Value = Today.AddDays(EDy)
            If Actn = ResourceStrings.StringTable.GetString(40084) Then
                Dim C1 As New DateTime(Today.Year, Today.Month, 1)
                StartDatePicker.Value = C1
                EndDatePicker.Value = Today.AddDays(EDy)
            ElseIf Actn = ResourceStrings.StringTable.GetString(55492) Then
                Dim C1 As New DateTime(Today.Year, Today.Month, 1)
                StartDatePicker.Value = C1.AddMonths(-1)
                EndDatePicker.Value = C1.AddDays(-1)
            End If
            BFind.PerformClick()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub
    Private Sub ExportReport(ByVal e As Object, ByVal m As System.EventArgs) Handles PrintButton.Click
        Try
            FrmRepV.CompanyInfoAdapter.SelectCommand.CommandText = "Select * from     Company_Info        WHERE CurrentTimeStamp = CONVERT(DATETIME,'" & Now.ToString(SharedState.ShortDateFormat) & "',103)" & Replace(GBox.Text, "'", "''") & ""

            SharedState.ShowReport("SndK_Rep.rpt", 0, "", "", _deleteSql, FrmRepV.ReportDataSet.SndK_Rep, "", True, GetDataBindingSource().Sort, Nothing)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub
    Private Sub OnTodayClick(ByVal e As Object, ByVal m As System.EventArgs) Handles FileMenuItem.Click
        SetDateRange(0, 0, FileMenuItem.Text)
    End Sub
    Private Sub OnYesterdayClick(ByVal e As Object, ByVal m As System.EventArgs) Handles EditMenuItem.Click
        SetDateRange(-1, -1, EditMenuItem.Text)
    End Sub
    Private Sub OnLast7DaysClick(ByVal e As Object, ByVal m As System.EventArgs) Handles ViewMenuItem.Click
        SetDateRange(-7, 0, ViewMenuItem.Text)
    End Sub
    Private Sub OnLast14DaysClick(ByVal e As Object, ByVal m As System.EventArgs) Handles HelpMenuItem.Click
        SetDateRange(-14, 0, HelpMenuItem.Text)
    End Sub
    Private Sub OnLast30DaysClick(ByVal e As Object, ByVal m As System.EventArgs) Handles ExitMenuItem.Click
        SetDateRange(-30, 0, ExitMenuItem.Text)
    End Sub
    Private Sub OnThisWeekClick(ByVal e As Object, ByVal m As System.EventArgs) Handles ReportsMenuItem.Click
        SetDateRange(-Now.DayOfWeek, 0, ReportsMenuItem.Text)
    End Sub
    Private Sub OnLastWeekClick(ByVal e As Object, ByVal m As System.EventArgs) Handles SettingsMenuItem.Click
        SetDateRange(-Now.DayOfWeek - 7, -Now.DayOfWeek - 1, SettingsMenuItem.Text)
    End Sub
End Class
