' Handles the report window's filtering and printing: menu items pick a date range, per-field
' buttons choose a match operator, and a search button turns the typed values into SQL conditions.
' ShowFilterMenu records the active button and textbox, and ApplyMenuSelection and ClearSelection
' then act on them. The chosen operator is written as the second line of the button caption, which
' BuildFilterClause reads back. ApplyFilters gathers the clauses into _filterBuffer and a readable
' summary into _filterText, shown in GBox. ShowReport later sends GBox's text to the stored
' procedure.
Imports System.Data
Imports App.Persistence
Imports App.ImageAssets

Partial Public Class ContractsForm
    Inherits Form

    Private Sub ShowReport(sender As Object, e As EventArgs) Handles PrintButton.Click
        Try
            ' Reuses the report adapter's select command. Its parameters are cleared first so
            ' repeated clicks do not add duplicate @ReportDate and @FilterText entries.
            Dim reportCommand As IDbCommand = FrmRepV.ReportDataAdapter.SelectCommand
            reportCommand.CommandText = "EXEC Printdr_Ms @ReportDate, @FilterText"
            reportCommand.Parameters.Clear()
            AddCommandParameter(reportCommand, "@ReportDate", Now.ToString(SharedState.DateTimeFormat))
            AddCommandParameter(reportCommand, "@FilterText", GBox.Text)
            ' Any failure while setting up or showing the report is shown in a message box, and
            ' the form stays open.
            SharedState.ShowReport("", CStr(0), "", "", _filterText2, FrmRepV.ReportDataSet.SndK_Rep, "", True, GetItemsBindingSource().Sort, Nothing)
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Creates the parameter through IDbCommand.CreateParameter, so it matches whichever data
    ''' provider supplies the command.
    ''' </summary>
    Private Shared Sub AddCommandParameter(cmd As IDbCommand, name As String, value As Object)
        Dim p As IDbDataParameter = cmd.CreateParameter()
        p.ParameterName = name
        p.Value = value
        cmd.Parameters.Add(p)
    End Sub

    Private Sub SetRangeToday(sender As Object, e As EventArgs) Handles FileMenuItem.Click
        DatSelect(0, 0, FileMenuItem.Text, "")
    End Sub

    Private Sub SetRangeYesterday(sender As Object, e As EventArgs) Handles FilePrintMenuItem.Click
        DatSelect(-1, -1, FilePrintMenuItem.Text, "")
    End Sub

    Private Sub SetRangeLast7Days(sender As Object, e As EventArgs) Handles ViewMenuItem.Click
        DatSelect(-7, 0, ViewMenuItem.Text, "")
    End Sub

    Private Sub SetRangeLast14Days(sender As Object, e As EventArgs) Handles HelpMenuItem.Click
        DatSelect(-14, 0, HelpMenuItem.Text, "")
    End Sub

    Private Sub SetRangeLast30Days(sender As Object, e As EventArgs) Handles AboutMenuItem.Click
        DatSelect(-30, 0, AboutMenuItem.Text, "")
    End Sub

    Private Sub SetRangeThisWeek(sender As Object, e As EventArgs) Handles SearchMenuItem.Click
        ' The first argument counts back to the start of the week. On a Wednesday DayOfWeek is 3,
        ' so the pair passed is -3 and 0.
        DatSelect(-Now.DayOfWeek, 0, SearchMenuItem.Text, "")
    End Sub

    Private Sub SetRangeLastWeek(sender As Object, e As EventArgs) Handles SearchAllMenuItem.Click
        ' The pair passed covers the previous week. On a Wednesday it is -10 and -4, the Sunday
        ' through Saturday before this week.
        DatSelect(-Now.DayOfWeek - 7, -Now.DayOfWeek - 1, SearchAllMenuItem.Text, "")
    End Sub

    Private Sub SetRangeAllPeriods(sender As Object, e As EventArgs) Handles SettingsMenuItem.Click
        ' Passes 0, 0 like the today item, but adds a resource string as the fourth argument.
        DatSelect(0, 0, SettingsMenuItem.Text, ResourceStrings.StringTable.GetString(40084))
    End Sub

    Private Sub SetRangeAllMonths(sender As Object, e As EventArgs) Handles SettingsAdvancedMenuItem.Click
        DatSelect(0, 0, SettingsAdvancedMenuItem.Text, ResourceStrings.StringTable.GetString(55492))
    End Sub

    Private Sub ResetFilters(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Runs when the form loads. If PayTypCb has no items, setting index 0 throws,
            ' LoadReport is skipped and the message box shows the error.
            ButMaximize.PerformClick()
            PayTypCb.SelectedIndex = 0 : LoadReport()
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    Private Sub SetRangeYearToDate(sender As Object, e As EventArgs) Handles LogoutMenuItem.Click
        ' DayOfYear is 1-based, so on February 1 (day 32) the pair passed is -31 and 0, which
        ' starts on January 1.
        DatSelect(-Now.DayOfYear + 1, 0, LogoutMenuItem.Text, "")
    End Sub

    ''' <summary>
    ''' Returns an " And ..." condition on column t, or "" when N is empty, or "Error" when text is
    ''' typed but the caption holds no known operator. The first caption test that matches picks the
    ''' branch.
    ''' </summary>
    Private Function BuildFilterClause(C As Control, N As TextBox, t As String, n1 As TextBox) As String
        Try
            Dim Query As String = ""
            If C.Text.Contains("ناجم") Then
                ' Single quotes are doubled so the value stays inside the literal. For example
                ' O'Neil becomes N'%O''Neil%'.
                If Trim(N.Text) <> "" Then Query = " And " + t + " LIKE N'%" + Replace(N.Text, "'", "''") + "%'"
            ElseIf C.Text.Contains("يساوي") Then
                If Trim(N.Text) <> "" Then Query = " And " + t + " Like N'" + Replace(N.Text, "'", "''") + "'"
            ElseIf C.Text.Contains("يبدأ ب") Then
                If Trim(N.Text) <> "" Then Query = " And " + t + " Like N'" + Replace(N.Text, "'", "''") + "%'"
            ElseIf C.Text.Contains("يساوي عدد") Then
                If SharedState.ToDoubleSafe(N.Text) > 0 Then Query = " And " + t + " Like N'" + CStr(SharedState.ToDoubleSafe(N.Text))
            ElseIf C.Text.Contains("يبدأ ب") Then
                If SharedState.ToDoubleSafe(N.Text) > 0 Then Query = " And " + t + " LIKE '" + CStr(SharedState.ToDoubleSafe(N.Text))
            ElseIf C.Text.Contains("أكبر من عدد") Then
                ' The range clause is only built when the lower bound is below the upper. 5 and 10
                ' give " BETWEEN 5 AND 10", while 10 and 5 add no condition.
                If SharedState.ToDoubleSafe(N.Text) < SharedState.ToDoubleSafe(n1.Text) Then Query = " And " + t + " BETWEEN " + CStr(SharedState.ToDoubleSafe(N.Text)) + " AND " + CStr(SharedState.ToDoubleSafe(n1.Text))
            Else
                ' The "Error" result tells ApplyFilters to stop and reopen this field's operator
                ' menu.
                If Trim(N.Text) <> "" Then SharedState.ShowMessageDialog(" خطأ في المعيار ", False, False, ImageResources.BitmapResource39(), Color.Blue) : Query = "Error"
            End If
            ' The readable summary is appended whenever text was typed, whichever branch ran.
            If Trim(N.Text) <> "" Then _filterText += " And " + Replace(C.Text, vbCrLf, " ") + " = N'" + N.Text
            BuildFilterClause = Query
        Catch ex As Exception : Return "" : End Try
    End Function

    Private Sub ApplyFilters(sender As Object, e As EventArgs) Handles BFind.Click
        Try
            Dim Query As String = ""
            ' Both accumulators are reset, so every search rebuilds the filter from all five
            ' fields.
            _filterText = " "
            _filterBuffer = ""
            ' Each field maps to one column. Most pass SecondNumberTextBox as the upper bound, but
            ' the fourth field uses Mont2. The first "Error" ends the search, and PerformClick
            ' reopens that field's menu.
            Query = BuildFilterClause(B1, FirstNumberTextBox, "M1.C1", SecondNumberTextBox) : If Query = "Error" Then B1.PerformClick() : Return
            _filterBuffer += Query
            Query = BuildFilterClause(SecondActionButton, NameTextBox, "M1.NamFil", SecondNumberTextBox) : If Query = "Error" Then SecondActionButton.PerformClick() : Return
            _filterBuffer += Query
            Query = BuildFilterClause(B3, TsnifTx, "M1.c3", SecondNumberTextBox) : If Query = "Error" Then B3.PerformClick() : Return
            _filterBuffer += Query
            Query = BuildFilterClause(FourthActionButton, Mont1, "M1.c4", Mont2) : If Query = "Error" Then FourthActionButton.PerformClick() : Return
            _filterBuffer += Query
            Query = BuildFilterClause(FifthActionButton, NotTx, "M1.c5", SecondNumberTextBox) : If Query = "Error" Then FifthActionButton.PerformClick() : Return
            _filterBuffer += Query
            ' LoadReport runs only after all five clauses are built. GBox then holds the summary
            ' that ShowReport sends as @FilterText.
            LoadReport() : GBox.Text = _filterText
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    Private Sub ShowFilterMenu(C As Control, N As TextBox, Types As Boolean)
        Try

            ' Types selects which operator group is shown. True shows the first three items and
            ' False shows the last three. Buttons one and four use the False group.
            If Types Then
                FirstMenuItem.Visible = True : SecondMenuItem.Visible = True : ThirdMenuItem.Visible = True : FourthMenuItem.Visible = False : FifthMenuItem.Visible = False : SixthMenuItem.Visible = False
            Else
                FourthMenuItem.Visible = True : FifthMenuItem.Visible = True : SixthMenuItem.Visible = True : FirstMenuItem.Visible = False : SecondMenuItem.Visible = False : ThirdMenuItem.Visible = False
            End If
            ' These two fields are what the menu item handlers later read and change.
            _activeControl = C : _activeTextBox = N
            ' Opens the menu at the button's bottom-right corner, in the button's own coordinates.
            GetSearchContextMenu().Show(C, C.Width, C.Height)
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqr.Text)
        End Try

    End Sub

    Private Sub ShowFilterMenuOne(sender As Object, e As EventArgs) Handles B1.Click
        ShowFilterMenu(B1, FirstNumberTextBox, False)
    End Sub

    Private Sub ShowFilterMenuTwo(sender As Object, e As EventArgs) Handles SecondActionButton.Click
        ShowFilterMenu(SecondActionButton, NameTextBox, True)
    End Sub

    Private Sub ShowFilterMenuThree(sender As Object, e As EventArgs) Handles B3.Click
        ShowFilterMenu(B3, TsnifTx, True)
    End Sub

    Private Sub ShowFilterMenuFour(sender As Object, e As EventArgs) Handles FourthActionButton.Click
        ShowFilterMenu(FourthActionButton, Mont1, False)
    End Sub

    Private Sub ShowFilterMenuFive(sender As Object, e As EventArgs) Handles FifthActionButton.Click
        ShowFilterMenu(FifthActionButton, NotTx, True)
    End Sub

    Private Sub ApplyMenuSelection(C As ToolStripMenuItem)
        Try
            Dim arr() As String = _activeControl.Text.Split(vbCrLf)
            ' Keeps the caption's first line and puts the chosen operator on the second line,
            ' where BuildFilterClause looks for it.
            _activeControl.Text = arr(0) + vbCrLf + C.Text
            ' The second bound box is shown only for the textboxes named "No1" and "Mont1", and
            ' only when the range item is chosen. Any other choice hides it.
            If _activeTextBox.Name = "No1" And C.Text = "أكبر من عدد" Then
                SecondNumberTextBox.Visible = True
            ElseIf _activeTextBox.Name = "No1" And C.Text <> "أكبر من عدد" Then
                SecondNumberTextBox.Visible = False
            ElseIf _activeTextBox.Name = "Mont1" And C.Text = "أكبر من عدد" Then
                Mont2.Visible = True
            ElseIf _activeTextBox.Name = "Mont1" And C.Text <> "أكبر من عدد" Then
                Mont2.Visible = False
            End If
            ' Focus moves to the value box so the user can type straight after choosing.
            _activeTextBox.Focus()

        Catch ex As Exception

            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    Private Sub SelectItemOne(sender As Object, e As EventArgs) Handles FirstMenuItem.Click
        ApplyMenuSelection(FirstMenuItem)
    End Sub

    Private Sub SelectItemTwo(sender As Object, e As EventArgs) Handles SecondMenuItem.Click
        ApplyMenuSelection(SecondMenuItem)
    End Sub

    Private Sub SelectItemThree(sender As Object, e As EventArgs) Handles ThirdMenuItem.Click
        ApplyMenuSelection(ThirdMenuItem)
    End Sub

    Private Sub SelectItemFour(sender As Object, e As EventArgs) Handles FourthMenuItem.Click
        ApplyMenuSelection(FourthMenuItem)
    End Sub

    Private Sub SelectItemFive(sender As Object, e As EventArgs) Handles FifthMenuItem.Click
        ApplyMenuSelection(FifthMenuItem)
    End Sub

    Private Sub SelectItemSix(sender As Object, e As EventArgs) Handles SixthMenuItem.Click
        ApplyMenuSelection(SixthMenuItem)
    End Sub

    Private Sub ClearSelection(sender As Object, e As EventArgs) Handles TsmC.Click
        Try
            ' Runs ApplyMenuSelection first. Because TsmC is not the range item, this hides any
            ' second bound box. The caption is then cut back to its first line.
            ApplyMenuSelection(TsmC)
            Dim arr() As String = _activeControl.Text.Split(vbCrLf) : _activeControl.Text = arr(0)
            ' Matches on the control's Name property, so the values must equal the textbox names
            ' set in the designer.
            Select Case _activeTextBox.Name
                Case "No1" : FirstNumberTextBox.Text = "" : SecondNumberTextBox.Text = ""
                Case "NamTx" : NameTextBox.Text = ""
                Case "TsnifTx" : TsnifTx.Text = ""
                Case "Mont1" : Mont1.Text = "" : Mont2.Text = ""
                Case "NotTx" : NotTx.Text = ""
            End Select
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    Private Sub HandleFilterKeyPress(sender As Object, e As KeyPressEventArgs) Handles MyBase.KeyPress
        ' Errors such as a missing ActiveControl are skipped, so a keypress never raises an error
        ' here.
        On Error Resume Next
        Select Case Me.ActiveControl.Name
            ' Keys are passed to SharedState.FilterNumericKey only for these four named controls,
            ' and other controls get them unchanged.
            Case "No1", "No2" : SharedState.FilterNumericKey(e, "")
            Case "ContntTx", "MsenfNo" : SharedState.FilterNumericKey(e, "")
        End Select
    End Sub
End Class
