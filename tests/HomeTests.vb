' The jobs of Home: units, lease contracts and their installments, from MainAqr's side menu.
Imports ResourceStrings

Public Class HomeTests

    <SetUp>
    Public Sub NewDatabase()
        TestSupport.FreshDatabase()
    End Sub

    Private Shared Function Ini(key As Integer) As String
        Return SharedState.LocalIni.GetString(StringTable.GetString(58362), StringTable.GetString(key), "")
    End Function

    ''' <summary>Opens Home on its own with the open mode that starts no new unit, so that the
    ''' test's contract is the current row.</summary>
    Private Shared Function OpenHome(Optional withContract As Boolean = True, Optional installments As Integer = 2) As Home
        SharedState.LocalIni.WriteString(StringTable.GetString(58362), StringTable.GetString(70272), "2")
        Dim f As New Home
        f.Show()
        If withContract Then AddContract(f, installments)
        Return f
    End Function

    ''' <summary>A contract (id 5) of 12000 for 2026 with its installments (ids 11, 12..., two by default), the first one paid.</summary>
    Private Shared Sub AddContract(f As Home, installments As Integer)
        Dim t = f.AqrDataSet.Aqod
        Dim r = t.NewRow()
        r(t.IDColumn) = 5 : r(t.BuildNamColumn) = "Tower" : r(t.TypColumn) = "Flat" : r(t.AqarNoColumn) = 3
        r(t.MoagrColumn) = True : r(t.AkdNoColumn) = "7" : r(t.PricEgarColumn) = 12000 : r(t.ZydaYearColumn) = 0 : r(t.ZydaNsbaColumn) = 0
        r(t.StartEgarColumn) = New Date(2026, 1, 1) : r(t.EndEgarColumn) = New Date(2026, 12, 31)
        Dim d = f.AqrDataSet.Aqod_Dof
        For n = 1 To installments
            Dim x = d.NewRow()
            x(StringTable.GetString(1856)) = 10 + n : x(d.AqodIDColumn) = 5 : x(StringTable.GetString(14138)) = n : x(StringTable.GetString(14220)) = 1000
            x(StringTable.GetString(14234)) = If(n = 1, 1000, 0) : x(StringTable.GetString(14346)) = If(n = 1, 0, 1000)
            x(StringTable.GetString(14170)) = "2026-0" & n & "-01" : x(StringTable.GetString(14202)) = "2026-0" & n & "-28"
            d.Rows.Add(x)
        Next
        t.Rows.Add(r)
        ' Mono binds the installments of a first contract only when its list is reset.
        f.MainBindingSource.ResetBindings(False) : f.Aqod_DofDGV.DataSource = Nothing : f.Aqod_DofDGV.DataSource = f.DetailBindingSource
    End Sub

    Private Shared Sub PressKey(f As Form, key As Keys)
        Raise(f, "OnKeyDown", New KeyEventArgs(key))
    End Sub

    Private Shared Sub Validate(c As Control)
        Raise(c, "OnValidated", EventArgs.Empty)
    End Sub

    ''' <summary>A click on a row of the installments grid, which makes its cell the grid's current one.</summary>
    Private Shared Sub ClickRow(f As Home, row As Integer)
        f.Aqod_DofDGV.CurrentCell = f.Aqod_DofDGV(2, row)
        Raise(f.Aqod_DofDGV, "OnCellMouseClick", New DataGridViewCellMouseEventArgs(2, row, 1, 1, New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0)))
    End Sub

    Private Shared Function Saw(w As DialogWatcher, text As String) As Boolean
        Return w.Shown.Any(Function(s) s.Contains(text))
    End Function

    <Test>
    Public Sub TheSideMenuOpensHomeWithItsIniModesAndANewUnitOnAnEmptyDatabase()
        SharedState.LocalIni.WriteString(StringTable.GetString(58362), StringTable.GetString(70272), "0")
        SharedState.LocalIni.WriteString(StringTable.GetString(58362), StringTable.GetString(13388), "mode-x")
        Using w As New DialogWatcher, main As New MainAqr
            main.Show()
            main.ButHome.PerformClick()
            Dim f = main.PnlContenr.Controls.OfType(Of Home).Single()
            Assert.That(f.PricEgarBtn.Text, [Is].EqualTo("mode-x"))
            ' The contracts' statement is hidden: it fails and shows its error.
            Assert.That(Saw(w, "SQLite error"), String.Join(vbLf, w.Shown))
            ' Nothing loaded, so Home starts a new unit (F2) and is in edit mode.
            Assert.That(f.MainBindingSource.Count, [Is].EqualTo(1))
            Assert.That(f.SaveButton.Enabled And Not f.BNew.Enabled, [Is].True)
        End Using
    End Sub

    <Test>
    Public Sub TheBuildingBrowserListsBuildingsTheirTilesAndTotalsAndGoesBack()
        TestSupport.Sql("INSERT INTO Buildings (ID_Aqr, Titl, typAqr, amel, typStopot) VALUES (0, 'Tower', '', 'a', 1), (0, 'Block', '', 'b', 0), (0, 'Other', 'x', 'c', 0)")
        TestSupport.Sql("INSERT INTO Units VALUES (0, 1, 3, 1, 1000, 400), (0, 2, 2, 0, 500, 500)")
        Dim kept = SharedState.DisplayOption
        Try
            Using w As New DialogWatcher, f = OpenHome(False)
                PressKey(f, Keys.F7)
                Assert.That(f.FlpPanel.Visible, [Is].True)
                Assert.That(f.FLPnl.Controls.Cast(Of Control).Skip(1).Select(Function(c) c.Text), [Is].EqualTo({"Block", "Tower"}))
                Dim replaced = f.FLPnl.Controls(1)
                f.findTx.Text = "Tow"
                Assert.That(f.FLPnl.Controls.Count, [Is].EqualTo(2))
                Assert.That(replaced.IsDisposed, [Is].True)
                ' The tiles' order is the sort preference, a hidden column name by default.
                SharedState.DisplayOption = "Titl"
                CType(f.FLPnl.Controls(0), Button).PerformClick()
                Assert.That(f.PnlShqa.Visible And Not f.FlpPanel.Visible, [Is].True)
                Dim tiles = f.FLShqa.Controls.OfType(Of Buiding).ToList()
                Assert.That(tiles.Select(Function(b) b.Titl.Text), [Is].EqualTo({"Block", "Other", "Tower"}))
                Assert.That(tiles(2).PanelColor, [Is].EqualTo(Drawing.Color.Green))
                Assert.That(tiles(2).Bakd.Visible, [Is].False)
                Assert.That({f.UntLb.Text, f.MontT.Text, f.MontP.Text, f.Montb.Text}, [Is].EqualTo({"5", FormatNumber(1500, 2), FormatNumber(600, 2), FormatNumber(900, 2)}))
                f.ButBack.PerformClick()
                Assert.That(f.FlpPanel.Visible And Not f.PnlShqa.Visible, [Is].True)
                ' A building's button shows its own tile and counts its own occupied and vacant units;
                ' the tile's view goes to a contract in that building.
                TestSupport.Sql("INSERT INTO Units VALUES (0, 1, 1, 1, 0, 0), (0, 1, 1, 0, 0, 0)")
                f.FLPnl.Controls.OfType(Of Button).Single(Function(b) b.Text = "Tower").PerformClick()
                Assert.That(f.FLShqa.Controls.OfType(Of Buiding).Select(Function(b) b.Titl.Text), [Is].EqualTo({"Tower"}))
                Assert.That({f.UntLb.Text, f.ManagerLinkFirst.Text, f.ManagerLinkSecond.Text}, [Is].EqualTo({"5", "2", "1"}))
                AddContract(f, 0)
                f.FLShqa.Controls.OfType(Of Buiding).Single().Bview.PerformClick()
                Assert.That(f.PnlShqa.Visible, [Is].False, String.Join(vbLf, w.Shown))
            End Using
        Finally
            SharedState.DisplayOption = kept
        End Try
    End Sub

    <Test>
    Public Sub ANewUnitTakesTheNextNumberOfItsBuildingAndType()
        TestSupport.Sql("INSERT INTO isAqodDB VALUES (4, 'Tower', 2, '7'), (9, 'Tower', 3, '8'), (6, 'Block', 2, '9')")
        Using w As New DialogWatcher, f = OpenHome()
            f.TypCB.Text = "2" : f.BuildNamTx.Text = "Tower" : f.CBrepet.Checked = True
            PressKey(f, Keys.F2)
            Assert.That(f.MainBindingSource.Count, [Is].EqualTo(2))
            Assert.That({f.AqarNoTx.Text, f.BuildNamTx.Text, f.TypCB.Text}, [Is].EqualTo({"5", "Tower", "2"}))
            Assert.That(f.SaveButton.Enabled, [Is].True)
        End Using
    End Sub

    <Test>
    Public Sub SavingAUnitRunsTheSaveProcedureWithItsName()
        Using w As New DialogWatcher With {.Drive = Function(d) TypeOf d Is WaitForm}, f = OpenHome()
            PressKey(f, Keys.F3)
            f.MoagrCB.Checked = False
            f.TabqCB.Text = "2" : f.MalkMobilTx.Text = "0551234567" : f.MalkNamTx.Text = "Owner A"
            PressKey(f, Keys.F5)
            Assert.That(TestSupport.Sql("SELECT AqarNam || '|' || BuildNam || '|' || AqarNo FROM Ejar WHERE ID = 5"), [Is].EqualTo("Tower Flat 3 2|Tower|3"), String.Join(vbLf, w.Shown))
            Assert.That(f.SaveButton.Enabled, [Is].False, String.Join(vbLf, w.Shown))
        End Using
    End Sub

    <Test>
    Public Sub TheSaveRefusesAShortNameAndAMissingOwnerMobile()
        Using w As New DialogWatcher, f = OpenHome()
            PressKey(f, Keys.F3)
            f.BuildNamTx.Text = "T"
            f.SaveButton.PerformClick()
            Assert.That(Saw(w, StringTable.GetString(72306)), String.Join(vbLf, w.Shown))
            f.BuildNamTx.Text = "Tower" : f.MalkMobilTx.Text = ""
            f.SaveButton.PerformClick()
            Assert.That(Saw(w, StringTable.GetString(72740)), String.Join(vbLf, w.Shown))
            Assert.That(TestSupport.Sql("SELECT COUNT(*) FROM Ejar"), [Is].EqualTo(0))
            Assert.That(f.SaveButton.Enabled, [Is].True)
        End Using
    End Sub

    <Test>
    Public Sub DeletingAUnitIsConfirmedFirstAndItsHiddenStatementFails()
        Using w As New DialogWatcher(DialogResult.Cancel), f = OpenHome()
            PressKey(f, Keys.F8)
            Assert.That(Saw(w, StringTable.GetString(73914)), String.Join(vbLf, w.Shown))
            Assert.That(f.MainBindingSource.Count, [Is].EqualTo(1))
        End Using
    End Sub

    <Test>
    Public Sub ThePeriodMenuSetsTheEndDateADayBeforeThePeriodEnds()
        Using w As New DialogWatcher, f = OpenHome()
            PressKey(f, Keys.F3)
            f.BMdh.PerformClick()
            f.StartEgarDP.Value = New Date(2026, 3, 1)
            f.ListMenuItemFour.PerformClick()
            Assert.That(f.EndEgarDP.Value.Date, [Is].EqualTo(New Date(2026, 6, 30)), String.Join(vbLf, w.Shown))
            f.BMdh.PerformClick()
            f.ListMenuItemSeven.PerformClick()
            Assert.That(f.EndEgarDP.Value.Date, [Is].EqualTo(New Date(2028, 2, 29)))
            Assert.That(f.EndEgarDP.Enabled, [Is].False)
            f.LstCustom.PerformClick()
            Assert.That(f.EndEgarDP.Enabled, [Is].True)
        End Using
    End Sub

    <Test>
    Public Sub TheScheduleIsNotBuiltForAZeroPrice()
        Using w As New DialogWatcher, f = OpenHome()
            PressKey(f, Keys.F3)
            f.PricEgarTx.Text = "0"
            f.PirodRqmTx.Value = 1 : f.PirodTypCB.SelectedIndex = 2
            f.PirodB.PerformClick()
            Assert.That(Saw(w, StringTable.GetString(69846)), String.Join(vbLf, w.Shown))
            Assert.That(f.Aqod_DofDGV.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow), [Is].EqualTo(2))
        End Using
    End Sub

    <Test>
    Public Sub RenewingAddsTheNewAmountAndExtendsTheEndByThePeriod()
        Using w As New DialogWatcher, f = OpenHome()
            f.BReNew.PerformClick()
            f.ReNew_Add.PerformClick()
            f.ListMenuItemFive.PerformClick()
            ' NewMont offers the share of the old price for one year: 12000 over 12 months, times 12.
            Assert.That(Saw(w, FormatNumber(12000, 2)), String.Join(vbLf, w.Shown))
            Assert.That(f.PricEgarTx.Text, [Is].EqualTo(FormatNumber(24000, 2)))
            Assert.That(f.EndEgarDP.Value.Date, [Is].EqualTo(New Date(2027, 12, 31)))
        End Using
    End Sub

    <Test>
    Public Sub RenewingIsCancelledInNewMontAndEndingIsConfirmedFirst()
        Using w As New DialogWatcher(DialogResult.Cancel), f = OpenHome()
            f.ReNew_Dlt.PerformClick()
            f.ListMenuItemOne.PerformClick()
            Assert.That(CDbl(f.PricEgarTx.Text), [Is].EqualTo(12000))
            f.BEndAkd.PerformClick()
            Assert.That(Saw(w, StringTable.GetString(75428)), String.Join(vbLf, w.Shown))
            Assert.That(f.MoagrCB.Checked, [Is].True)
        End Using
    End Sub

    <Test>
    Public Sub AnUnpaidInstallmentIsDeletedButAPaidOneIsKeptAndANumberIsRequired()
        Using w As New DialogWatcher, f = OpenHome()
            PressKey(f, Keys.F3)
            Dim monte = StringTable.GetString(14220)
            ClickRow(f, 0)
            f.DeltBut.PerformClick()
            Assert.That(Saw(w, StringTable.GetString(74348)), String.Join(vbLf, w.Shown))
            ClickRow(f, 1)
            f.DofatNoTx.Text = "0"
            f.OkBut.PerformClick()
            Assert.That(Saw(w, StringTable.GetString(74498)), String.Join(vbLf, w.Shown))
            ' With a number, the edit goes on to its date check, whose interval is hidden.
            f.DeltBut.PerformClick()
            Assert.That(f.AqrDataSet.Aqod_Dof.Select().Select(Function(r) CDbl(r(monte))), [Is].EqualTo({1000}))
        End Using
    End Sub

    <Test>
    Public Sub AfterADeletionTheNextChosenInstallmentIsTheOneDeleted()
        Using w As New DialogWatcher, f = OpenHome(installments:=4)
            PressKey(f, Keys.F3)
            For i = 1 To 2
                ClickRow(f, 1)
                f.DeltBut.PerformClick()
            Next
            Assert.That(f.AqrDataSet.Aqod_Dof.Select().Select(Function(r) CInt(r(StringTable.GetString(1856)))), [Is].EqualTo({11, 14}), String.Join(vbLf, w.Shown))
        End Using
    End Sub

    <Test>
    Public Sub LettersAreTypedInTheNameBoxesAndOnlyDigitsInTheNumberBoxes()
        Using w As New DialogWatcher, f = OpenHome()
            PressKey(f, Keys.F3)
            For Each box In {f.BuildNamTx, f.AkdNoTx}
                f.ActiveControl = box : box.Text = ""
                TypeText(box, "a1")
            Next
            Assert.That({f.BuildNamTx.Text, f.AkdNoTx.Text}, [Is].EqualTo({"a1", "1"}))
        End Using
    End Sub

    <Test>
    Public Sub ANewContractTakesTheNumberAfterTheHighestSerial()
        TestSupport.Sql("INSERT INTO isAqodDB (Serial) VALUES (7), (8), (9), (10)")
        Using w As New DialogWatcher, f = OpenHome()
            PressKey(f, Keys.F3)
            f.MoagrCB.Checked = False : f.MoagrCB.Checked = True
            Assert.That(f.AkdNoTx.Text, [Is].EqualTo("11"))
        End Using
    End Sub

    <Test>
    Public Sub AClickOnTheInstallmentsNewRowOfANewUnitKeepsTheProgramRunning()
        Using w As New DialogWatcher, f = OpenHome(False)
            PressKey(f, Keys.F2)
            Dim grid = f.Aqod_DofDGV, cell = grid.GetCellDisplayRectangle(2, grid.NewRowIndex, False)
            ' The unit's first installment, committed, is listed once, above the grid's new row.
            Assert.That({grid.Rows.Count, f.AqrDataSet.Aqod_Dof.Rows.Count}, [Is].EqualTo({2, 1}))
            Raise(grid, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, cell.X + 5, cell.Y + 5, 0))
        End Using
    End Sub

    <Test>
    Public Sub TheInstallmentMenuPaysThroughPaidWaySendsAndOpensTheVoucher()
        Using w As New DialogWatcher(DialogResult.Cancel), f = OpenHome()
            Dim up = GetType(DataGridView).GetMethod("OnCellMouseUp", BindingFlags.NonPublic Or BindingFlags.Instance)
            up.Invoke(f.Aqod_DofDGV, {New DataGridViewCellMouseEventArgs(2, 0, 1, 1, New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))})
            Assert.That(f.SadadF.Visible, [Is].True)
            up.Invoke(f.Aqod_DofDGV, {New DataGridViewCellMouseEventArgs(2, 1, 1, 1, New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))})
            Assert.That({f.RowIndx, f.idrow, CInt(f.SadadF.Visible)}, [Is].EqualTo({1, 12, 0}))
            f.SadadP.PerformClick()
            Assert.That(w.Shown.Any(Function(s) s.StartsWith(New PaidWay().Text & " |") AndAlso s.Contains(FormatNumber(1000, 2))), String.Join(vbLf, w.Shown))
            w.Shown.Clear()
            ' No SMS provider is set up here: the gateway reports that it sent nothing.
            f.BSms.PerformClick()
            Assert.That(Saw(w, "No Process"), String.Join(vbLf, w.Shown))
            w.Shown.Clear()
            ' The tax invoice wants selected rows, and says only that.
            f.Bill.PerformClick()
            Assert.That(w.Shown.Count = 1 AndAlso Saw(w, StringTable.GetString(143842)), String.Join(vbLf, w.Shown))
            w.Shown.Clear()
            f.SandS.PerformClick()
            Assert.That(w.Shown.Any(Function(s) s.StartsWith(New VoucherEntryForm().Text & " |")), String.Join(vbLf, w.Shown))
        End Using
    End Sub

    <Test>
    Public Sub ThePartyMenuAddsATenantShowsOneAndTheMobileFindsTheOwnersName()
        TestSupport.Sql("INSERT INTO EmpDb (Nam, MobilTx) VALUES ('Someone', '0500000000'), ('Owner B', '0551234567')")
        Using w As New DialogWatcher, f = OpenHome()
            Dim shown = ""
            w.Drive = Function(frm)
                          Dim card = TryCast(frm, Cust)
                          If card Is Nothing Then Return False
                          If card.FilterId > 0 Then
                              shown = card.NamTx.Text : card.DialogResult = DialogResult.Cancel
                          Else
                              card.NamTx.Text = "Tenant X" : card.MobilTx.Text = "0509999999" : card.BSav.PerformClick()
                          End If
                          Return True
                      End Function
            PressKey(f, Keys.F3)
            f.AmelBros.PerformClick()
            f.TMadd.PerformClick()
            Assert.That(TestSupport.Sql("SELECT Nam || '|' || Typ FROM Cust"), [Is].EqualTo("Tenant X|I_Tenant"), String.Join(vbLf, w.Shown))
            f.IdATLabel.Text = "1"
            f.TMDetlis.PerformClick()
            Assert.That(shown, [Is].EqualTo("Tenant X"))
            f.MalkMobilTx.Text = " 0551234567 "
            Validate(f.MalkMobilTx)
            Assert.That({f.MalkMobilTx.Text, f.MalkNamTx.Text, f.IdMTLabel.Text}, [Is].EqualTo({"0551234567", "Owner B", "2"}))
        End Using
    End Sub

    <Test>
    Public Sub ThePreferenceMenusSaveThePriceModeSortAndRowLimit()
        Dim kept = SharedState.DisplayOption
        Using w As New DialogWatcher With {.Drive = Function(d) TypeOf d Is WaitForm}, f = OpenHome()
            f.PricEgarT2.PerformClick()
            Assert.That(Ini(13388), [Is].EqualTo(f.PricEgarT2.Text))
            Assert.That(f.PricEgarBtn.Text, [Is].EqualTo(f.PricEgarT2.Text))
            f.sortid2.PerformClick()
            Assert.That(Ini(77812), [Is].EqualTo(StringTable.GetString(1856)))
            SharedState.DisplayOption = kept
            f.TSM25.PerformClick()
            Assert.That(SharedState.LocalIni.GetString(StringTable.GetString(74328), StringTable.GetString(69356), ""), [Is].EqualTo("25"))
            Assert.That(f.ViowRowLbl.Text, [Is].EqualTo("25"))
        End Using
    End Sub
End Class
