Imports App.ImageAssets
Imports App.Persistence.SharedState
Imports ResourceStrings

Partial Public Class ContractsForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents B1 As System.Windows.Forms.Button
    Friend WithEvents B3 As System.Windows.Forms.Button
    Friend WithEvents TsmC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BAdd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PayTypCb As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents BEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BPrntBill As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SndNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatTx As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmelNam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AqarNam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mont As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nots As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Typ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StrID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayTyp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Bank As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AqarID As System.Windows.Forms.DataGridViewTextBoxColumn

    Private Sub LoadAutoCompleteSources()
        LoadAutoCompleteData(BuildSelectClause("", StringTable.GetString(38456)))
        NameTextBox.AutoCompleteCustomSource = CodeSuggestions
        LoadAutoCompleteData(QuoteIdentifier(Trim(NameTextBox.Text)))
        TsnifTx.AutoCompleteCustomSource = CodeSuggestions
    End Sub

    Private Sub NameTextBox_Validated(sender As Object, e As EventArgs) Handles NameTextBox.Validated
        Try
            LoadAutoCompleteData(QuoteIdentifier(Trim(NameTextBox.Text)))
            TsnifTx.AutoCompleteCustomSource = CodeSuggestions
        Catch ex As Exception
            Beep()
        End Try
    End Sub

    Private Sub LoadReport()
        Dim filter As String = ""
        If DateDiff(StringTable.GetString(39290), StartDatePicker.Value, EndDatePicker.Value) < 0 Then
            ShowMessageDialog(StringTable.GetString(87686), False, False, ImageResources.BitmapResource39(), Color.Blue)
            EndDatePicker.Focus()
            Exit Sub
        End If
        If EndDatePicker.Enabled Then
            _filterText += StringTable.GetString(83690) & StartDatePicker.Value.ToString(ShortDateFormat) & StringTable.GetString(52946) & EndDatePicker.Value.ToString(ShortDateFormat)
            filter = StringTable.GetString(88062) & FormatDateForReport(CStr(StartDatePicker.Value)) & StringTable.GetString(53026) & FormatDateForReport(CStr(EndDatePicker.Value)) & StringTable.GetString(38514)
        End If
        If PayTypCb.SelectedIndex > 0 Then filter &= StringTable.GetString(86336) & PayTypCb.Text & StringTable.GetString(39678)
        filter += _filterBuffer

        _filterText2 = StringTable.GetString(89356) & filter & StringTable.GetString(89618) & filter & StringTable.GetString(88850)

        ReportData.SndK_Rep.Rows.Clear()
        GetDataAdapter().SelectCommand.Connection = AccessConnection
        GetDataAdapter().SelectCommand.CommandText = _filterText2
        GetDataAdapter().Fill(ReportData.SndK_Rep)
    End Sub

    Private Sub CloseButton_Click(sender As Object, e As EventArgs) Handles BClos.Click, ButClose.Click
        Try
            Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    Private Sub ContractsForm_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        On Error Resume Next
        Select Case e.KeyCode
            Case Keys.Enter
                e.SuppressKeyPress = True
                SendKeys.Send(StringTable.GetString(2846))
            Case Keys.F2
                BNew.PerformClick()
            Case Keys.F7
                BFind.PerformClick()
            Case Keys.F11
                PrintButton.PerformClick()
        End Select
    End Sub

    Private Sub ButNormal_Click(sender As Object, e As EventArgs) Handles ButNormal.Click
        Try
            Dock = DockStyle.None
            Location = New Point(_rowCount, _selectedId)
            ButNormal.Visible = False
            ButMaximize.Visible = True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    Private Sub ButMaximize_Click(sender As Object, e As EventArgs) Handles ButMaximize.Click
        Try
            _rowCount = Location.X : _selectedId = Location.Y
            Dock = DockStyle.Fill
            ButMaximize.Visible = False
            ButNormal.Visible = True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    Private Sub ButMinimize_Click(sender As Object, e As EventArgs) Handles ButMinimize.Click
        WindowState = FormWindowState.Minimized
    End Sub

    Private Sub BNew_Click(sender As Object, e As EventArgs) Handles BNew.Click
        Try
            Dim F = New RentalContractForm
            F.ShowDialog()
            BFind.PerformClick()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    Private Sub BViow_Click(sender As Object, e As EventArgs) Handles BViow.Click
        Try
            GetGridContextMenu().Show(BViow, BViow.Width, BViow.Height)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    Private Sub TitleBar_MouseDown(sender As Object, e As MouseEventArgs) Handles PictureBox1.MouseDown, titlForm.MouseDown
        On Error Resume Next
        If e.Clicks = 2 Then
            If ButNormal.Visible Then ButNormal.PerformClick() Else If ButMaximize.Visible Then ButMaximize.PerformClick()
        End If
        If ButMaximize.Visible Then
            ReleaseCapture()
            SendMessage(Handle, 274, 61458, 0)
        End If
    End Sub

    Private Sub DatSelect(startOffset As Integer, endOffset As Integer, title As String, Optional period As String = "")
        Try
            If Not DateCheckBox.Checked Then DateCheckBox.Checked = True
            StartDatePicker.Value = Today.AddDays(startOffset)
            EndDatePicker.Value = Today.AddDays(endOffset)
            If period = StringTable.GetString(40084) Then
                Dim Dt As New Date(Today.Year, Today.Month, 1)
                StartDatePicker.Value = Dt
                EndDatePicker.Value = Today.AddDays(endOffset)
            ElseIf period = StringTable.GetString(55492) Then
                Dim Dt As New Date(Today.Year, Today.Month, 1)
                StartDatePicker.Value = Dt.AddMonths(-1)
                EndDatePicker.Value = Dt.AddDays(-1)
            End If
            BFind.PerformClick()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub

End Class
