' Handles the contract form's new-record, renewal and period-choice actions, and looks up owner
' and tenant names by mobile number. Renewal takes two clicks: ReNew_Add or ReNew_Dlt stores its
' own name in CurrentAction, then a period menu item calls ApplyPeriod, which branches on that
' value to set dates and price before GenerateRows builds the installments. SaveButton.Enabled
' gates the name lookups and the serial number, so they only act while the form is editable. The
' shared state fields come from the imported SharedState module.
Imports App.Persistence.SharedState

Partial Public Class Home
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set from PirodTypCB.Text just before each GenerateRows call in ApplyPeriod.
    ''' </summary>
    Dim PeriodType As String
#Region "Add New Contrak"
    Private Sub SaveAndAddNew(e As Object, m As EventArgs) Handles BNew.Click
        Try
            ' Read before AddNew, while the fields still hold the current record. A non-numeric
            ' type counts as 0.
            Dim lastNo As Integer = CurrentQuery.GetInt("Select Max(AqodNoAq)  From isAqodDB where TypAq='" & Replace(BuildNamTx.Text, "'", "''") & "' and TypI=" & ToLongSafe(TypCB.Text, 0) & "", False)
            ' These values are captured now because AddNew moves the bindings to a blank row. The
            ' captured values are written back only when CBrepet is checked, except for the type,
            ' which is always restored.
            Dim AgrdTyp As String = TypCB.Text, buildNam As String = BuildNamTx.Text, typIndex As String = TypeComboBox.SelectedIndex, malkMobil As String = MalkMobilTx.Text, malkNam As String = MalkNamTx.Text
            ' LastAqarName keeps the previous property name for later use, and PendingCode is
            ' cleared for the new record.
            Dim adres As String = AdresTx.Text, nots As String = NotsTx.Text : LastAqarName = AqarNamTx.Text : PendingCode = ""
            ' The new row is committed before its installments are added: Mono lists no children
            ' of a row still being added. Its first installment is committed too (a click on the
            ' grid ends the program while it is pending), then the grid lists its rows anew: Mono's
            ' grid lists a committed row a second time.
            MainBindingSource.AddNew() : MainBindingSource.EndEdit() : Dim newRow = MainBindingSource.Position : DetailBindingSource.AddNew() : DetailBindingSource.EndEdit() : DetailBindingSource.ResetBindings(False) : MainBindingSource.Position = newRow : BuildNamTx.Focus()
            If CBrepet.Checked Then
                ' This is the highest existing number plus one.
                AqarNoTx.Text = ToLongSafe(lastNo, 0) + 1
                BuildNamTx.Text = buildNam : TypeComboBox.SelectedIndex = CInt(ToLongSafe(typIndex, 0)) : MalkMobilTx.Text = malkMobil : MalkNamTx.Text = malkNam : AdresTx.Text = adres
                ' The type dropdown is opened so the user can confirm it next.
                NotsTx.Text = nots : TabqCB.DroppedDown = True
            End If
            ' CurrentAction records that the form is in new-record mode. "جديد" is the label for
            ' new.
            CurrentAction = BNew.Name : TypCB.Text = AgrdTyp : Add_New.Text = "جديد"
            SetEditState(False, True)
        Catch ex As Exception
            ' On any failure above, the contract number field falls back to 1, and whatever steps
            ' had already run are kept.
            AkdNoTx.Text = 1
        End Try
    End Sub
#End Region

#Region "Open Aqar To Add New Aqod"
    Private Sub UpdateTodayDate(e As Object, m As EventArgs) Handles MoagrCB.CheckedChanged
        ' Each failing statement is skipped and the next one runs, so a failed serial query leaves
        ' the previous number in place without any message.
        On Error Resume Next
        If MoagrCB.Checked And SaveButton.Enabled Then
            SetInputEnabled(True) : DatDb.Value = Today
            Dim maxSerial As String = CurrentQuery.GetText("Select Max(Serial) From isAqodDB", False)
            ' The next number comes from the table-wide maximum Serial. For example, 41 gives 42.
            AkdNoTx.Text = ToLongSafe(maxSerial, 0) + 1
        Else : SetInputEnabled(False)
        End If
    End Sub
#End Region

#Region "Renew Egar"
    Private Sub ShowNewMenu(e As Object, m As EventArgs) Handles BReNew.Click
        Try
            ' Opening at (Width, Height) anchors the menu at the button's bottom-right corner.
            GetContextMenu2().Show(BReNew, BReNew.Width, BReNew.Height) : LastAqarName = AqarNamTx.Text
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqr.Text)
        End Try
    End Sub
    Private Sub ShowAddMenu(e As Object, m As EventArgs) Handles ReNew_Add.Click
        Try
            ' CurrentAction is read later by ApplyPeriod to choose the add-on-to-current-term
            ' branch.
            CurrentAction = ReNew_Add.Name : GetContextMenu().Show(BReNew, BReNew.Width, BReNew.Height)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqr.Text)
        End Try
    End Sub
    Private Sub ShowDeleteMenu(e As Object, m As EventArgs) Handles ReNew_Dlt.Click
        Try
            ' This picks ApplyPeriod's other branch, which prices the new term alone and starts it
            ' the day after the previous end.
            CurrentAction = ReNew_Dlt.Name : GetContextMenu().Show(BReNew, BReNew.Width, BReNew.Height)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqr.Text)
        End Try
    End Sub
    Private Sub LookupMalkMobile(e As Object, m As EventArgs) Handles MalkMobilTx.Validated
        Try
            If SaveButton.Enabled Then
                Dim vtrim As String = Trim(MalkMobilTx.Text)
                ' Shorter entries are left untouched, and no lookup is made.
                If vtrim.Length >= LastDigitsCount Then
                    MalkMobilTx.Text = vtrim
                    vtrim = CurrentQuery.GetText("select Nam from EmpDb where MobilTx='" & Replace(vtrim, "'", "''") & "'", False)
                    ' The Length > 1 check ignores empty or one-character results, so the name and
                    ' ID are filled only on a real match.
                    If vtrim.Length > 1 Then
                        MalkNamTx.Text = vtrim : IdMTLabel.Text = ToLongSafe(CurrentQuery.GetInt("select ID from EmpDb where MobilTx='" & Replace(MalkMobilTx.Text, "'", "''") & "'", False), 0)
                    End If
                    ' Focus moves to the name field whether or not a match was found.
                    MalkNamTx.Focus()
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub ShowMalkMenu(e As Object, m As EventArgs) Handles MalkBros.Click
        Try
            ' The same person menu serves the owner and tenant buttons, and PopupMode is what
            ' tells the two apart.
            PopupMode = "I_Owner" : GetPersonMenu().Show(MalkBros, MalkBros.Width, MalkBros.Height)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqr.Text)
        End Try
    End Sub

    Private Sub LookupAmelMobile(e As Object, m As EventArgs) Handles AmelMobilTx.Validated
        Try
            If SaveButton.Enabled Then
                Dim vtrim As String = Trim(AmelMobilTx.Text)
                If vtrim.Length >= LastDigitsCount Then
                    AmelMobilTx.Text = vtrim
                    vtrim = CurrentQuery.GetText("select Nam from EmpDb where MobilTx='" & Replace(vtrim, "'", "''") & "'", False)
                    If vtrim.Length > 1 Then
                        AmelNamTx.Text = vtrim : IdATLabel.Text = ToLongSafe(CurrentQuery.GetInt("select ID from EmpDb where MobilTx='" & Replace(AmelMobilTx.Text, "'", "''") & "'", False), 0)
                    End If
                    AmelNamTx.Focus()
                End If
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub ShowAmelMenu(e As Object, m As EventArgs) Handles AmelBros.Click
        Try
            PopupMode = "I_Tenant" : GetPersonMenu().Show(AmelBros, AmelBros.Width, AmelBros.Height)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqr.Text)
        End Try
    End Sub

#End Region

#Region "Minimize"
    Private Sub MinimizeWindow(e As Object, m As EventArgs) Handles ButMinimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
#End Region

    Private Sub OnDataError(e As Object, m As DataGridViewDataErrorEventArgs) Handles Aqod_DofDGV.DataError
        ' Setting Cancel stops the grid from raising its default error for bad cell values.
        m.Cancel = True
    End Sub

    Private Sub ToggleSort(e As Object, m As EventArgs) Handles Aqod_DofDGV.Sorted
        ' The sort alternates on each grid sort. If the binding sort is "Col Asc" it becomes "Col
        ' Desc". Any other state, including a different column, becomes "Col Asc".
        If DetailBindingSource.Sort = Aqod_DofDGV.SortedColumn.DataPropertyName & " Asc" Then
            DetailBindingSource.Sort = Aqod_DofDGV.SortedColumn.DataPropertyName & " Desc"
        Else
            DetailBindingSource.Sort = Aqod_DofDGV.SortedColumn.DataPropertyName & " Asc"
        End If
    End Sub
#Region "Button Choose Aqapir Date"

    ''' <summary>
    ''' Works out the share of the previous price for the chosen period. A year ("yyyy") is priced as 12
    ''' monthly shares, so a 12000 price over Jan 1 to Dec 31 gives 1000 per month: one month
    ''' yields 1000 and two years yield 24000.
    ''' </summary>
    Private Sub ApplyPeriod(e As String, m As Integer)
        Try
            ' These are the week-of-year numbers of the previous start and end. They decide
            ' whether a whole unit is added to the counted span.
            Dim DayT01 = DatePart("WW", StartEgar_Prv.Value), DayT02 = DatePart("WW", EndEgar_Prv.Value)
            Dim ToKnT As Object, ToMont As Object, Egar As Object, BInMont As Object
            If e = "yyyy" Then Egar = "m" : BInMont = 12 Else Egar = e : BInMont = 1
            ' DateDiff counts unit boundaries crossed, so Jan 1 to Dec 31 gives 11 months, and
            ' adding 1 gives 12. When the start falls in a later week of its year than the end
            ' does, the + 1 is skipped.
            If DayT01 > DayT02 Then
                ToMont = DateDiff(Egar, StartEgar_Prv.Value, EndEgar_Prv.Value)
            Else : ToMont = DateDiff(Egar, StartEgar_Prv.Value, EndEgar_Prv.Value) + 1
            End If
            ' ToKnT is the previous price per counted unit. AmountValue is that share times
            ' BInMont times m, for example 1000 × 12 × 2 = 24000 for two years.
            ToKnT = (ToDoubleSafe(PricEgar_Prv.Text) / ToMont) : AmountValue = ToDoubleSafe(ToKnT * BInMont) * ToLongSafe(m, 0)
            Dim MobTnb As New NewMont : MobTnb.MontTx.Text = FormatNumber(AmountValue, 2)
            If CurrentAction = ReNew_Add.Name Then
                MobTnb.ShowDialog()
                ' A DialogResult of 1 is OK, and the user may edit the suggested amount. Any other
                ' result leaves every field unchanged.
                If MobTnb.DialogResult = 1 Then AmountValue = ToDoubleSafe(MobTnb.MontTx.Text) Else Exit Sub
                ' When adding on, the extra amount is added to the previous price, and the start
                ' date stays as it is. For example, 12000 + 1000 gives 13000.
                PricEgarTx.Text = FormatNumber(ToDoubleSafe(PricEgar_Prv.Text) + AmountValue, 2)
                ' DateAdd clamps to a month's last day. For example, one month after Mar 31 gives
                ' Apr 30.
                EndEgarDP.Value = DateAdd(e, m, EndEgar_Prv.Value)
                ' Without a period count of at least 1 and a period type, no installments are
                ' built. The end picker is also not disabled on this path.
                If ToLongSafe(PirodRqmTx.Value, 0) < 1 Or PirodTypCB.Text.Length < 2 Then
                    Beep() : Exit Sub
                Else
                    PeriodCount = ToLongSafe(PirodRqmTx.Value, 0) : PeriodType = PirodTypCB.Text : GenerateRows()
                End If
                If IsCompleted Then
                    SavedNumber = AkdNoTx.Text
                    Add_New.Text = "تعديل" : SetEditState(False, True) : SetInputEnabled(True)
                End If
            ElseIf CurrentAction = ReNew_Dlt.Name Then

                MobTnb.ShowDialog()
                If MobTnb.DialogResult = 1 Then AmountValue = ToDoubleSafe(MobTnb.MontTx.Text) Else Exit Sub
                ' In this branch the price is the new amount alone, not added to the previous
                ' price.
                PricEgarTx.Text = FormatNumber(AmountValue, 2)
                ' The new term begins the day after the previous end. For example, Mar 31 gives a
                ' start of Apr 1.
                StartEgarDP.Value = EndEgar_Prv.Value.AddDays(1)
                EndEgarDP.Value = DateAdd(e, m, EndEgar_Prv.Value)
                If ToLongSafe(PirodRqmTx.Value, 0) < 1 Or PirodTypCB.Text.Length < 2 Then
                    Beep() : Exit Sub
                Else
                    PeriodCount = ToLongSafe(PirodRqmTx.Value, 0) : PeriodType = PirodTypCB.Text : GenerateRows()
                End If
                If IsCompleted Then
                    SavedNumber = AkdNoTx.Text
                    Add_New.Text = "تعديل" : SetEditState(False, True) : SetInputEnabled(True)
                End If
            ElseIf CurrentAction = BMdh.Name Then
                ' The end date is one day before the same date m units later. For example, a
                ' one-year term starting Jan 1 ends Dec 31, and then printing is triggered.
                EndEgarDP.Value = DateAdd(e, m, StartEgarDP.Value).AddDays(-1) : PrintButton.PerformClick()

            End If
            ' The end date is locked after each completed choice. Only the custom item (LstCustom)
            ' unlocks it for manual entry.
            EndEgarDP.Enabled = False
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqr.Text)
        End Try
    End Sub

    Private Sub ApplyOneMonth(e As Object, m As EventArgs) Handles ListMenuItemOne.Click
        ApplyPeriod("m", 1)
    End Sub

    Private Sub ApplyTwoMonths(e As Object, m As EventArgs) Handles ListMenuItemTwo.Click
        ApplyPeriod("m", 2)
    End Sub

    Private Sub ApplyThreeMonths(e As Object, m As EventArgs) Handles ListMenuItemThree.Click
        ApplyPeriod("m", 3)
    End Sub

    Private Sub ApplyFourMonths(e As Object, m As EventArgs) Handles ListMenuItemFour.Click
        ApplyPeriod("m", 4)
    End Sub

    Private Sub ApplySixMonths(e As Object, m As EventArgs) Handles ListMenuItemSix.Click
        ApplyPeriod("m", 6)
    End Sub

    ''' <summary>
    ''' Passes "yyyy", so this applies one year, as do the handlers below with 2 to 5 years.
    ''' </summary>
    Private Sub ApplyOneDay(e As Object, m As EventArgs) Handles ListMenuItemFive.Click
        ApplyPeriod("yyyy", 1)
    End Sub

    Private Sub ApplyTwoDays(e As Object, m As EventArgs) Handles ListMenuItemSeven.Click
        ApplyPeriod("yyyy", 2)
    End Sub

    Private Sub ApplyThreeDays(e As Object, m As EventArgs) Handles ListMenuItemEight.Click
        ApplyPeriod("yyyy", 3)
    End Sub

    Private Sub ApplyFourDays(e As Object, m As EventArgs) Handles ListMenuItemNine.Click
        ApplyPeriod("yyyy", 4)
    End Sub

    Private Sub ApplyFiveDays(e As Object, m As EventArgs) Handles ListMenuItemTen.Click
        ApplyPeriod("yyyy", 5)
    End Sub

    Private Sub EnableEndDatePicker(e As Object, m As EventArgs) Handles LstCustom.Click
        Try
            EndEgarDP.Enabled = True
        Catch ex As Exception
            MsgBox(_lastResult, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqr.Text)
        End Try
    End Sub
#End Region

End Class
