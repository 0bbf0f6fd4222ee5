' The receipts, vouchers and contract lists: AkdEgar, ContractsForm with RentalContractForm,
' MainForm with VoucherEntryForm, PaidWay (through SharedState.SavePaymentRecord) and CustBros.
Public Class ReceiptTests

    <SetUp>
    Public Sub NewDatabase()
        TestSupport.FreshDatabase()
    End Sub

    <TearDown>
    Public Sub CloseReports()
        For Each r In Application.OpenForms.OfType(Of FrmRepV)().ToList()
            r.Close()
        Next
    End Sub

    ''' <summary>Runs act once on the first modal form of type T the program shows (posted to its
    ''' message loop); other dialogs are answered by the watcher.</summary>
    Private Shared Sub DriveModal(Of T As Form)(w As DialogWatcher, act As Action(Of T))
        Dim taken As T = Nothing
        w.Drive = Function(f)
                      If Not TypeOf f Is T Then Return False
                      If taken Is Nothing Then taken = CType(f, T) : f.BeginInvoke(Sub() act(taken))
                      Return f Is taken
                  End Function
    End Sub

    Private Shared Function Count(sql As String) As Long
        Return CLng(TestSupport.Sql(sql))
    End Function

    ' 1. AkdEgar
    <Test>
    Public Sub AkdEgarOpensOnTheReminderDateAndSearchesByACriterion()
        ' The given statement matches NAToqfEgar against the clause the search builds.
        TestSupport.Sql("INSERT INTO Datas (Type_Egar, DateEgar, NAToqfEgar, AkdNo) VALUES ('', '2026-01-05', 'And T2.TypeRent=عقار|And T2.NumContr=5|', '5')")
        TestSupport.Sql("INSERT INTO Datas (Type_Egar, DateEgar, NAToqfEgar, AkdNo) VALUES ('', '2026-01-05', 'And T2.TypeRent=عقار|And T2.NumContr=6|', '6')")
        Using w As New DialogWatcher, f As New AkdEgar
            f.Show()
            Assert.That(f.CodeDatePicker.Value.Date, [Is].EqualTo(Today.AddDays(SharedState.ReminderDays)))
            f.TypeComboBox.SelectedIndex = 1
            f.FirstActionButton.PerformClick()
            f.EditMenuItem.PerformClick()
            f.SearchBox.Text = "5"
            f.BFind.PerformClick()
            Assert.That(w.Shown, [Is].Empty)
            Assert.That(f.AkodEgarDGV.Rows.Count, [Is].EqualTo(1))
            Assert.That(f.AkodEgarDGV.Rows(0).Cells("AkdNo").Value, [Is].EqualTo("5"))
            Assert.That(f.GBox.Text, Does.Contain("ايجار سنوي 5"))
        End Using
    End Sub

    <Test>
    Public Sub AkdEgarRefusesAValueWithoutAnOperatorAndItsPresetsSetTheEndDate()
        Using w As New DialogWatcher, f As New AkdEgar
            f.Show()
            f.SearchBox.Text = "5"
            f.BFind.PerformClick()
            Assert.That(w.Shown.Single(), Does.Contain("الاختيار غير صحيح"))
            f.SaveMenuItem.PerformClick()
            Assert.That(f.DataCheckBox.Checked And f.CodeDatePicker.Value.Date = Today.AddDays(7))
            f.SearchMenuItem.PerformClick()
            Assert.That(f.CodeDatePicker.Value.Date, [Is].EqualTo(New Date(Today.Year, Today.Month, 1).AddMonths(1).AddDays(-1)))
            f.HelpMenuItem.PerformClick()
            Assert.That(f.CodeDatePicker.Value.Date, [Is].EqualTo(New Date(Today.Year, 12, 31)))
            f.TSMAll.PerformClick()
            Assert.That(f.DataCheckBox.Checked Or f.SearchBox.Text <> "", [Is].False)
            ' A second criterion replaces the first; the clear item empties the field and its label.
            f.FirstActionButton.PerformClick() : f.EditMenuItem.PerformClick() : f.DeleteMenuItem.PerformClick()
            Assert.That(f.FirstActionButton.Text, Does.Contain(f.DeleteMenuItem.Text).And.Not.Contain(f.EditMenuItem.Text))
            f.SearchBox.Text = "5"
            f.CopyMenuItem.PerformClick()
            Assert.That({f.FirstActionButton.Text, f.SearchBox.Text}, [Is].EqualTo({"رقم العقد", ""}))
        End Using
    End Sub

    <Test>
    Public Sub AkdEgarsPrintRunsTheHeaderStatementItSets()
        Using w As New DialogWatcher, f As New AkdEgar
            f.Show()
            f.PrintButton.PerformClick()
            ' ComAdapter is the adapter ShowReport fills the header from.
            Assert.That(ReportForm.ComAdapter.SelectCommand.CommandText, Does.StartWith("SELECT [UserFinalView]"))
            Assert.That(w.Shown, Has.None.Contains("Value cannot be null"))
        End Using
    End Sub

    ' 2. ContractsForm
    <Test>
    Public Sub ContractsFormDeletesTheChosenReceipt()
        TestSupport.Sql("INSERT INTO SndK (SndNo, Mont, Nam, Typ) VALUES (3, 100, 'Tenant', ''), (4, 250, 'Tenant', '8sqd')")
        Using w As New DialogWatcher, f As New ContractsForm
            f.Show()
            ' The list's own statement is hidden: the rows are read here in its stead (and the grid
            ' bound again, as Mono's grid does not take up the columns the fill adds).
            f.FormDataAdapter.SelectCommand.Connection = SharedState.AccessConnection
            f.FormDataAdapter.SelectCommand.CommandText = "SELECT * FROM SndK_Rep"
            f.FormDataAdapter.Fill(f.ReportData.SndK_Rep)
            f.DofatDGV.DataSource = Nothing : f.DofatDGV.DataSource = f.FormBindingSource
            ' A contract receipt is printed with its amount in words.
            Raise(f.DofatDGV, "OnCellMouseUp", New DataGridViewCellMouseEventArgs(1, 1, 1, 1, New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0)))
            f.PrintMenuItem.PerformClick()
            Assert.That(ReportForm.GetReportAdapter().SelectCommand.CommandText, Does.Contain(Global.NumberWords.AmountInWords.ConvertToWords(250)))
            Raise(f.DofatDGV, "OnCellMouseUp", New DataGridViewCellMouseEventArgs(1, 0, 1, 1, New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0)))
            f.BDelt.PerformClick()
            Assert.That(Count("SELECT COUNT(*) FROM SndK"), [Is].EqualTo(1))
            Assert.That(f.DofatDGV.Rows.Count, [Is].EqualTo(1))
        End Using
    End Sub

    <Test>
    Public Sub ContractsFormSetsItsPresetRangesAndOpensTheReceiptEntry()
        Using w As New DialogWatcher, f As New ContractsForm
            f.Show()
            f.ViewMenuItem.PerformClick()
            Assert.That(f.StartDatePicker.Value.Date, [Is].EqualTo(Today.AddDays(-7)))
            f.SettingsAdvancedMenuItem.PerformClick()
            Assert.That(f.StartDatePicker.Value.Date, [Is].EqualTo(New Date(Today.Year, Today.Month, 1).AddMonths(-1)))
            Assert.That(f.EndDatePicker.Value.Date, [Is].EqualTo(New Date(Today.Year, Today.Month, 1).AddDays(-1)))
            ' The amount's range criterion shows its second box; the clear item empties both.
            f.FourthActionButton.PerformClick()
            f.SixthMenuItem.PerformClick()
            Assert.That(f.Mont2.Visible, [Is].True)
            f.Mont1.Text = "5" : f.Mont2.Text = "9"
            f.TsmC.PerformClick()
            Assert.That(f.Mont1.Text & f.Mont2.Text, [Is].Empty)
            Dim opened As Form = Nothing
            w.Drive = Function(v)
                          If TypeOf v Is RentalContractForm Then opened = v
                          Return False
                      End Function
            f.BNew.PerformClick()
            Assert.That(opened, [Is].Not.Null)
        End Using
    End Sub

    ' 3. RentalContractForm
    <Test>
    Public Sub ANewReceiptTakesTheNextNumberAndIsSaved()
        TestSupport.Sql("INSERT INTO SndK (SndNo, Mont) VALUES (7, 10)")
        Using w As New DialogWatcher, f As New RentalContractForm
            f.Show()
            Assert.That(f.SndNoTx.Text, [Is].EqualTo("8"))
            f.MontTx.Text = "150" : f.MobilTx.Text = "0501234567" : f.NamTx.Text = "Tenant A"
            f.BSav.PerformClick()
            Assert.That(w.Shown, [Is].Empty)
            Assert.That(Count("SELECT COUNT(*) FROM SndK WHERE SndNo = 8 AND Mont = 150 AND Nam = 'Tenant A'"), [Is].EqualTo(1))
            Assert.That(Count("SELECT COUNT(*) FROM Cust WHERE Nam = 'Tenant A'"), [Is].EqualTo(1))
            Assert.That(f.IDTx.Text, [Is].EqualTo(CStr(TestSupport.Sql("SELECT id_sndk FROM SndK WHERE SndNo = 8"))))
            f.BPrnt.PerformClick()
            Assert.That(w.Shown, [Is].Empty)
            Assert.That(ReportForm.GetReportDataSet().SndK.Rows.Count, [Is].EqualTo(1))
            Assert.That(ReportForm.ReportData.Company.Rows(0)("DT2P"), [Is].EqualTo(Global.NumberWords.AmountInWords.ConvertToWords(150)))
        End Using
    End Sub

    <Test>
    Public Sub AReceiptWithATakenNumberOrNoAmountIsRefused()
        TestSupport.Sql("INSERT INTO SndK (SndNo, Mont) VALUES (7, 10)")
        Using w As New DialogWatcher, f As New RentalContractForm
            f.Show()
            f.MobilTx.Text = "0501234567" : f.NamTx.Text = "Tenant A"
            f.BSav.PerformClick()
            f.SndNoTx.Text = "7" : f.MontTx.Text = "150"
            f.BSav.PerformClick()
            Assert.That(w.Shown.Count, [Is].EqualTo(2))
            Assert.That(w.Shown(0), Does.Contain("يرجى إدخال المبلغ"))
            Assert.That(w.Shown(1), Does.Contain("رقم السند موجود مسبقا"))
            Assert.That(Count("SELECT COUNT(*) FROM SndK"), [Is].EqualTo(1))
        End Using
    End Sub

    <Test>
    Public Sub AChosenReceiptIsEditedInPlaceUnderItsOwnNumber()
        TestSupport.Sql("INSERT INTO SndK (SndNo, Mont, Nam, Mobil) VALUES (7, 10, 'Tenant A', '0501234567')")
        Dim id = CInt(TestSupport.Sql("SELECT id_sndk FROM SndK"))
        Using w As New DialogWatcher, f As New RentalContractForm With {.FilterId = id, .PublishedContractNo = 7}
            f.Show()
            Assert.That(f.NamTx.Text, [Is].EqualTo("Tenant A"))
            f.MontTx.Text = "25"
            f.BSav.PerformClick()
            Assert.That(w.Shown, [Is].Empty)
            Assert.That(TestSupport.Sql("SELECT group_concat(SndNo || ':' || Mont) FROM SndK"), [Is].EqualTo("7:25.0"))
        End Using
    End Sub

    <Test>
    Public Sub AChosenReceiptPrintsOnItsReportFile()
        TestSupport.Sql("INSERT INTO SndK (SndNo, Mont, Nam) VALUES (7, 10, 'Tenant A')")
        Dim id = CInt(TestSupport.Sql("SELECT id_sndk FROM SndK"))
        Using w As New DialogWatcher, f As New RentalContractForm With {.FilterId = id, .PublishedContractNo = 7}
            f.Show()
            f.BExt.PerformClick()
            f.BPrnt.PerformClick()
            Assert.That(w.Shown, [Is].Empty)
            Assert.That(ReportForm.ReportV.LocalReport.ReportPath, Does.EndWith("SndKRep.rdlc"))
        End Using
    End Sub

    ' 4. MainForm
    <Test>
    Public Sub MainFormSetsItsPresetRangesAndOpensTheVoucherEntry()
        Using w As New DialogWatcher, f As New MainForm
            f.Show()
            f.ViewMenuItem.PerformClick()
            Assert.That(f.StartDatePicker.Value.Date, [Is].EqualTo(Today.AddDays(-7)))
            f.UsersMenuItem.PerformClick()
            Assert.That(f.StartDatePicker.Value.Date, [Is].EqualTo(New Date(Today.Year, Today.Month, 1)))
            Dim opened As VoucherEntryForm = Nothing
            w.Drive = Function(v)
                          If TypeOf v Is VoucherEntryForm Then opened = v
                          Return False
                      End Function
            f.BNew.PerformClick()
            Assert.That(opened, [Is].Not.Null)
        End Using
    End Sub

    ' 5. VoucherEntryForm
    <Test>
    Public Sub ANewVoucherUnderAFreeNumberAddsItsPartyAndItsCommissionVoucher()
        TestSupport.Sql("INSERT INTO SndS (SndNo, Mont) VALUES (20, 5)")
        Using w As New DialogWatcher, f As New VoucherEntryForm With {.srfamola = 50, .srfbynAmola = "Commission"}
            f.Show()
            Assert.That(f.SndNoTx.Text, [Is].EqualTo("21"))
            f.MontTx.Text = "300" : f.MobilTx.Text = "0551112222" : f.NamTx.Text = "New Party" : f.AqarNamTx.Text = "Tower"
            f.PayTypCb.SelectedIndex = 0
            f.SndNoTx.Text = "20"
            f.BSav.PerformClick()
            Assert.That(w.Shown.Single(), Does.Contain("رقم السند موجود مسبقا"))
            f.SndNoTx.Text = "21"
            f.BSav.PerformClick()
            Assert.That(w.Shown.Count, [Is].EqualTo(1))
            Assert.That(Count("SELECT COUNT(*) FROM Cust WHERE Nam = 'New Party' AND Mobil <> ''"), [Is].EqualTo(1))
            Assert.That(TestSupport.Sql("SELECT group_concat(SndNo || ':' || Mont || ':' || AqarNam) FROM SndS WHERE SndNo > 20"), [Is].EqualTo("21:300.0:Tower,22:50.0:Tower"))
            Assert.That(f.BPrnt.Enabled)
            ' The form holds the voucher it saved, not the commission voucher after it.
            Assert.That(f.IDTx.Text, [Is].EqualTo(CStr(TestSupport.Sql("SELECT Snd_ID FROM SndS WHERE SndNo = 21"))))
        End Using
    End Sub

    <Test>
    Public Sub AChosenVoucherIsPrintedWithItsAmountInWordsOrEditedInPlace()
        TestSupport.Sql("INSERT INTO SndS (SndNo, SndDate, SndDateTx, Mont, AqarNam, PayTyp) VALUES (20, '2026-01-05', '05/01/2026', 5, 'Tower', 'نقدا')")
        TestSupport.Sql("INSERT INTO Cust (Mobil, Nam) VALUES ('0551112222', 'Old Party')")
        Dim id = CInt(TestSupport.Sql("SELECT Snd_ID FROM SndS WHERE SndNo = 20"))
        Using w As New DialogWatcher, f As New VoucherEntryForm With {.IDFltr = id, .SndNoPub = 20}
            f.Show()
            f.BExt.PerformClick()
            f.BPrnt.PerformClick()
            Assert.That(w.Shown, [Is].Empty)
            Assert.That(ReportForm.ReportDataSet.SndS.Rows.Count, [Is].EqualTo(1))
            Assert.That(ReportForm.ReportData.Company.Rows(0)("AmountWords"), [Is].EqualTo(Global.NumberWords.AmountInWords.ConvertToWords(5)))
        End Using
        Using w As New DialogWatcher, f As New VoucherEntryForm With {.IDFltr = id, .SndNoPub = 20}
            f.Show()
            f.MontTx.Text = "75" : f.MobilTx.Text = "0551112222" : f.NamTx.Text = "Old Party"
            f.BSav.PerformClick()
            Assert.That(w.Shown, [Is].Empty)
            Assert.That(TestSupport.Sql("SELECT group_concat(Snd_ID || ':' || SndNo || ':' || Mont) FROM SndS WHERE SndNo = 20"), [Is].EqualTo(id & ":20:75.0"))
        End Using
    End Sub

    <Test>
    Public Sub APrintedVoucherSpellsItsAmountInSeparateWords()
        TestSupport.Sql("INSERT INTO SndS (SndNo, SndDate, SndDateTx, Mont, AqarNam, PayTyp) VALUES (20, '2026-01-05', '05/01/2026', 234, 'Tower', 'نقدا')")
        Dim id = CInt(TestSupport.Sql("SELECT Snd_ID FROM SndS"))
        Using w As New DialogWatcher, f As New VoucherEntryForm With {.IDFltr = id, .SndNoPub = 20}
            f.Show()
            f.BExt.PerformClick()
            f.BPrnt.PerformClick()
            Assert.That(ReportForm.ReportData.Company.Rows(0)("AmountWords"), [Is].EqualTo("مائتان و أربعة و ثلاثون ريال " & SharedState.CurrencySymbol))
        End Using
    End Sub

    ' 6. PaidWay, through SharedState.SavePaymentRecord
    Private Shared Function InstallmentGrid() As DataGridView
        Dim g As New DataGridView With {.AllowUserToAddRows = False}
        For Each n In {22282, 14294, 14318, 14334, 13364, 13680}
            g.Columns.Add(ResourceStrings.StringTable.GetString(n), "")
        Next
        g.Rows.Add("1000", "12", "", "", "", "Rent")
        Return g
    End Function

    <Test>
    Public Sub PayingAnInstallmentFillsPaidWayAndHandsItsValuesOn()
        Using w As New DialogWatcher, g = InstallmentGrid()
            Dim seen As New List(Of String)
            DriveModal(Of PaidWay)(w, Sub(p)
                                          seen.AddRange({p.M_Tx.Text, p.SndNoTx.Text, p.Not_Tx.Text})
                                          p.P_Tx.Text = "400"
                                          seen.Add(p.B_Tx.Text)
                                          p.PayTypCb.SelectedIndex = 1
                                          seen.Add(CStr(p.PnlSdad.Visible))
                                          p.OK_Button.PerformClick()
                                      End Sub)
            SharedState.SavePaymentRecord(g, 0, 5, "", "", -1)
            Assert.That(seen, [Is].EqualTo({FormatNumber(1000, 2), "12", "Rent", FormatNumber(600, 2), "True"}))
            ' The statement that writes the payment is hidden: it reaches the database and fails there.
            Assert.That(SharedState.LastErrorMessage, Does.StartWith("ERROR: "))
        End Using
    End Sub

    Private Shared Function OpenPaidWay() As PaidWay
        Dim p As New PaidWay With {._mtx = "1000", ._ptx = "0", ._btx = "1000", ._SndNo = 12, ._SndDat = Today, ._nots = "Rent", ._PayTyp = "", ._bank = ""}
        p.Show()
        Return p
    End Function

    <Test>
    Public Sub PaidWayShowsAnOverpaymentInRedAndRefusesOkWithoutAPaymentMethod()
        Using w As New DialogWatcher, p = OpenPaidWay()
            p.P_Tx.Text = "1200"
            Assert.That(p.B_Tx.Text = FormatNumber(200, 2) And p.B_Tx.ForeColor = Drawing.Color.Red)
            p.OK_Button.PerformClick()
            Assert.That(w.Shown.Single(), Does.Contain(clsConstants.msgPayTypCh))
            Assert.That(p.DialogResult, [Is].EqualTo(DialogResult.None))
        End Using
    End Sub

    <Test>
    Public Sub PaidWaysNotesTakeLettersAndItsPaymentOnlyDigits()
        Using w As New DialogWatcher, p = OpenPaidWay()
            For Each box In {p.Not_Tx, p.P_Tx}
                p.ActiveControl = box : box.Text = ""
                TypeText(box, "a1")
            Next
            Assert.That({p.Not_Tx.Text, p.P_Tx.Text}, [Is].EqualTo({"a1", "1"}))
        End Using
    End Sub

    <Test>
    Public Sub PaidWayConfirmsAZeroPayment()
        Using w As New DialogWatcher(DialogResult.Cancel), p = OpenPaidWay()
            p.PayTypCb.SelectedIndex = 2
            p.OK_Button.PerformClick()
            Assert.That(p.DialogResult, [Is].EqualTo(DialogResult.None))
        End Using
        Using w As New DialogWatcher(DialogResult.OK), p = OpenPaidWay()
            p.PayTypCb.SelectedIndex = 2
            p.OK_Button.PerformClick()
            Assert.That(w.Shown.Single(), Does.Contain(clsConstants.NoPayValMsg))
            Assert.That(p.DialogResult = DialogResult.OK And p.SndNoTx.Text = "0")
        End Using
    End Sub

    <Test>
    Public Sub PaidWayRefusesAChangedReceiptNumberThatIsTaken()
        TestSupport.Sql("INSERT INTO SndK (SndNo) VALUES (30)")
        Using w As New DialogWatcher, p = OpenPaidWay()
            p.PayTypCb.SelectedIndex = 2 : p.P_Tx.Text = "500"
            p.SndNoTx.Text = "30"
            p.OK_Button.PerformClick()
            Assert.That(w.Shown.Single(), Does.Contain(clsConstants.SndNoInvalidMsg))
            p.SndNoTx.Text = "31"
            p.OK_Button.PerformClick()
            Assert.That(p.DialogResult, [Is].EqualTo(DialogResult.OK))
        End Using
    End Sub

    ' 7. CustBros
    Private Const PartiesSql As String = "SELECT Mobil AS BrosNo, Nam AS BrosNam FROM Cust"

    <Test>
    Public Sub ThePickListSearchesSortsAndPicksByOk()
        TestSupport.Sql("INSERT INTO Cust (Mobil, Nam) VALUES ('501', 'Ali'), ('502', 'Badr'), ('503', 'Bandar')")
        Using w As New DialogWatcher
            Dim counted, starred As Integer
            DriveModal(Of CustBros)(w, Sub(c)
                                           c.Serch_Tx.Text = "B*"
                                           starred = c.BrosDataBS.Count
                                           c.Serch_Tx.Text = "Ba"
                                           counted = c.BrosDataBS.Count
                                           c.BٍSort.PerformClick()
                                           c.OK_Button.PerformClick()
                                       End Sub)
            SharedState.ShowCustomerBrowser(PartiesSql, "Cust", "Parties")
            Assert.That({starred, counted}, [Is].EqualTo({0, 2}))
            Assert.That(Global.EjarPro.My.MyProject.Forms.CustBros.DialogResult, [Is].EqualTo(DialogResult.OK))
            Assert.That(Global.EjarPro.My.MyProject.Forms.CustBros.BrosNo.Text & Global.EjarPro.My.MyProject.Forms.CustBros.BrosNam.Text, [Is].EqualTo("503Bandar"))
        End Using
    End Sub

    <Test>
    Public Sub ThePickListPicksByDoubleClickOrEnter()
        TestSupport.Sql("INSERT INTO Cust (Mobil, Nam) VALUES ('501', 'Ali'), ('502', 'Badr')")
        For Each pick In {"double", "enter"}
            Using w As New DialogWatcher
                DriveModal(Of CustBros)(w, Sub(c)
                                               c.Serch_Tx.Text = "Ba"
                                               If pick = "double" Then Raise(c.ResultsList, "OnDoubleClick", EventArgs.Empty)
                                               If pick = "enter" Then Raise(c, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                                           End Sub)
                SharedState.ShowCustomerBrowser(PartiesSql, "Cust", "Parties")
                Assert.That(Global.EjarPro.My.MyProject.Forms.CustBros.DialogResult, [Is].EqualTo(DialogResult.OK), pick)
                Assert.That(SharedState.SelectedIndex, [Is].EqualTo(502), pick)
            End Using
        Next
    End Sub
End Class
