' Builds and runs the payables search from four filter buttons, their value boxes and an optional
' date range. Clicking a filter button opens a shared menu whose visible items depend on whether
' the field is text or numeric. The chosen item's text is written into the button caption after "
' : ", and the button and box are remembered in TargetControl and TargetTextBox for the menu
' handlers. RunSearch asks BuildFilter to turn each caption and value into an SQL fragment, joins
' them and passes the clause to DofatFill, while filterDescription collects a readable summary for
' GBox. A second menu moves DofatDP to a preset day and reloads the grid for that date alone.
Imports App.Persistence
Imports App.ImageAssets

Partial Public Class DofatEgr
    Inherits Form

    ''' <summary>
    ''' Readable summary for one search. RunSearch resets it to the period prefix, and each
    ''' BuildFilter call whose box is not blank appends the operator choice and the value; it ends
    ''' up as GBox's caption.
    ''' </summary>
    Private filterDescription As String

    Private Function BuildFilter(ByVal operatorButton As Control, ByVal valueBox As TextBox, ByVal fieldExpression As String, ByVal secondValueBox As TextBox) As String
        Try
            Dim filter As String = ""
            If operatorButton.Text.Contains(" =") Then
                If Trim(valueBox.Text) <> "" Then
                    ' Single quotes are doubled so a value such as O'Neil stays inside the
                    ' literal: = 'O''Neil'.
                    filter = " And " + fieldExpression + " = '" + Replace(valueBox.Text, "'", "''") + "' "
                End If
            ElseIf operatorButton.Text.Contains(" >") Then
                If Trim(valueBox.Text) <> "" Then
                    ' The " >" choice produces an inclusive >= comparison against the quoted text.
                    filter = " And " + fieldExpression + " >= '" + Replace(valueBox.Text, "'", "''") + "' "
                End If
            ElseIf operatorButton.Text.Contains("<") Then
                If Trim(valueBox.Text) <> "" Then
                    filter = " And " + fieldExpression + " < '" + Replace(valueBox.Text, "'", "''") + "' "
                End If
            ElseIf operatorButton.Text.Contains("≤") Then
                ' Numeric operators need a positive value; 0 or a negative number adds no
                ' condition.
                If SharedState.ToDoubleSafe(valueBox.Text) > 0 Then
                    filter = " And " + fieldExpression + " <= " + CStr(SharedState.ToDoubleSafe(valueBox.Text))
                End If
            ElseIf operatorButton.Text.Contains("≥") Then
                If SharedState.ToDoubleSafe(valueBox.Text) > 0 Then
                    filter = " And " + fieldExpression + " >= " + CStr(SharedState.ToDoubleSafe(valueBox.Text))
                End If
            ElseIf operatorButton.Text.Contains("ب") Then
                ' Between is built only when the first value is strictly smaller, e.g. 100 and 500
                ' give " And  Total_Amount  between 100 and 500"; equal or reversed values add
                ' nothing. secondValueBox is read only in this branch.
                If SharedState.ToDoubleSafe(valueBox.Text) < SharedState.ToDoubleSafe(secondValueBox.Text) Then
                    filter = " And " + fieldExpression + " between " +
                         CStr(SharedState.ToDoubleSafe(valueBox.Text)) + " and " + CStr(SharedState.ToDoubleSafe(secondValueBox.Text))
                End If
            Else
                ' No operator chosen yet: a typed value brings up the prompt and returns the "NO"
                ' marker, while an empty box just adds no condition.
                If Trim(valueBox.Text) <> "" Then
                    SharedState.ShowMessageDialog(" ادخل قيمة ", False, False, ImageResources.BitmapResource39(), Color.Blue)
                    filter = "NO"
                End If
            End If
            ' Runs after every branch, so the summary also gains text when the value produced no
            ' condition or the "NO" marker.
            If Trim(valueBox.Text) <> "" Then
                filterDescription += " " & Replace(operatorButton.Text, " : ", "") & " " & valueBox.Text
            End If
            BuildFilter = filter
        Catch ex As Exception
            BuildFilter = ""
        End Try
    End Function

    ''' <summary>
    ''' Runs on BFind. The optional date range comes first, then the four field filters in a fixed
    ''' order.
    ''' </summary>
    Private Sub RunSearch(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BFind.Click
        Try
            Dim whereClause As String = ""
            Dim part As String = ""
            filterDescription = " لفترة :"
            If DataCheckBox.Checked = True Then
                filterDescription += " من تاريخ " & DofatDPMn.Value.ToString(SharedState.ShortDateFormat) & " إلى تاريخ " & DofatDP.Value.ToString(SharedState.ShortDateFormat)
                ' Both date bounds are inclusive. This part has no leading " And ", while each
                ' later fragment brings its own.
                whereClause = " Inv_Date >= " & SharedState.FormatDateForReport(CStr(DofatDPMn.Value)) & " and Inv_Date <= " & SharedState.FormatDateForReport(CStr(DofatDP.Value)) & " "
            End If

            part = BuildFilter(AddButton, NumberTextBox, " Invoice_Reference_No ", NumberTextBox)
            ' A "NO" result reopens that button's operator menu through PerformClick and stops the
            ' search, so no partial clause reaches DofatFill.
            If part = "NO" Then
                AddButton.PerformClick()
                Return
            End If
            whereClause += part

            ' The name and type filters compare against correlated subqueries that look up the
            ' display text by code in Traders and TravelType.
            part = BuildFilter(EditButton, NameTextBox, " (select TName from Traders where [dbo].Account_Payables.Trader_Code = Traders.TCode) ", NameTextBox)
            If part = "NO" Then
                EditButton.PerformClick()
                Return
            End If
            whereClause += part

            part = BuildFilter(DeleteButton, TsnifTx, " (select TypeN from TravelType where [dbo].Account_Payables.TravelType = TravelType.Code) ", TsnifTx)
            If part = "NO" Then
                DeleteButton.PerformClick()
                Return
            End If
            whereClause += part

            ' Only the amount filter passes a separate second box, Mont2, which supplies the upper
            ' bound for between.
            part = BuildFilter(ConfirmButton, Mont1, " Total_Amount ", Mont2)
            If part = "NO" Then
                ConfirmButton.PerformClick()
                Return
            End If
            whereClause += part

            GBox.Text = filterDescription
            ' The Tag that Bsum sets discards the built clause and filters only on DofatDP's day into
            ' the single-day grid; the starting Tag runs the search; any other Tag only updates the caption.
            If BFind.Tag = ResourceStrings.StringTable.GetString(516) Then
                DofatFill(whereClause, False)
                DofatDGV.Visible = True
                DofatDataGrid.Visible = False
            ElseIf BFind.Tag = ResourceStrings.StringTable.GetString(60314) Then
                DataCheckBox.Checked = True
                GBox.Text = " لتاريخ : " + DofatDP.Value.ToString(SharedState.ShortDateFormat)
                ' ReportFilter keeps the single-day clause on the form; it starts with " and ".
                ReportFilter = " and Inv_Date = " + SharedState.FormatDateForReport(CStr(DofatDP.Value)) + " "
                DofatFill(ReportFilter, True)
                DofatDGV.Visible = False
                DofatDataGrid.Visible = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Sets up and opens the operator menu below anchorControl. Text fields see the Export, Import
    ''' and Backup items and the amount field sees Restore, Help and About, whose captions become
    ''' the operator text. TargetControl and TargetTextBox must be set here before an item is
    ''' clicked, because ApplyMenuChoice and OnClearClick act on them.
    ''' </summary>
    Private Sub ShowFilterMenu(ByVal anchorControl As Control, ByVal valueBox As TextBox, ByVal isTextFilter As Boolean)
        Try
            If isTextFilter Then
                ExportMenuItem.Visible = True
                ImportMenuItem.Visible = True
                BackupMenuItem.Visible = True
                RestoreMenuItem.Visible = False
                HelpMenuItem.Visible = False
                AboutMenuItem.Visible = False
            Else
                RestoreMenuItem.Visible = True
                HelpMenuItem.Visible = True
                AboutMenuItem.Visible = True
                ExportMenuItem.Visible = False
                ImportMenuItem.Visible = False
                BackupMenuItem.Visible = False
            End If
            TargetControl = anchorControl
            TargetTextBox = valueBox
            GetGridContextMenu2.Show(anchorControl, anchorControl.Width, anchorControl.Height)
            GetGridContextMenu2.Show()
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    Private Sub OnPrimaryButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        ShowFilterMenu(AddButton, NumberTextBox, True)
    End Sub

    Private Sub OnSecondButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditButton.Click
        ShowFilterMenu(EditButton, NameTextBox, True)
    End Sub

    Private Sub OnThirdButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteButton.Click
        ShowFilterMenu(DeleteButton, TsnifTx, True)
    End Sub

    Private Sub OnFourthButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfirmButton.Click
        ' The amount filter is the only one opened with the numeric item set.
        ShowFilterMenu(ConfirmButton, Mont1, False)
    End Sub

    Private Sub ApplyMenuChoice(ByVal menuItem As ToolStripMenuItem)
        Try
            ' Keeps only the text before the first " : ", so a new choice replaces the old one
            ' instead of stacking. The result has the form "label : choice", and BuildFilter later
            ' matches on it.
            Dim lines() As String = TargetControl.Text.Split({" : "}, StringSplitOptions.None)
            TargetControl.Text = lines(0) + " : " + menuItem.Text
            ' Mont2 holds the upper bound for between, so it is shown only while Mont1's caption
            ' holds the "ب" choice; choices made for other boxes leave it as it is.
            If TargetTextBox.Name = "Mont1" And menuItem.Text = "ب" Then
                Mont2.Visible = True
            ElseIf TargetTextBox.Name = "Mont1" And menuItem.Text <> "ب" Then
                Mont2.Visible = False
            End If
            TargetTextBox.Focus()
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    Private Sub OnPrimaryMenuItem1Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportMenuItem.Click
        ApplyMenuChoice(ExportMenuItem)
    End Sub

    Private Sub OnPrimaryMenuItem2Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportMenuItem.Click
        ApplyMenuChoice(ImportMenuItem)
    End Sub

    Private Sub OnPrimaryMenuItem3Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackupMenuItem.Click
        ApplyMenuChoice(BackupMenuItem)
    End Sub

    Private Sub OnSecondaryMenuItem1Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestoreMenuItem.Click
        ApplyMenuChoice(RestoreMenuItem)
    End Sub

    Private Sub OnSecondaryMenuItem2Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpMenuItem.Click
        ApplyMenuChoice(HelpMenuItem)
    End Sub

    Private Sub OnSecondaryMenuItem3Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutMenuItem.Click
        ApplyMenuChoice(AboutMenuItem)
    End Sub

    ''' <summary>
    ''' Clears the operator and value of the last opened filter. Going through ApplyMenuChoice first
    ''' also refocuses the box and, for Mont1, sets Mont2's visibility by the same rule. The caption
    ''' is then cut back to its label, so BuildFilter finds no operator and, with the box emptied,
    ''' adds no condition.
    ''' </summary>
    Private Sub OnClearClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseMenuItem.Click
        Try
            ApplyMenuChoice(CloseMenuItem)
            Dim lines() As String = TargetControl.Text.Split({" : "}, StringSplitOptions.None)
            TargetControl.Text = lines(0)
            ' Matched by the value box's name, so renaming No1, NamTx, TsnifTx or Mont1 stops it
            ' from being cleared.
            Select Case TargetTextBox.Name
                Case "No1"
                    NumberTextBox.Text = ""
                Case "NamTx"
                    NameTextBox.Text = ""
                Case "TsnifTx"
                    TsnifTx.Text = ""
                Case "Mont1"
                    Mont1.Text = ""
                    Mont2.Text = ""
            End Select
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    Private Sub OnDateMenuButtonClick(ByVal sender As Object, ByVal e As EventArgs) Handles BViow.Click
        Try
            ' Opens the date preset menu just below BViow.
            GetGridContextMenu.Show(BViow, BViow.Width, BViow.Height)
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    Private Sub OnKeyPressFilter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        On Error Resume Next
        ' Only the number box is passed to FilterNumericKey. Keys typed in other controls, the
        ' name boxes among them, are left alone.
        Select Case ActiveControl.Name
            Case "No1"
            Case Else
                Return
        End Select
        SharedState.FilterNumericKey(e, vbBack)
    End Sub

    ''' <summary>
    ''' Ticks the date box, moves DofatDP to a preset date and reloads the grid for that single day.
    ''' startText starts as the first of the current month. The PERIODS/OName setting from the local
    ''' ini, read with a default of 0, chooses between the mode variants.
    ''' </summary>
    Private Sub ApplyDateRange(ByVal dayOffset As Integer, Optional ByVal mode As String = "")
        Try
            If DataCheckBox.Checked = False Then DataCheckBox.Checked = True
            Dim periodSetting As Integer = SharedState.LocalIni.GetInteger("PERIODS", "OName", 0)
            Dim startText As String = ""
            startText = New Date(Today.Year, Today.Month, 1).ToString
            If mode = "Daily" Then
                If periodSetting <> 0 Then
                    startText = CStr(New Date(Today.Year, Today.Month, Today.Day, New System.Globalization.GregorianCalendar()))
                    startText = "YY" + Mid(startText, 3)
                End If
                mode = "d"
            ElseIf mode = "Weekly" Then
                If periodSetting = 0 Then
                    startText = New Date(Today.Year, 1, 1).ToString
                Else
                    startText = "DD" + Mid(startText, 6)
                End If
                mode = "w"
            End If
            If mode = "d" Or mode = "w" Then
                ' For "d", adding one interval and then removing a day gives back the start date.
                ' With setting 0 and mode Daily, the start is the 1st of this month; one day later
                ' is the 2nd, and one day less is the 1st again.
                DofatDP.Value = DateAdd(mode, 1, CDate(startText)).AddDays(-1)
            Else
                ' Offsets count forward from today, e.g. 7 on the 10th gives the 17th.
                DofatDP.Value = Today.AddDays(dayOffset)
            End If
            ' Filters on DofatDP's day only. Unlike RunSearch, it does not change which grid is
            ' visible.
            DofatFill("Inv_Date = " + SharedState.FormatDateForReport(CStr(DofatDP.Value)) + " ", False)
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    Private Sub OnTodayClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirstMenuItem.Click
        ApplyDateRange(0, "")
    End Sub

    Private Sub OnSevenDaysClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecondMenuItem.Click
        ApplyDateRange(7, "")
    End Sub

    Private Sub OnFourteenDaysClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThirdMenuItem.Click
        ApplyDateRange(14, "")
    End Sub

    Private Sub OnThirtyDaysClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FourthMenuItem.Click
        ApplyDateRange(30, "")
    End Sub

    Private Sub OnMonthModeClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FifthMenuItem.Click
        ' Passes "Daily", so with setting 0 the end date becomes the first of the current month,
        ' as traced in ApplyDateRange.
        ApplyDateRange(0, "Daily")
    End Sub

End Class
