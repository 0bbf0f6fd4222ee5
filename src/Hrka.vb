' Lists Hrka debit/credit rows for a date range, with an opening-balance row and a totals row, and
' passes the same query to a report. BFind_Click builds a caption and extra WHERE clauses through
' BuildFilter, then LoadData composes a UNION query, keeps it in ReportQuery and fills
' FormDataSet.Hrka. PrintButton_Click reuses that stored query, so a search must have run before
' printing. The period menu items set the date pickers through SetPeriod and then run the same
' search. Both filter buttons share one menu; the chosen item is written on the button's second
' text line, and BuildFilter reads it back to pick the match style.
Imports App.Persistence

Public Class Hrka
    ''' <summary>
    ''' Runs the single-value sum queries that LoadData uses for the balance brought forward.
    ''' </summary>
    Private ReadOnly QueryHelper As New ClssQyery
    ''' <summary>
    ''' Written by LoadData and read by PrintButton_Click, so the report shows exactly the query the
    ''' grid was last filled with.
    ''' </summary>
    Private ReportQuery As String
    Private Declare Sub NativeReleaseCapture Lib "user32.dll" Alias "ReleaseCapture" ()
    Private Declare Sub NativeSendMessage Lib "user32.dll" Alias "SendMessage" (ByVal hWnd As IntPtr, ByVal msg As Integer, ByVal wParam As Integer, ByVal lParam As Integer)
    ''' <summary>
    ''' Form position saved by ButMaximize_Click just before docking, so ButNormal_Click can put the
    ''' form back in the same place.
    ''' </summary>
    Private NormalX As Integer, NormalY As Integer
    ''' <summary>
    ''' Search caption built in stages: BFind_Click sets the pay-type part, BuildFilter appends each
    ''' non-empty text filter, and BFind_Click adds the date range before copying it to GBox.
    ''' </summary>
    Private FilterCaption As String
    ''' <summary>
    ''' Set by ShowFilterMenu so the shared menu's item handlers know which button and text box they
    ''' apply to.
    ''' </summary>
    Private ActiveFilterButton As Control
    Private ActiveFilterTextBox As TextBox

    ''' <summary>
    ''' ApndSIQ carries the extra filter clauses from BuildFilter. The same clauses, plus the
    ''' pay-type clause added here, go into both the earlier-period sums and the in-range query, so
    ''' the balance brought forward follows the same filters as the listed rows.
    ''' </summary>
    Private Sub LoadData(ApndSIQ As String)
        ' Index 0 means no pay-type restriction; any other entry filters on the combo box text.
        If PayTypCb.SelectedIndex > 0 Then
            ApndSIQ = ApndSIQ & " AND PayTyp = '" & PayTypCb.Text & "' "
        Else
            ApndSIQ = ApndSIQ & " "
        End If

        Dim SumDebt_F As Double
        Dim SumCredt_F As Double
        ' PrevFilter takes every row before the start date; FLTR_QQUERY takes rows from the start
        ' date up to, but not including, the day after the end date, so the whole end day is
        ' included whatever its time.
        Dim PrevFilter As String = " AND StrID < #" & SharedState.FormatDateForReport(CStr(StartDatePicker.Value)) & "# "
        Dim FLTR_QQUERY As String = " AND StrID >= #" & SharedState.FormatDateForReport(CStr(StartDatePicker.Value)) & "# And StrID < #" & SharedState.FormatDateForReport(CStr(EndDatePicker.Value.AddDays(1))) & "#"
        SumDebt_F = SharedState.ToDoubleSafe(CStr(QueryHelper.GetText("SELECT SUM(Debt) FROM Hrka WHERE 1=1 And  Nots<>'رصيد افتتاحى'" & PrevFilter & ApndSIQ, False)))
        SumCredt_F = SharedState.ToDoubleSafe(CStr(QueryHelper.GetText("SELECT SUM(Credt) FROM Hrka WHERE 1=1 And  Nots<>'رصيد افتتاحى' " & PrevFilter & ApndSIQ, False)))
        ' Nets the two sides so only one stays non-zero. Example: debit 500 and credit 200 give
        ' debit 300, credit 0; debit 100 and credit 400 give debit 0, credit 300. Equal sums leave
        ' both at 0.
        If (SumDebt_F > SumCredt_F) Then
            SumDebt_F = SumDebt_F - SumCredt_F
            SumCredt_F = 0
        Else
            SumCredt_F = SumCredt_F - SumDebt_F
            SumDebt_F = 0
        End If

        Dim Hash As String = "#"
        Dim OpeningQuery As String, PrevDayLiteral As String
        ' The opening part selects marker rows stored from the day before the start date, then
        ' adds one synthesized row with the netted balance, StrID 0 and no date. The trailing
        ' UNION joins it to the main query below.
        PrevDayLiteral = Hash & SharedState.FormatDateForReport(CStr(StartDatePicker.Value.AddDays(-1))) & "#"
        OpeningQuery = "SELECT Debt, Credt, Nots, CAST(StrID as DATE) As Dat,PayTyp,Bank,StrID,ID FROM Hrka WHERE StrID >= " & PrevDayLiteral &
            " AND StrID < #" & SharedState.FormatDateForReport(CStr(StartDatePicker.Value)) & "#  And Nots='رصيد افتتاحى' UNION Select " & SumDebt_F &
            " As Debt, " & SumCredt_F & " As Credt,'رصيد افتتاحى' As Nots, Null As Dat,'' As PayTyp ,'' As Bank,0 As StrID  ,'' As ID UNION "
        ' When the earlier period nets to zero, the opening part is dropped entirely and the query
        ' starts with the main SELECT.
        If SharedState.ToDoubleSafe(CStr(SumDebt_F)) = 0.0 And SharedState.ToDoubleSafe(CStr(SumCredt_F)) = 0.0 Then
            OpeningQuery = ""
        End If

        ' The second UNION branch is the totals row: period sums plus the balance brought forward,
        ' labelled with the first note text when the debit side is larger and the second
        ' otherwise, and tagged with PayTyp '4'. Example: period debit 1000, credit 400 and
        ' opening debit 300 give 1300 against 400, so the first label.
        ReportQuery = OpeningQuery & "SELECT Debt, Credt, Nots, CAST(StrID as DATE) As Dat,PayTyp,Bank,StrID,ID FROM Hrka WHERE Nots<>'رصيد افتتاحى'" & FLTR_QQUERY & ApndSIQ &
            " UNION SELECT Sum(Debt)+" & SumDebt_F & " As Debt,Sum(Credt)+" & SumCredt_F & " As Credt,IIf(Sum(Debt)+" & SumDebt_F &
            ">Sum(Credt)+" & SumCredt_F & ",'مدين','دائن') As Nots,Null As Dat,'4' As PayTyp,'' As Bank,0 As StrID,'' As ID FROM Hrka WHERE Nots<>'رصيد افتتاحى'" & FLTR_QQUERY & ApndSIQ

        ' The table is emptied first because Fill merges rows into an existing table instead of
        ' replacing them.
        FormDataSet.Hrka.Rows.Clear()
        DataAdapter.SelectCommand.Connection = SharedState.AccessConnection
        DataAdapter.SelectCommand.CommandText = ReportQuery : DataAdapter.Fill(FormDataSet.Hrka)
    End Sub

    Private Sub CloseForm_Click(sender As Object, e As EventArgs) Handles ButClose.Click, BClos.Click
        Try
            Me.Close()
        Catch ex As Exception
            Call MsgBox(ex.Message, vbMsgBoxRight + vbInformation, MainAqr.Text)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Enter is turned into Tab to move between fields, F7 runs the search and F11 prints. On Error
    ''' Resume Next means a failed step here is ignored silently.
    ''' </summary>
    Private Sub Hrka_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        On Error Resume Next

        Select Case e.KeyCode
            Case Keys.Enter
                e.SuppressKeyPress = True
                SendKeys.Send("{TAB}")

            Case Keys.F7
                BFind.PerformClick()
            Case Keys.F11
                PrintButton.PerformClick()
        End Select
    End Sub

    Private Sub ButNormal_Click(sender As Object, e As EventArgs) Handles ButNormal.Click
        Try

            ' Undocking comes before moving, because Location has no visible effect while the form
            ' is docked to Fill.
            Me.Dock = DockStyle.None

            Me.Location = New Point(NormalX, NormalY)

            ButNormal.Visible = False
            ButMaximize.Visible = True
        Catch ex As Exception
            Call MsgBox(ex.Message, vbMsgBoxRight + vbInformation, MainAqr.Text)
            Exit Sub
        End Try
    End Sub

    Private Sub ButMaximize_Click(sender As Object, e As EventArgs) Handles ButMaximize.Click
        Try
            ' The position is saved before docking, since Dock = Fill moves the form and would
            ' overwrite it.
            NormalX = Me.Location.X : NormalY = Me.Location.Y
            Me.Dock = DockStyle.Fill
            ButMaximize.Visible = False
            ButNormal.Visible = True

        Catch ex As Exception
            Call MsgBox(ex.Message, vbMsgBoxRight + vbInformation, MainAqr.Text)
            Exit Sub
        End Try
    End Sub

    Private Sub ButMinimize_Click(sender As Object, e As EventArgs) Handles ButMinimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub BViow_Click(sender As Object, e As EventArgs) Handles BViow.Click
        Try
            DateMenu.Show(BViow, BViow.Width, BViow.Height)

        Catch ex As Exception
            Call MsgBox(ex.Message, vbMsgBoxRight + vbInformation, MainAqr.Text)
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' A double click switches between docked and normal through whichever size button is showing.
    ''' The capture release and message to the form's own handle are sent only while ButMaximize is
    ''' visible, that is, while the form is not docked.
    ''' </summary>
    Private Sub TitleBar_MouseDown(sender As Object, e As MouseEventArgs) Handles PictureBox1.MouseDown, titlForm.MouseDown
        On Error Resume Next
        If e.Clicks = 2 Then
            If ButNormal.Visible Then
                ButNormal.PerformClick()
            ElseIf ButMaximize.Visible Then
                ButMaximize.PerformClick()
            End If
        End If
        If ButMaximize.Visible Then
            NativeReleaseCapture()
            NativeSendMessage(Me.Handle, 274, 61458, 0)
        End If
    End Sub

    ''' <summary>
    ''' Offsets are days relative to today for the start and end pickers. Mode "MM" replaces the
    ''' start with the first of the current month, and "PMM" covers the previous month from its
    ''' first to its last day (the day before this month's first). Date filtering is switched on
    ''' before the pickers are set, and the search runs at the end.
    ''' </summary>
    Private Sub SetPeriod(startOffset As Int32, endOffset As Int32, caption As String, Optional mode As String = "")
        Try
            If Not DateCheckBox.Checked Then DateCheckBox.Checked = True
            StartDatePicker.Value = Today.AddDays(startOffset)
            EndDatePicker.Value = Today.AddDays(endOffset)
            If mode = "MM" Then
                Dim X1 As New DateTime(Today.Year, Today.Month, 1)
                StartDatePicker.Value = X1
                EndDatePicker.Value = Today.AddDays(endOffset)
            ElseIf mode = "PMM" Then
                Dim X1 As New DateTime(Today.Year, Today.Month, 1)
                StartDatePicker.Value = X1.AddMonths(-1)
                EndDatePicker.Value = X1.AddDays(-1)
            End If
            BFind.PerformClick()

        Catch ex As Exception
            Call MsgBox(ex.Message, vbMsgBoxRight + vbInformation, MainAqr.Text)
            Exit Sub
        End Try

    End Sub

    Private Sub PrintButton_Click(sender As Object, e As EventArgs) Handles PrintButton.Click
        Try
            Dim UnionParts As String = ""
            ' CChar(vbNewLine) is the carriage-return character only. Only pieces containing UNION
            ' are kept; the query from LoadData always has the totals UNION, so a single-line
            ' query passes through whole.
            Dim S() As String = ReportQuery.Split(CChar(vbNewLine))
            For Each Part As String In S
                If Part.Contains("UNION") Then UnionParts &= Part

            Next
            ReportQuery = UnionParts
            ' The report header gets the current time and the GBox caption, with quotes doubled so
            ' the caption cannot break the string literal.
            FrmRepV.HeaderAdapter.SelectCommand.CommandText = "SELECT '" & Now.ToString(SharedState.DateTimeFormat) & "' AS DTP,'" & Replace(GBox.Text, "'", "''") & "' AS DT2P"
            ' The grid's current sort is passed along, so the report follows the order chosen in
            ' DofatDGV.
            Call SharedState.ShowReport("Hrka", CStr(0), FrmRepV.ReportDataSet.Hrka.TableName, "RepHrka", ReportQuery, FrmRepV.ReportDataSet.Hrka, "Call 'Hrka'", True, Me.BindingSource.Sort, Nothing)
        Catch ex As Exception
            Call MsgBox(ex.Message, vbMsgBoxRight + vbInformation, MainAqr.Text)
            Exit Sub
        End Try

    End Sub

    Private Sub TodayMenuItem_Click(sender As Object, e As EventArgs) Handles TodayMenuItem.Click
        SetPeriod(0, 0, TodayMenuItem.Text)
    End Sub
    Private Sub YesterdayMenuItem_Click(sender As Object, e As EventArgs) Handles YesterdayMenuItem.Click
        SetPeriod(-1, -1, YesterdayMenuItem.Text)
    End Sub
    Private Sub Last7DaysMenuItem_Click(sender As Object, e As EventArgs) Handles Last7DaysMenuItem.Click
        SetPeriod(-7, 0, Last7DaysMenuItem.Text)
    End Sub
    Private Sub Last14DaysMenuItem_Click(sender As Object, e As EventArgs) Handles Last14DaysMenuItem.Click
        SetPeriod(-14, 0, Last14DaysMenuItem.Text)
    End Sub
    Private Sub Last30DaysMenuItem_Click(sender As Object, e As EventArgs) Handles Last30DaysMenuItem.Click
        SetPeriod(-30, 0, Last30DaysMenuItem.Text)
    End Sub
    Private Sub ThisWeekMenuItem_Click(sender As Object, e As EventArgs) Handles ThisWeekMenuItem.Click
        ' DayOfWeek counts Sunday as 0, so subtracting it starts the range on the Sunday of the
        ' current week.
        SetPeriod(-CInt(Now.DayOfWeek), 0, ThisWeekMenuItem.Text)

    End Sub
    Private Sub LastWeekMenuItem_Click(sender As Object, e As EventArgs) Handles LastWeekMenuItem.Click
        ' Example on a Wednesday (3): start offset -10 and end offset -4, the Sunday to Saturday
        ' of the week before.
        SetPeriod(-(CInt(Now.DayOfWeek) + 7), -(CInt(Now.DayOfWeek) + 1), LastWeekMenuItem.Text)
    End Sub
    Private Sub ThisMonthMenuItem_Click(sender As Object, e As EventArgs) Handles ThisMonthMenuItem.Click
        SetPeriod(0, 0, ThisMonthMenuItem.Text, "MM")
    End Sub
    Private Sub LastMonthMenuItem_Click(sender As Object, e As EventArgs) Handles LastMonthMenuItem.Click
        ' Both offsets are ignored in "PMM" mode, which sets both dates from the first of the
        ' current month.
        SetPeriod(0, 0, LastMonthMenuItem.Text, "PMM")
    End Sub

    ''' <summary>
    ''' Maximizing first records the starting position in NormalX/NormalY; index 0 starts with no
    ''' pay-type filter.
    ''' </summary>
    Private Sub Hrka_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ButMaximize.PerformClick()
            PayTypCb.SelectedIndex = 0
        Catch ex As Exception
            Call MsgBox(ex.Message, vbMsgBoxRight + vbInformation, MainAqr.Text)
            Exit Sub
        End Try
    End Sub

    Private Sub ThisYearMenuItem_Click(sender As Object, e As EventArgs) Handles ThisYearMenuItem.Click
        ' Example: on day 40 the offset is -39, which lands on the first of January.
        SetPeriod(-(Now.DayOfYear - 1), 0, ThisYearMenuItem.Text)

    End Sub

    ''' <summary>
    ''' Returns an " And ..." clause for columnName, or "" when the text box is empty, the number is
    ''' not positive, or an error occurs. The match style is found by checking which menu item's
    ''' text the button text contains, in this order, so an earlier item wins if its text also
    ''' appears in a later one. Items 1 and 2 match anywhere, item 3 matches the end of the value,
    ''' and items 4 and 5 need a positive whole number for equality.
    ''' </summary>
    Private Function BuildFilter(filterButton As Control, filterTextBox As TextBox, columnName As String) As String
        Try
            Dim V1 As String = ""
            Dim SafeText As String = Replace(filterTextBox.Text, "'", "''")
            If filterButton.Text.Contains(FilterMenuItem1.Text) Then
                If Trim(filterTextBox.Text) <> "" Then V1 = " And " & columnName & " Like '%" & SafeText & "%' "
            ElseIf filterButton.Text.Contains(FilterMenuItem2.Text) Then
                If Trim(filterTextBox.Text) <> "" Then V1 = " And " & columnName & " Like '%" & SafeText & "%' "
            ElseIf filterButton.Text.Contains(FilterMenuItem3.Text) Then
                If Trim(filterTextBox.Text) <> "" Then V1 = " And " & columnName & " Like '%" & SafeText & "' "
            ElseIf filterButton.Text.Contains(FilterMenuItem4.Text) Then
                If SharedState.ToLongSafe(filterTextBox.Text, 0) > 0 Then V1 = " And " & columnName & " = " & SharedState.ToLongSafe(filterTextBox.Text, 0)
            ElseIf filterButton.Text.Contains(FilterMenuItem5.Text) Then
                If SharedState.ToLongSafe(filterTextBox.Text, 0) > 0 Then V1 = " And " & columnName & " = " & SharedState.ToLongSafe(filterTextBox.Text, 0)
            ElseIf Trim(filterTextBox.Text) <> "" Then
                Call SharedState.ShowMessageDialog("نوع غير مصنف هام جدا اخبر المطور", False, False, Global.App.ImageAssets.ImageResources.BitmapResource39, Color.Blue)
                V1 = " OR 1=1 Or  TextBox Not Like "
            End If
            ' Only non-empty filters are added to the caption, each joined with the conjunction
            ' character and the button text with its spaces removed.
            If Trim(filterTextBox.Text) <> "" Then FilterCaption &= "و" & Replace(filterButton.Text, " ", "") & " " & filterTextBox.Text
            Return V1
        Catch ex As Exception
            Return ""

        End Try

    End Function

    Private Sub BFind_Click(sender As Object, e As EventArgs) Handles BFind.Click
        Try
            Dim Fltr As String = ""
            Dim FilterPart As String = ""
            ' Setting FilterCaption here, instead of appending, resets the caption that earlier
            ' searches built.
            Select Case PayTypCb.SelectedIndex
                Case 1
                    FilterCaption = "مدفوع نقدى"
                Case 2
                    FilterCaption = "عن طريق الاونلاين"
                Case Else
                    FilterCaption = "كل السجلات"

            End Select
            ' An end date before the start date stops the search before any query runs.
            If DateDiff(DateInterval.Day, StartDatePicker.Value, EndDatePicker.Value) < 0 Then
                Call SharedState.ShowMessageDialog("تاريخ انهاء القتره المالية اقل من تاريخ بداية القتره المالية", False, False, Global.App.ImageAssets.ImageResources.BitmapResource39, Color.Blue)
                EndDatePicker.Focus()
                Exit Sub
            End If
            FilterPart = BuildFilter(BankFilterButton, BankTx, "Bank")
            ' The marker from BuildFilter means no match style was chosen, so the filter menu is
            ' reopened for that button and the search stops.
            If FilterPart = " OR 1=1 Or  TextBox Not Like " Then
                BankFilterButton.PerformClick()
                Exit Sub
            End If
            Fltr &= FilterPart
            FilterPart = BuildFilter(NotesFilterButton, NotTx, "Nots")
            If FilterPart = " OR 1=1 Or  TextBox Not Like " Then
                NotesFilterButton.PerformClick()
                Exit Sub
            End If
            Fltr &= FilterPart
            FilterCaption &= " " & "من " & StartDatePicker.Value.ToString(SharedState.ShortDateFormat) & " الى " & EndDatePicker.Value.ToString(SharedState.ShortDateFormat)
            LoadData(Fltr)

            GBox.Text = FilterCaption
        Catch ex As Exception
            Call MsgBox(ex.Message, vbMsgBoxRight + vbInformation, MainAqr.Text)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' The first group holds items 1 to 3 and the second items 4 to 6. Both filter buttons in this
    ''' form ask for the first group.
    ''' </summary>
    Private Sub ShowFilterMenu(filterButton As Control, filterTextBox As TextBox, showFirstGroup As Boolean)
        Try
            If showFirstGroup Then
                FilterMenuItem1.Visible = True
                FilterMenuItem2.Visible = True
                FilterMenuItem3.Visible = True

                FilterMenuItem4.Visible = False
                FilterMenuItem5.Visible = False
                FilterMenuItem6.Visible = False
            Else
                FilterMenuItem4.Visible = True
                FilterMenuItem5.Visible = True
                FilterMenuItem6.Visible = True

                FilterMenuItem1.Visible = False
                FilterMenuItem2.Visible = False
                FilterMenuItem3.Visible = False

            End If

            ActiveFilterButton = filterButton
            ActiveFilterTextBox = filterTextBox
            FilterMenu.Show(filterButton, filterButton.Width, filterButton.Height)

        Catch ex As Exception
            Call MsgBox(ex.Message, vbMsgBoxRight + vbInformation, MainAqr.Text)
            Exit Sub
        End Try
    End Sub

    Private Sub BankFilterButton_Click(sender As Object, e As EventArgs) Handles BankFilterButton.Click
        ShowFilterMenu(BankFilterButton, BankTx, True)
    End Sub
    Private Sub NotesFilterButton_Click(sender As Object, e As EventArgs) Handles NotesFilterButton.Click
        ShowFilterMenu(NotesFilterButton, NotTx, True)

    End Sub
    ''' <summary>
    ''' The button text keeps only its caption before the first carriage return and gets the chosen
    ''' item as a new second line, so choosing again replaces the item instead of stacking lines.
    ''' </summary>
    Private Sub SelectFilterItem(Tsm As ToolStripMenuItem)
        Try
            Dim S() As String = ActiveFilterButton.Text.Split(CChar(vbNewLine))
            ActiveFilterButton.Text = S(0) & vbNewLine & Tsm.Text
            ActiveFilterTextBox.Focus()

        Catch ex As Exception
            Call MsgBox(ex.Message, vbMsgBoxRight + vbInformation, MainAqr.Text)
            Exit Sub
        End Try

    End Sub
    Private Sub FilterMenuItem1_Click(sender As Object, e As EventArgs) Handles FilterMenuItem1.Click
        SelectFilterItem(FilterMenuItem1)
    End Sub
    Private Sub FilterMenuItem2_Click(sender As Object, e As EventArgs) Handles FilterMenuItem2.Click
        SelectFilterItem(FilterMenuItem2)
    End Sub
    Private Sub FilterMenuItem3_Click(sender As Object, e As EventArgs) Handles FilterMenuItem3.Click
        SelectFilterItem(FilterMenuItem3)
    End Sub
    Private Sub FilterMenuItem4_Click(sender As Object, e As EventArgs) Handles FilterMenuItem4.Click
        SelectFilterItem(FilterMenuItem4)
    End Sub
    Private Sub FilterMenuItem5_Click(sender As Object, e As EventArgs) Handles FilterMenuItem5.Click
        SelectFilterItem(FilterMenuItem5)
    End Sub
    Private Sub FilterMenuItem6_Click(sender As Object, e As EventArgs) Handles FilterMenuItem6.Click
        SelectFilterItem(FilterMenuItem6)
    End Sub
    ''' <summary>
    ''' SelectFilterItem runs first so focus moves to the text box; the button text is then cut back
    ''' to its caption alone, and the text box matching the active button is emptied.
    ''' </summary>
    Private Sub FilterClearMenuItem_Click(sender As Object, e As EventArgs) Handles FilterClearMenuItem.Click
        Try
            SelectFilterItem(FilterClearMenuItem)
            Dim S() As String = ActiveFilterButton.Text.Split(CChar(vbNewLine))
            ActiveFilterButton.Text = S(0)
            Select Case ActiveFilterButton.Name

                Case BankFilterButton.Name
                    BankTx.Text = ""
                Case NotesFilterButton.Name
                    NotTx.Text = ""
            End Select

        Catch ex As Exception
            Call MsgBox(ex.Message, vbMsgBoxRight + vbInformation, MainAqr.Text)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' On Error Resume Next also covers the case where ActiveControl is Nothing. The filter boxes
    ''' pass Chr(13) to FilterNumericKey and the date pickers pass an empty string.
    ''' </summary>
    Private Sub Hrka_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        On Error Resume Next
        Select Case Me.ActiveControl.Name
            Case BankTx.Name, NotTx.Name
                Call SharedState.FilterNumericKey(e, Chr(13))

            Case StartDatePicker.Name, EndDatePicker.Name
                Call SharedState.FilterNumericKey(e, "")

        End Select

    End Sub

    Private Sub DofatDGV_Sorted(sender As Object, e As EventArgs) Handles DofatDGV.Sorted
        ' Sort is kept in BindingSource as "column DESC" or "column ASC" and flips on each sort,
        ' so the direction PrintButton_Click passes along follows repeated header clicks.
        If Me.BindingSource.Sort = "" & DofatDGV.SortedColumn.DataPropertyName & " DESC" Then
            Me.BindingSource.Sort = "" & DofatDGV.SortedColumn.DataPropertyName & " ASC"
        Else
            Me.BindingSource.Sort = "" & DofatDGV.SortedColumn.DataPropertyName & " DESC"
        End If

    End Sub

    Private Sub DofatDGV_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DofatDGV.CellFormatting
        Try
            ' Only the ID column is checked: -2 turns the row blue, and any value below -1 makes
            ' the row bold. Conversion errors go to the Catch, which only beeps.
            If DofatDGV.Columns(e.ColumnIndex).Name = "ID" Then
                If e.Value IsNot Nothing Then
                    Select Case e.Value
                        Case -2
                            DofatDGV.Rows(e.RowIndex).DefaultCellStyle.ForeColor = Color.Blue

                    End Select
                    If e.Value < -1 Then
                        DofatDGV.Rows(e.RowIndex).DefaultCellStyle.Font = New System.Drawing.Font(e.CellStyle.Font, FontStyle.Bold)

                    End If
                End If
            End If
        Catch ex As Exception
            Beep()
            Exit Sub
        End Try
    End Sub

    Private Sub DateCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles DateCheckBox.CheckedChanged

        ' The pickers can be edited only while date filtering is on; SetPeriod turns it on before
        ' writing dates.
        If DateCheckBox.Checked Then
            StartDatePicker.Enabled = True : EndDatePicker.Enabled = True
        Else
            StartDatePicker.Enabled = False : EndDatePicker.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Clears the date switch, pay type and both text filters, then runs the search with those
    ''' cleared settings.
    ''' </summary>
    Private Sub TSMAll_Click(sender As Object, e As EventArgs) Handles TSMAll.Click
        DateCheckBox.Checked = False
        PayTypCb.SelectedIndex = 0
        BankTx.Text = ""
        NotTx.Text = ""
        BFind.PerformClick()

    End Sub
End Class
