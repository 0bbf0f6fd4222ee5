' Builds a schedule of dated rows with amounts in the detail grid, and handles the form's load,
' menu, exit and shortcut-key events. GenerateRows checks the price, dates and period settings,
' works out how many periods fit between the start and end dates, splits the total over them, and
' adds one row per period through DetailBindingSource. It can also raise the row amount by a
' percentage at fixed steps. CurrentAction, which the BMdh click handler sets, decides whether
' existing rows are replaced or a renewal is appended after them.
Imports App.ImageAssets
Imports App.Persistence
Imports ResourceStrings

Partial Public Class Home
    Inherits Form

    Private PeriodTypeName As String
    Private Sub GenerateRows()
        Dim IntervalName As String
        Try
            Dim PeriodsCount, StartPart, EndPart, UnitAmount, Remainder, RowAmount, TotalAmount As Object
            Dim StartTwoDayDp As New DateTimePicker
            ' Cleared first so that any early exit or caught exception leaves IsCompleted false;
            ' it becomes true only at the end of a full run.
            IsCompleted = False
            ' Three guard clauses: zero price, start and end less than one interval apart, or a
            ' period count below one or no period type. Each shows a message, moves the user to
            ' the matching control or menu, and leaves the grid untouched.
            If SharedState.ToDoubleSafe(PricEgarTx.Text) = 0 Then SharedState.ShowMessageDialog(StringTable.GetString(69846) & PricEgarBtn.Text, False, False, ImageResources.BitmapResource39(), Color.Blue) : PricEgarTx.Focus() : Exit Sub
            If DateDiff(StringTable.GetString(39290), StartEgarDP.Value, EndEgarDP.Value) < 1 Then SharedState.ShowMessageDialog(StringTable.GetString(69882), False, False, ImageResources.BitmapResource39(), Color.Blue) : BMdh.PerformClick() : Exit Sub
            If SharedState.ToLongSafe(CStr(PirodRqmTx.Value), 0) < 1 Or PirodTypCB.Text = "" Then SharedState.ShowMessageDialog(StringTable.GetString(70048), False, False, ImageResources.BitmapResource39(), Color.Blue) : BPirod.PerformClick() : Exit Sub
            ' FesDaysN is the number of interval units in one period; it multiplies every date
            ' step below.
            Dim FesDaysN As Integer = CInt(SharedState.ToLongSafe(PeriodCount, 0))
            ' Maps the period type text to the interval string passed to DateDiff/DateAdd. If the
            ' text matches no case, IntervalName stays unset.
            Select Case PirodTypCB.Text
                Case StringTable.GetString(55448) : IntervalName = StringTable.GetString(39290)
                Case StringTable.GetString(65138) : IntervalName = StringTable.GetString(70096)
                Case StringTable.GetString(55472) : IntervalName = StringTable.GetString(61486)
                Case StringTable.GetString(55482) : IntervalName = StringTable.GetString(4700)
            End Select
            Dim FindRow = 0
            ' A renewal starts the day after the previous end date and splits AmountValue; any
            ' other action starts at the start picker and splits the typed price.
            If CurrentAction = ReNew_Add.Name Then
                StartTwoDayDp.Value = EndEgar_Prv.Value.AddDays(+1)
                TotalAmount = AmountValue
            Else
                StartTwoDayDp.Value = StartEgarDP.Value
                TotalAmount = SharedState.ToDoubleSafe(PricEgarTx.Text)
            End If
            FindRow = 0
            Dim IntrvlTyp As Object
            Dim FesMus As Object
            ' For the fourth period type the span is counted in the third type's unit and later
            ' divided by 12. All other types count in their own unit and divide by 1.
            If IntervalName = StringTable.GetString(4700) Then IntrvlTyp = StringTable.GetString(61486) : FesMus = 12 Else IntrvlTyp = IntervalName : FesMus = 1
            StartPart = DatePart(StringTable.GetString(39290), StartTwoDayDp.Value)
            EndPart = DatePart(StringTable.GetString(39290), EndEgarDP.Value)
            ' When the start's date part is greater than the end's, the last partial period is not
            ' counted. Otherwise one is added. For example, a DateDiff of 10 with FesDaysN 3 gives
            ' 10\3 = 3, plus 1 = 4.
            If StartPart > EndPart Then
                PeriodsCount = DateDiff(IntrvlTyp, StartTwoDayDp.Value, EndEgarDP.Value) \ FesDaysN
            Else
                PeriodsCount = DateDiff(IntrvlTyp, StartTwoDayDp.Value, EndEgarDP.Value) \ FesDaysN + 1
            End If
            PeriodsCount = Fix(PeriodsCount / FesMus)

            '_________________________End Of Calendar____________________________
            If SharedState.ToLongSafe(CStr(PeriodsCount), 0) < 1 Then
                SharedState.ShowMessageDialog(StringTable.GetString(70124), False, False, ImageResources.BitmapResource39(), Color.Blue)
                ' Puts the price and end date back to their previous values so the form stays
                ' consistent with the last valid schedule.
                PricEgarTx.Text = PricEgar_Prv.Text : EndEgarDP.Value = EndEgar_Prv.Value : Exit Sub
            End If
            ' Depending on the price button's text, the total is either divided over the periods
            ' or used as the amount of each period. Only a division can leave a fractional
            ' Remainder. For example, 1000 / 3 gives 333.33…, so the remainder is 0.33….
            If PricEgarBtn.Text.Contains(StringTable.GetString(70190)) Then
                UnitAmount = SharedState.ToDoubleSafe(CStr(TotalAmount / PeriodsCount)) : Remainder = UnitAmount - Fix(UnitAmount)
            Else
                UnitAmount = SharedState.ToDoubleSafe(CStr(TotalAmount)) : Remainder = 0
            End If
            Dim AssemtInt As Integer = CInt(DateDiff(StringTable.GetString(4700), StartTwoDayDp.Value, EndEgarDP.Value))
            ' With a remainder, each row carries only the whole part, such as 333; the fractions
            ' are gathered into the last row after the loop.
            If Remainder > 0 Then
                RowAmount = Fix(UnitAmount)
            Else
                RowAmount = UnitAmount
            End If
            ' Counts the existing non-new rows in FindRow. Outside a renewal, it also appends
            ' their positive ids to SelectedIds with a separator before each.
            For Each GridRow As DataGridViewRow In Aqod_DofDGV.Rows
                If Not GridRow.IsNewRow Then
                    Dim RowId As Integer = CInt(SharedState.ToLongSafe(Aqod_DofDGV.Item(StringTable.GetString(1856), FindRow).Value.ToString, 0))
                    If RowId > 0 And CurrentAction <> ReNew_Add.Name Then SelectedIds &= StringTable.GetString(70204) & RowId
                    FindRow = FindRow + 1
                End If
            Next
            ' Outside a renewal the old rows are cleared and numbering restarts at 0; a renewal
            ' appends after the rows counted above.
            If CurrentAction <> ReNew_Add.Name Then
                Me.AqrDataSet.Aqod_Dof.Rows.Clear() : FindRow = 0
            End If
            Dim DltCtr = 0
            ' AqodMonCp is the first step, in units of the fourth interval, after which the
            ' increase applies; the Tag holds the step size.
            Dim AqodMonCp As Integer = CInt(SharedState.ToLongSafe(ZydaNsbaTx.Tag.ToString, 0))
            For Newer As Object = FindRow To PeriodsCount + FindRow - 1
                DetailBindingSource.AddNew()
                Aqod_DofDGV.Item(StringTable.GetString(14138), Newer).Value = Newer + 1
                ' Row start is the base date plus FesDaysN × DltCtr intervals; the end is the next
                ' row's start minus one day, so rows meet without gaps.
                Aqod_DofDGV.Item(StringTable.GetString(14170), Newer).Value = DateAdd(IntervalName, FesDaysN * DltCtr, StartTwoDayDp.Value).ToString(SharedState.ShortDateFormat)
                Aqod_DofDGV.Item(StringTable.GetString(14202), Newer).Value = DateAdd(IntervalName, FesDaysN * (DltCtr + 1), StartTwoDayDp.Value).AddDays(-1).ToString(SharedState.ShortDateFormat)
                ' Once a row's end boundary passes the current step, RowAmount is raised by
                ' ZydaNsbaTx.Text percent and the step moves on. The raise compounds: 333 at 10%
                ' becomes 366.3, and that value carries into later rows.
                If DateAdd(IntervalName, FesDaysN * (DltCtr + 1), StartTwoDayDp.Value) > DateAdd(StringTable.GetString(4700), AqodMonCp, StartTwoDayDp.Value) Then
                    RowAmount = SharedState.ToDoubleSafe(CStr(RowAmount)) * (1 + SharedState.ToDoubleSafe(ZydaNsbaTx.Text) / 100)
                    AqodMonCp += SharedState.ToLongSafe(ZydaNsbaTx.Tag.ToString, 0)
                End If
                Aqod_DofDGV.Item(StringTable.GetString(14220), Newer).Value = SharedState.ToDoubleSafe(CStr(RowAmount))
                Aqod_DofDGV.Item(StringTable.GetString(14234), Newer).Value = 0
                Aqod_DofDGV.Item(StringTable.GetString(14346), Newer).Value = SharedState.ToDoubleSafe(CStr(RowAmount))
                DltCtr = DltCtr + 1
            Next
            ' The last row is stretched to the chosen end date and gets the gathered fractions.
            ' For example, 0.33… × 3 + 333 gives about 334; if raises applied, RowAmount is the
            ' raised value.
            If Remainder > 0 Then
                Aqod_DofDGV.Item(StringTable.GetString(14202), PeriodsCount + FindRow - 1).Value = EndEgarDP.Value.ToString(SharedState.ShortDateFormat)
                Aqod_DofDGV.Item(StringTable.GetString(14220), PeriodsCount + FindRow - 1).Value = Remainder * PeriodsCount + RowAmount
                Aqod_DofDGV.Item(StringTable.GetString(14346), PeriodsCount + FindRow - 1).Value = Remainder * PeriodsCount + RowAmount
            End If
            DetailBindingSource.MoveFirst()
            UpdateTotals()
            IsCompleted = True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub
    Private Sub ShowPopupOnClick(e As Object, m As EventArgs) Handles BMdh.Click
        ' CurrentAction is recorded before the menu opens, so later steps such as GenerateRows see
        ' which button started the flow. The menu opens at the button's bottom-right corner.
        Try : CurrentAction = BMdh.Name : GetContextMenu().Show(BMdh, BMdh.Width, BMdh.Height) : Catch ex As Exception : MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqr.Text) : End Try
    End Sub
    Private Sub ShowSecondMenu(e As Object, m As EventArgs) Handles BPirod.Click
        Try : TrayMenu.Show(BPirod, BPirod.Width, BPirod.Height) : Catch ex As Exception : MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqr.Text) : End Try
    End Sub
    Private Sub OnFormLoad(e As Object, m As EventArgs) Handles MyBase.Load
        Try
            TrayMenu.Renderer = New ToolStripProfessionalRenderer(New ControlDarkCls) : GetContextMenu().Renderer = New ToolStripProfessionalRenderer(New ControlDarkCls) : GetMainMenu().Renderer = New ToolStripProfessionalRenderer(New ControlDarkCls)
            ' The price button text and the row label come from the local ini. If the ini has no
            ' value, the button text defaults to PricEgarT1's text.
            PricEgarBtn.Text = SharedState.LocalIni.GetString(StringTable.GetString(58362), StringTable.GetString(13388), PricEgarT1.Text)
            ViowRowLbl.Text = SharedState.GetIniIntegerText(StringTable.GetString(69356))
            Dim OpenMode As Integer = SharedState.LocalIni.GetInteger(StringTable.GetString(58362), StringTable.GetString(70272), 1)
            ' In open mode 2, with a positive id in the current query, the form goes straight to
            ' the find action instead of loading all data.
            If OpenMode = 2 And SharedState.ToLongSafe(CStr(CurrentQuery.GetInt(StringTable.GetString(41416), False)), 0) > 0 Then
                BFind.PerformClick()
            Else
                LoadAqodData() : LoadAqodDofData()
            End If
            ButMaximize.PerformClick()
            ' The toolbar actions start disabled, and edit state is set before moving to the last
            ' record.
            BNew.Enabled = False : EditButton.Enabled = False : BDelt.Enabled = False : BFind.Enabled = False : Tnql.Enabled = False : BPrnt.Enabled = False
            SetEditState(True, False) : UpdateTotals() : MainBindingSource.MoveLast()
            ' With no records and a mode below 2, a new record is started at once.
            If MainBindingSource.Count = 0 And OpenMode < 2 Then BNew.PerformClick()
        Catch ex As Exception : MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqr.Text) : End Try
    End Sub
    Private Sub ExitOrCancel(e As Object, m As EventArgs) Handles ExitButton.Click
        Try
            ' When the button shows the cancel text, it drops pending edits, reloads the details
            ' and resets the edit state; the form closes only if nothing is left to show.
            If ExitButton.Text = StringTable.GetString(2704) Then
                MainBindingSource.CancelEdit() : LoadAqodDofData() : SetEditState(True, False)
                If MainBindingSource.Count = 0 Then Close()
            Else
                Close()
            End If
        Catch ex As Exception : MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqr.Text) : End Try
    End Sub
    Private Sub HandleShortcutKeys(e As Object, m As KeyEventArgs) Handles MyBase.KeyDown
        ' Any error in a key handler is ignored and the next statement runs.
        On Error Resume Next
        Select Case m.KeyCode
            Case Keys.Return
                ' Outside the two named controls, Enter is swallowed and replaced by a sent key
                ' sequence; in those two controls Enter keeps its default behaviour.
                If ActiveControl.Name = StringTable.GetString(65426) Or ActiveControl.Name = StringTable.GetString(40430) Then Exit Sub Else m.SuppressKeyPress = True : SendKeys.Send(StringTable.GetString(2846))
            Case Keys.Insert : OkBut.PerformClick()
            Case Keys.F2 : BNew.PerformClick()
            Case Keys.F5 : SaveButton.PerformClick()
            Case Keys.F3 : EditButton.PerformClick()
            Case Keys.F7 : BFind.PerformClick()
            Case Keys.F8 : BDelt.PerformClick()
            Case Keys.F11 : BPrnt.PerformClick()
            Case Keys.Escape : ExitButton.PerformClick()
        End Select
    End Sub
    Private Sub ResetFields()
        ' Resets the counters and amount to 0 and both date pickers to today.
        DofatNoTx.Text = 0 : DatMnP.Value = Today : DatToP.Value = Today : MonteTx.Text = 0 : SendNumberLabel.Text = 0 : SendDateLabel.Text = ""
    End Sub
End Class
