Imports App.Persistence

Partial Public Class AkdEgar
    Inherits System.Windows.Forms.Form

#Region "Method"
    Private Sub ShowExpiringContracts(e As Object, m As EventArgs) Handles MyBase.Load
        Try
            ButMaximize.PerformClick()
            CodeDatePicker.Value = Now.AddDays(SharedState.ReminderDays)
            LoadRecords("DateDiff(day , EndEgar , #" & SharedState.FormatDateForReport(CStr(CodeDatePicker.Value)) & "#)<0  And  PricEgar  <> 0 ", "")
            TypeComboBox.Text = "ايجار"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, MainAqr.Text)
        End Try
    End Sub

    Private Sub OnCloseClick(e As Object, m As EventArgs) Handles ButClose.Click, BClos.Click
        Try
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, MainAqr.Text)
        End Try
    End Sub

    Private Sub OnEnterKeyDown(e As Object, m As KeyEventArgs) Handles MyBase.KeyDown
        On Error Resume Next
        Select Case m.KeyCode
            Case Keys.Enter
                m.SuppressKeyPress = True
                SendKeys.Send("{TAB}")
        End Select
    End Sub

    Private Sub OnRestoreClick(e As Object, m As EventArgs) Handles ButNormal.Click
        Try
            Me.Dock = DockStyle.None
            Me.Location = New Point(_rowCount, _currentPage)
            ButNormal.Visible = False
            ButMaximize.Visible = True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, MainAqr.Text)
        End Try
    End Sub

    Private Sub OnMaximizeClick(e As Object, m As EventArgs) Handles ButMaximize.Click
        Try
            _rowCount = Me.Location.X
            _currentPage = Me.Location.Y
            Me.Dock = DockStyle.Fill
            ButMaximize.Visible = False
            ButNormal.Visible = True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.Information, MainAqr.Text)
        End Try
    End Sub

    Private Sub OnMinimizeClick(e As Object, m As EventArgs) Handles ButMinimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub OnTitleBarMouseDown(e As Object, m As MouseEventArgs) Handles PictureBox1.MouseDown, titlForm.MouseDown
        On Error Resume Next
        If m.Clicks = 2 Then
            If ButNormal.Visible Then
                ButNormal.PerformClick()
            Else
                If ButMaximize.Visible Then
                    ButMaximize.PerformClick()
                End If
            End If
        End If
        If ButMaximize.Visible Then
            ReleaseCapture()
            SendMessage(Me.Handle, &H112, &HF012, 0)
        End If
    End Sub

#End Region

#Region "Function"
    Private Sub InitAutoComplete()
        SharedState.LoadAutoCompleteData("")
        TypeComboBox.AutoCompleteCustomSource = SharedState.CodeSuggestions
        SharedState.LoadAutoCompleteData(SharedState.BuildSelectClause("", ""))
        NameTextBox.AutoCompleteCustomSource = SharedState.CodeSuggestions
        SharedState.LoadAutoCompleteData(SharedState.QuoteIdentifier(Trim(NameTextBox.Text)))
        TsnifTx.AutoCompleteCustomSource = SharedState.CodeSuggestions
    End Sub

    Private Sub LoadRecords(e As String, Optional m As String = "")
        _savedFilter = "select *  FROM Datas WHERE  Type_Egar='" & m & "'   AND     ([dbo].GetYears(DateEgar)Like  N'%" & m & "%') AND [NAToqfEgar] Like N'" & e & "' Order BY DateEgar Desc"
        ContractDataSet.AkodEgar.Rows.Clear()
        GetContractDataAdapter().SelectCommand.Connection = SharedState.AccessConnection
        GetContractDataAdapter().SelectCommand.CommandText = _savedFilter
        GetContractDataAdapter().Fill(ContractDataSet.AkodEgar)
        InitAutoComplete()
    End Sub

    Private Sub OnCellFormatting(e As Object, m As DataGridViewCellFormattingEventArgs) Handles AkodEgarDGV.CellFormatting
        Try
            If AkodEgarDGV.Columns(m.ColumnIndex).Name = "PricEgraBakyi" Then
                If Not m.Value Is Nothing Then
                    Select Case m.Value
                        Case -2
                            Dim row As DataGridViewRow = AkodEgarDGV.Rows(m.RowIndex)
                            row.DefaultCellStyle.ForeColor = Color.Blue
                    End Select
                    If m.Value < -1 Then
                        Dim row As DataGridViewRow = AkodEgarDGV.Rows(m.RowIndex)
                        row.DefaultCellStyle.Font = New Font(m.CellStyle.Font, FontStyle.Bold)
                    End If

                End If
            End If
            If AkodEgarDGV.Columns(m.ColumnIndex).Name = "EndEgarTx" Then
                If Not m.Value Is Nothing Then
                    If DateDiff(DateInterval.Day, Now.Date, CDate(m.Value)) < 1 Then
                        Dim row As DataGridViewRow = AkodEgarDGV.Rows(m.RowIndex)
                        row.DefaultCellStyle.BackColor = Color.Pink
                    Else
                        Dim row As DataGridViewRow = AkodEgarDGV.Rows(m.RowIndex)
                        row.DefaultCellStyle.BackColor = AkodEgarDGV.DefaultCellStyle.BackColor
                    End If
                End If
            End If
        Catch ex As Exception
            Dim row As DataGridViewRow = AkodEgarDGV.Rows(m.RowIndex)
            row.DefaultCellStyle.BackColor = AkodEgarDGV.DefaultCellStyle.BackColor
        End Try
    End Sub

    Private Sub ToggleSortOrder(e As Object, m As EventArgs) Handles AkodEgarDGV.Sorted
        If GetContractBindingSource().Sort = "[" & AkodEgarDGV.SortedColumn.DataPropertyName & "] desc" Then
            GetContractBindingSource().Sort = "[" & AkodEgarDGV.SortedColumn.DataPropertyName & "] asc"
        Else
            GetContractBindingSource().Sort = "[" & AkodEgarDGV.SortedColumn.DataPropertyName & "] desc"
        End If

    End Sub

#End Region

End Class
