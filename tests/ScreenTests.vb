' The properties, installments, movements, statement and parties screens: Aqarat, DofatEgr, Hrka,
' StatMent, CustR and Cust, AlbumAll. Most of DofatEgr's and StatMent's statements are hidden: there
' the tests follow the job as far as the hidden part, which shows the program's own error message.
Imports ResourceStrings

Public Class ScreenTests

    <SetUp>
    Public Sub NewDatabase()
        TestSupport.FreshDatabase()
    End Sub

    Private Shared Function Day(offset As Integer) As String
        Return Today.AddDays(offset).ToString("yyyy-MM-dd")
    End Function

    <Test>
    Public Sub PropertiesAreFoundByTypeAndAFieldFilterAndPrinted()
        TestSupport.Sql("INSERT INTO Aqar (AqarNo, qrarcarbl_id, qraralarmTyp, qrarpersno) VALUES (1, 5, 'T1', 'x12'), (2, 5, 'T1', 'y'), (3, 5, 'T2', 'x12'), (4, 100000, 'T1', 'x12')")
        Using w As New DialogWatcher, f As New Aqarat
            f.Show()
            f.TypeComboBox.Text = "T1"
            f.ButtonTwo.PerformClick()
            f.MenuItem1.PerformClick()
            f.NamTx.Text = "x1"
            f.BFind.PerformClick()
            Assert.That(f.AqarDGV.Rows.Count, [Is].EqualTo(1))
            Assert.That(f.AqrDataSet.Aqod.Rows(0)("AqarNo"), [Is].EqualTo(1))
            f.BPrnt.PerformClick()
            Assert.That(ReportForm.ReportDataSet.Aqod.Rows.Count, [Is].EqualTo(1))
        End Using
    End Sub

    <Test>
    Public Sub AValueWithNoOperatorStopsThePropertySearch()
        TestSupport.Sql("INSERT INTO Aqar (AqarNo, qrarcarbl_id, qraralarmTyp) VALUES (1, 5, 'T1')")
        Using w As New DialogWatcher, f As New Aqarat
            f.Show()
            f.NamTx.Text = "x"
            f.BFind.PerformClick()
            Assert.That(w.Shown.Count, [Is].EqualTo(1), String.Join(vbLf, w.Shown))
            Assert.That(f.AqarDGV.Rows.Count, [Is].EqualTo(0))
            ' The search reopened the field's menu: its clear item empties the field.
            f.MenuItemC.PerformClick()
            Assert.That(f.NamTx.Text, [Is].Empty)
            f.BFind.PerformClick()
            Assert.That(f.AqarDGV.Rows.Count, [Is].EqualTo(1))
        End Using
    End Sub

    <Test>
    Public Sub TheCategoryPanelAndTheRowMenuOpen()
        Dim homeText = New Home().Text
        Using w As New DialogWatcher, f As New Aqarat
            f.Show()
            ' The categories' statement is hidden: the panel opens empty instead of looping.
            f.ButBack.PerformClick()
            Assert.That(f.FlowPanel.Visible, [Is].True)
            Assert.That(f.FlowPanel.Controls.Count, [Is].EqualTo(0))
            f.Bvew.PerformClick()
            f.MenuItemD.PerformClick()
            Assert.That(w.Shown.Where(Function(s) s.StartsWith(homeText & " |")).Count(), [Is].EqualTo(2), String.Join(vbLf, w.Shown))
        End Using
    End Sub

    <Test>
    Public Sub ThePropertiesSortPassesToTheirPrintAndANameLoadsTheClassSuggestions()
        TestSupport.Sql("INSERT INTO Aqar (AqarNo, qrarcarbl_id) VALUES (1, 5)")
        Using w As New DialogWatcher, main As New MainAqr
            main.Show()
            main.ButReport.PerformClick()
            Dim f = main.PnlContenr.Controls.OfType(Of Aqarat).Single()
            f.BFind.PerformClick()
            Dim column = f.AqarDGV.Columns(0)
            f.AqarDGV.Sort(column, ComponentModel.ListSortDirection.Ascending)
            f.BPrnt.PerformClick()
            Assert.That(ReportForm.ReportBindingSource.Sort, [Is].EqualTo(column.DataPropertyName & " desc"))
            ' The suggestions' statement is hidden: they load empty, and the class box takes them.
            Raise(f.NamTx, "OnValidated", EventArgs.Empty)
            Assert.That(f.TsnifTx.AutoCompleteCustomSource, [Is].SameAs(SharedState.CodeSuggestions))
        End Using
    End Sub

    <Test>
    Public Sub InstallmentsDueAreSearchedByPresetFilterAndSingleDay()
        Using w As New DialogWatcher, f As New DofatEgr
            f.Show()
            Assert.That(f.DofatDP.Value.Date, [Is].EqualTo(Today.AddDays(SharedState.ExpiryDays)))
            ' DofatFill's statement is hidden: it fails and says so.
            Assert.That(w.Shown.Count, [Is].EqualTo(1))
            f.SecondMenuItem.PerformClick()
            Assert.That(f.DofatDP.Value.Date, [Is].EqualTo(Today.AddDays(7)))
            Assert.That(f.DataCheckBox.Checked, [Is].True)
            f.Bsum.PerformClick()
            Assert.That(f.DofatDataGrid.Visible, [Is].True)
            Assert.That(f.DofatDGV.Visible, [Is].False)
            f.ConfirmButton.PerformClick()
            f.HelpMenuItem.PerformClick()
            f.Mont1.Text = "250"
            f.BFind.PerformClick()
            Assert.That(f.DofatDGV.Visible, [Is].True, "the search after the single-day view lists again")
            Assert.That(f.GBox.Text, Does.Contain("250"))
            ' A trader's name is typed in letters, and its equality criterion asks for that name.
            f.ActiveControl = f.NameTextBox
            Dim key As New KeyPressEventArgs("a"c)
            Raise(f, "OnKeyPress", key)
            Assert.That(key.Handled, [Is].False)
            f.EditButton.PerformClick()
            f.ExportMenuItem.PerformClick()
            f.NameTextBox.Text = "Ali"
            f.BFind.PerformClick()
            Assert.That(f.DataAdapter.SelectCommand.CommandText, Does.Contain("Traders.TCode)  = 'Ali'"))
        End Using
    End Sub

    <Test>
    Public Sub AnInstallmentValueWithNoOperatorStopsTheSearchAndTheMonthPanelOpens()
        Using w As New DialogWatcher, f As New DofatEgr
            f.Show()
            Dim caption = f.GBox.Text
            w.Shown.Clear()
            f.NumberTextBox.Text = "12"
            f.BFind.PerformClick()
            Assert.That(w.Shown.Count, [Is].EqualTo(1))
            Assert.That(f.GBox.Text, [Is].EqualTo(caption))
            ' The between choice shows the second amount; the clear item empties both.
            f.ConfirmButton.PerformClick()
            f.HelpMenuItem.PerformClick()
            f.AboutMenuItem.PerformClick()
            Assert.That(f.ConfirmButton.Text, [Is].EqualTo("ConfirmButton : ب"), "a second choice replaces the first")
            Assert.That(f.Mont2.Visible, [Is].True)
            f.Mont1.Text = "5"
            f.Mont2.Text = "9"
            f.CloseMenuItem.PerformClick()
            Assert.That(f.Mont1.Text & f.Mont2.Text, [Is].Empty)
            Assert.That(f.ConfirmButton.Text, [Is].EqualTo("ConfirmButton"))
            ' The months' statement is hidden: the panel opens empty instead of looping.
            f.ButBack.PerformClick()
            Assert.That(f.FlowPanel.Visible, [Is].True)
            Assert.That(f.FlowPanel.Controls.Count, [Is].EqualTo(0))
        End Using
    End Sub

    ''' <summary>The ledger's dates are written in the program's date formats, which are hidden; the
    ''' test gives them a readable form while it runs.</summary>
    Private Shared Sub WithDateFormats(work As Action)
        Dim kept = {SharedState.DateTimeFormat, SharedState.ShortDateFormat}
        SharedState.DateTimeFormat = "yyyy-MM-dd"
        SharedState.ShortDateFormat = "yyyy-MM-dd"
        Try
            work()
        Finally
            SharedState.DateTimeFormat = kept(0)
            SharedState.ShortDateFormat = kept(1)
        End Try
    End Sub

    <Test>
    Public Sub TheLedgerCarriesTheOpeningBalanceAndTotalsWithDecimalsAndPrints()
        TestSupport.Sql("INSERT INTO Hrka (Debt, Credt, Nots, StrID, PayTyp) VALUES (100.25, 0, 'a', '" & Day(-20) & "', 'x'), (0, 40.5, 'b', '" & Day(-3) & "', 'x'), (10.1, 0, 'c', '" & Day(-2) & "', 'y')")
        WithDateFormats(
            Sub()
                Using w As New DialogWatcher, f As New Hrka
                    f.Show()
                    f.Last7DaysMenuItem.PerformClick()
                    Assert.That(w.Shown, [Is].Empty)
                    Dim rows = f.FormDataSet.Hrka.Rows.Cast(Of DataRow)().ToList()
                    Assert.That(rows.Count, [Is].EqualTo(4))
                    Dim opening = rows.Single(Function(r) r("StrID").ToString = "0" AndAlso r("PayTyp").ToString = "")
                    Assert.That(opening("Debt"), [Is].EqualTo(100.25))
                    Dim totals = rows.Single(Function(r) r("PayTyp").ToString = "4")
                    Assert.That(totals("Debt"), [Is].EqualTo(110.35).Within(0.000000001))
                    Assert.That(totals("Credt"), [Is].EqualTo(40.5))
                    Assert.That(rows.Single(Function(r) r("Nots").ToString = "c")("Debt"), [Is].EqualTo(10.1).Within(0.000000001))
                    f.PrintButton.PerformClick()
                    Assert.That(w.Shown, [Is].Empty)
                    Assert.That(ReportForm.ReportDataSet.Hrka.Rows.Count, [Is].EqualTo(4))
                    ReportForm.Close()
                End Using
            End Sub)
    End Sub

    <Test>
    Public Sub TheLedgerRefusesAnEndBeforeItsStartAndFiltersByPaymentType()
        TestSupport.Sql("INSERT INTO Hrka (Debt, Credt, Nots, StrID, PayTyp) VALUES (5, 0, 'a', '" & Day(-3) & "', 'مدفوع نقدى'), (7, 0, 'b', '" & Day(-2) & "', 'z')")
        WithDateFormats(
            Sub()
                Using w As New DialogWatcher, f As New Hrka
                    f.Show()
                    f.StartDatePicker.Value = Today
                    f.EndDatePicker.Value = Today.AddDays(-1)
                    f.BFind.PerformClick()
                    Assert.That(w.Shown.Count, [Is].EqualTo(1))
                    Assert.That(f.FormDataSet.Hrka.Rows.Count, [Is].EqualTo(0))
                    f.PayTypCb.SelectedIndex = 1
                    f.StartDatePicker.Value = Today.AddDays(-5)
                    f.EndDatePicker.Value = Today
                    f.BFind.PerformClick()
                    Assert.That(f.FormDataSet.Hrka.Rows.Cast(Of DataRow)().Single(Function(r) r("PayTyp").ToString = "4")("Debt"), [Is].EqualTo(5))
                End Using
            End Sub)
    End Sub

    <Test>
    Public Sub TheLedgersDayHoldsItsRowsAndATextFilterKeepsToThePeriodAndItsLastChoice()
        TestSupport.Sql("INSERT INTO Hrka (Debt, Credt, Nots, StrID, PayTyp) VALUES (5, 0, 'rent', '" & Day(0) & "', 'x'), (7, 0, 'rent old', '" & Day(-10) & "', 'x')")
        WithDateFormats(
            Sub()
                Using w As New DialogWatcher, f As New Hrka
                    f.Show()
                    Dim notes = Function() f.FormDataSet.Hrka.Rows.Cast(Of DataRow)().Select(Function(r) r("Nots").ToString).ToList()
                    f.TodayMenuItem.PerformClick()
                    Assert.That(notes(), Has.Member("rent"))
                    f.NotesFilterButton.PerformClick()
                    f.FilterMenuItem1.PerformClick()
                    f.NotTx.Text = "old"
                    f.BFind.PerformClick()
                    Assert.That(notes(), Has.No.Member("rent old"))
                    ' The third choice matches the end of the notes only.
                    f.NotesFilterButton.PerformClick()
                    f.FilterMenuItem3.PerformClick()
                    f.NotTx.Text = "ren"
                    f.BFind.PerformClick()
                    Assert.That(notes(), Has.No.Member("rent"))
                    Assert.That(w.Shown, [Is].Empty)
                End Using
            End Sub)
    End Sub

    <Test>
    Public Sub TheDashboardsMovementsKeepBothTablesToThePeriod()
        TestSupport.Sql("INSERT INTO achq (StatH, StatE, Tam_Hrkatb) VALUES ('x', 'a', '" & Day(-1) & "')")
        TestSupport.Sql("INSERT INTO amsak_aqr (StatH, StatE, Tam_Hrkatb) VALUES ('x', 'b', '" & Day(-1) & "'), ('x', 'c', '" & Day(-400) & "')")
        WithDateFormats(
            Sub()
                Using w As New DialogWatcher, f As New Dshbord
                    f.Show()
                    f.DatTpMn.Value = Today.AddDays(-10)
                    f.MenuItemDate1.PerformClick()
                    Assert.That(f.AqrData.ChrtAqr.Select(Function(r) r("Expr1").ToString), [Is].EquivalentTo({"a", "b"}))
                End Using
            End Sub)
    End Sub

    <Test>
    Public Sub TheStatementRunsToItsHiddenPeriodCheck()
        Using w As New DialogWatcher, f As New StatMent
            f.Show()
            Assert.That(f.Dock, [Is].EqualTo(DockStyle.Fill), "its Load ran")
            f.MenuCloseItem.PerformClick()
            Assert.That(f.NameLabel.Text, Does.EndWith(StringTable.GetString(45784)))
            f.PrintMenuItem2.PerformClick()
            Assert.That(w.Shown.Count, [Is].EqualTo(1), String.Join(vbLf, w.Shown))
            Assert.That(f.BFind.Tag, [Is].EqualTo(2))
            ' The parties browser's statement is hidden too: it fails and says so.
            f.NamBros.PerformClick()
            Assert.That(w.Shown.Count, [Is].EqualTo(2))
        End Using
    End Sub

    <Test>
    Public Sub PartiesAreListedSearchedAddedEditedAndShown()
        TestSupport.Sql("INSERT INTO Cust (Nam, Mobil) VALUES ('Ali', '0501'), ('Omar', '0502')")
        Using w As New DialogWatcher, f As New CustR
            f.Show()
            Assert.That(f.CustDGV.Rows.Count, [Is].EqualTo(2))
            f.SerchTx.Text = "Om"
            Assert.That(f.CustDGV.Rows.Count, [Is].EqualTo(1))
            f.BViow.PerformClick()
            Assert.That(w.Shown.Single(), Does.Contain("| Omar |"))
        End Using
        Using w As New DialogWatcher, c As New Cust
            c.Show()
            c.NamTx.Text = "Sami"
            c.MobilTx.Text = "0555555555"
            c.BSav.PerformClick()
            Assert.That(c.FilterId, [Is].EqualTo(3))
            Assert.That(TestSupport.Sql("SELECT Nam FROM Cust WHERE ID = 3"), [Is].EqualTo("Sami"))
        End Using
        Using w As New DialogWatcher, c As New Cust With {.FilterId = 1}
            c.Show()
            Assert.That(c.MobilTx.Text, [Is].EqualTo("0501"))
            c.NamTx.Text = "Ali Hasan"
            c.BSav.PerformClick()
            Assert.That(TestSupport.Sql("SELECT Nam FROM Cust WHERE ID = 1"), [Is].EqualTo("Ali Hasan"))
            c.BAlbum.PerformClick()
            Assert.That(w.Shown.Any(Function(s) s.StartsWith(New AlbumAll().Text & " |")), String.Join(vbLf, w.Shown))
        End Using
    End Sub

    <Test>
    Public Sub APartyWithAShortNameIsNotSaved()
        Using w As New DialogWatcher, c As New Cust
            c.Show()
            c.NamTx.Text = "A"
            c.MobilTx.Text = "0555555555"
            c.BSav.PerformClick()
            Assert.That(w.Shown.Count, [Is].EqualTo(1))
            Assert.That(TestSupport.Sql("SELECT COUNT(*) FROM Cust"), [Is].EqualTo(0))
        End Using
    End Sub

    ''' <summary>A picture file to add, and the attachments folder (with no album folder yet).</summary>
    Private Shared Function NewPicture(ByRef folder As String) As String
        folder = Path.Combine(Path.GetTempPath(), "ejar-album-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim pic = Path.Combine(folder, "a.png")
        File.WriteAllBytes(pic, {1, 2, 3})
        SharedState.SmsSenderName = folder & "/att/"
        Return pic.Replace("/", "\")
    End Function

    <Test>
    Public Sub APictureIsAddedUnderANewAlbumFolderEditedAndDeletedWhenConfirmed()
        Dim folder As String = Nothing
        Dim pic = NewPicture(folder)
        Dim stored = Path.Combine(folder, "att", "Album", "5_1", "a.png")
        ' Cancel answers the file picker the empty album opens, and then the question before deleting.
        Using w As New DialogWatcher(DialogResult.Cancel), f As New AlbumAll With {.CustomerId = 5}
            f.Show()
            f.PicFileTx.Text = pic
            f.NamFileTx.Text = "front"
            f.SaveButton.PerformClick()
            Assert.That(File.Exists(stored), [Is].True)
            Assert.That(TestSupport.Sql("SELECT NamFile FROM Album WHERE CustID = 5"), [Is].EqualTo("front"))
            f.EditButton.PerformClick()
            f.NamFileTx.Text = "back"
            f.SaveButton.PerformClick()
            Assert.That(TestSupport.Sql("SELECT NamFile FROM Album WHERE CustID = 5"), [Is].EqualTo("back"))
            f.BDelt.PerformClick()
            Assert.That(TestSupport.Sql("SELECT COUNT(*) FROM Album"), [Is].EqualTo(1))
            Assert.That(File.Exists(stored), [Is].True)
        End Using
        Using w As New DialogWatcher(DialogResult.OK), f As New AlbumAll With {.CustomerId = 5}
            f.Show()
            f.BDelt.PerformClick()
            Assert.That(TestSupport.Sql("SELECT COUNT(*) FROM Album"), [Is].EqualTo(0))
            Assert.That(File.Exists(stored), [Is].False)
        End Using
        ' A new picture takes the customer's highest aqarid plus one, and so does one saved under a
        ' taken aqarid.
        TestSupport.Sql("INSERT INTO Album (CustID, AqarID) VALUES (5, 1), (5, 2)")
        Using w As New DialogWatcher(DialogResult.Cancel), f As New AlbumAll With {.CustomerId = 5}
            f.Show()
            f.BNew.PerformClick()
            Assert.That(f.AqarIdLabel.Text, [Is].EqualTo("3"))
            f.AqarIdLabel.Text = "1"
            f.PicFileTx.Text = pic
            f.NamFileTx.Text = "side"
            f.SaveButton.PerformClick()
            Assert.That(TestSupport.Sql("SELECT AqarID FROM Album WHERE NamFile = 'side'"), [Is].EqualTo(3))
        End Using
    End Sub
End Class
