' Drives a statement window with a custom title bar and running totals. Maximize stores the form's
' location in _savedLeft/_savedTop and docks it to fill its parent. Restore reads those fields
' back, so maximize must run first; the load handler clicks it for that reason. Which of
' ButMaximize and ButNormal is visible acts as the window-state flag that the title-bar handler
' checks. RecalculateTotals sums grid values, looks up a category and commission base through
' _dataQuery, and fills the total, commission and net labels and text fields.
Imports App.Persistence

Partial Public Class StatMent
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the data and only then assigns SharedState.CodeSuggestions, so the text box gets
    ''' whatever that property holds after the load.
    ''' </summary>
    Private Sub LoadNameSuggestions(filter As String)
        SharedState.LoadAutoCompleteData(SharedState.BuildSelectClause(filter, ""))
        NameTextBox.AutoCompleteCustomSource = SharedState.CodeSuggestions
    End Sub
    ''' <summary>
    ''' Same pattern as LoadNameSuggestions, but the filter goes through QuoteIdentifier instead of
    ''' BuildSelectClause.
    ''' </summary>
    Private Sub LoadReferenceSuggestions(filter As String)
        SharedState.LoadAutoCompleteData(SharedState.QuoteIdentifier(filter))
        TsnifTx.AutoCompleteCustomSource = SharedState.CodeSuggestions
    End Sub
    Private Sub HandleFormLoad(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' Clicking maximize here saves the starting location, so a later restore has a
            ' position to return to.
            ButMaximize.PerformClick()
            DatePicker1.Value = Microsoft.VisualBasic.DateAndTime.Today
            DatePicker2.Value = Microsoft.VisualBasic.DateAndTime.Today
            Call LoadNameSuggestions("")
            Call LoadReferenceSuggestions("")
        Catch ex As Exception
            ' Errors are shown in a right-aligned information box whose title is MainAqr's text.
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub
    Private Sub HandleCloseClick(sender As Object, e As EventArgs) Handles ButClose.Click, BClos.Click
        Try
            Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub
    Private Sub HandleEnterKeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        On Error Resume Next
        Select Case e.KeyCode
            Case Keys.Enter
                ' Suppressing the key stops Enter from reaching the focused control. Sending Tab
                ' then moves focus to the next control in tab order.
                e.SuppressKeyPress = True
                SendKeys.Send(vbTab)
        End Select
    End Sub
    Private Sub HandleRestoreClick(sender As Object, e As EventArgs) Handles ButNormal.Click
        Try
            ' The form is undocked before Location is set, because a Fill dock lets the parent's
            ' layout decide the position.
            Dock = DockStyle.None
            Location = New Point(_savedLeft, _savedTop)
            ' Swapping the buttons' visibility marks the form as restored for the title-bar
            ' handler.
            ButNormal.Visible = False
            ButMaximize.Visible = True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub
    Private Sub HandleMaximizeClick(sender As Object, e As EventArgs) Handles ButMaximize.Click
        Try
            ' The location is saved before docking, because Fill moves the form.
            _savedLeft = Location.X : _savedTop = Location.Y : Dock = DockStyle.Fill
            ButMaximize.Visible = False : ButNormal.Visible = True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub
    Private Sub HandleMinimizeClick(sender As Object, e As EventArgs) Handles ButMinimize.Click
        WindowState = FormWindowState.Minimized
    End Sub
    Private Sub HandleTitleBarMouseDown(sender As Object, e As MouseEventArgs) Handles PictureBox1.MouseDown, titlForm.MouseDown
        On Error Resume Next
        ' A double-click toggles the state by clicking whichever of the two buttons is visible.
        If e.Clicks = 2 Then
            If ButNormal.Visible Then
                ButNormal.PerformClick()
            Else
                If ButMaximize.Visible Then
                    ButMaximize.PerformClick()
                End If
            End If
        End If
        ' Dragging is allowed only while not docked. Mouse capture is released, then a message
        ' with fixed values is sent to the form's handle.
        If ButMaximize.Visible Then
            ReleaseCapture()
            SendMessage(Handle, 274, 61458, 0)
        End If
    End Sub
    Private Sub RecalculateTotals()
        ' Any failing step, such as a cell whose Value is Nothing, is skipped and execution moves
        ' on to the next statement.
        On Error Resume Next
        Dim rowCount As Integer = 0
        Dim akdTotal As Double = 0
        Dim kbdTotal As Double = 0
        Dim srfTotal As Double = 0
        Dim rowIndex As Integer = 0
        Dim categoryId As Integer
        Dim commissionBase As Double
        For Each row As DataGridViewRow In FormDGV.Rows
            If Not row.IsNewRow Then
                rowCount += 1
                akdTotal += SharedState.ToDoubleSafe(FormDGV("", rowIndex).Value.ToString())
                kbdTotal += SharedState.ToDoubleSafe(FormDGV("", rowIndex).Value.ToString())
                srfTotal += SharedState.ToDoubleSafe(FormDGV("", rowIndex).Value.ToString())
            End If
            ' rowIndex advances for every row, including the new row, so it stays aligned with
            ' grid indexes even though the new row is left out of the totals and the count.
            rowIndex += 1
        Next
        categoryId = 0
        ' The lookup runs only when the trimmed text has more than one character. Apostrophes are
        ' doubled before the text is placed inside the query string.
        If Trim(TsnifTx.Text).Length > 1 Then
            If ExportButton.Text.Contains("") Then
                categoryId = _dataQuery.GetInt("" & TsnifTx.Text.Replace("'", "''") & "", False)
            ElseIf ExportButton.Text.Contains("") Then
                categoryId = _dataQuery.GetInt("" & TsnifTx.Text.Replace("'", "''") & "", False)
            ElseIf ExportButton.Text.Contains("") Then
                categoryId = _dataQuery.GetInt("" & TsnifTx.Text.Replace("'", "''") & "", False)
            End If
            _categoryName = _dataQuery.GetText("" & CStr(categoryId), False)
        End If
        ' Output fields are reset on each run so that text from the previous calculation never
        ' lingers.
        _accountCode = ""
        _branchCode = ""
        _customerName = ""
        _commissionText = CStr(0)
        _netText = ""
        _remark = ""
        commissionBase = 0
        ' A name in NameTextBox with more than one character overrides the looked-up category
        ' name.
        If Trim(NameTextBox.Text).Length > 1 Then
            _categoryName = Trim(NameTextBox.Text)
        End If
        If Trim(_categoryName).Length > 1 Then
            commissionBase = SharedState.ToDoubleSafe(_dataQuery.GetText("" & Trim(_categoryName).Replace("'", "''") & "", False))
            If commissionBase > 0 And SharedState.ToDoubleSafe(CStr(_commissionRate)) > 0 Then
                ' Example: with commissionBase 200 and _commissionRate 5, the result is 200 / 100
                ' * 5 = 10, shown as "10.00".
                _commissionText = FormatNumber(commissionBase / 100 * SharedState.ToDoubleSafe(CStr(_commissionRate)), 2)
            End If
        End If
        ' The commission and net controls appear only when both the commission and the balance
        ' (kbd minus srf) are positive.
        If SharedState.ToDoubleSafe(_commissionText) > 0 And SharedState.ToDoubleSafe(CStr(kbdTotal - srfTotal)) > 0 Then
            NetLabel.Visible = True
            NetValue.Visible = True
            sdadB.Visible = True
            amolaLb.Visible = True
            amolaV.Visible = True
        Else
            NetLabel.Visible = False
            NetValue.Visible = False
            sdadB.Visible = False
            amolaLb.Visible = False
            amolaV.Visible = False
        End If
        AkdValue.Text = FormatNumber(akdTotal, 0)
        KbdValue.Text = FormatNumber(kbdTotal, 0)
        SrfValue.Text = FormatNumber(srfTotal, 0)
        BalanceValue.Text = FormatNumber(kbdTotal - srfTotal, 0)
        contV.Text = CStr(rowCount)
        amolaV.Text = FormatNumber(commissionBase / 100 * SharedState.ToDoubleSafe(CStr(_commissionRate)), 0)
        ' Net is computed from the rounded label texts. For example, a balance of 1000 minus a
        ' commission of 10 gives 990.
        NetValue.Text = FormatNumber(SharedState.ToDoubleSafe(BalanceValue.Text) - SharedState.ToDoubleSafe(amolaV.Text), 0)
        If SharedState.ToDoubleSafe(amolaV.Text) > 0 And SharedState.ToDoubleSafe(CStr(kbdTotal - srfTotal)) > 0 Then
            ' _accountCode is filled only when BalanceCheckBox is checked. The other strings need
            ' only the positive commission and balance.
            If BalanceCheckBox.Checked Then
                _accountCode = "" & FormatNumber(_commissionRate, 0) & "" & SharedState.CurrencySymbol & ""
            End If
            _branchCode = "" & CStr(commissionBase) & "" & FormatNumber(SharedState.ToDoubleSafe(amolaV.Text), 2) & "" & SharedState.CurrencySymbol
            _netText = "" & FormatNumber(SharedState.ToDoubleSafe(NetValue.Text), 2) & "" & SharedState.CurrencySymbol
            _remark = SharedState.CurrencySymbol
        End If
    End Sub
End Class
