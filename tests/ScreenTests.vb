' The properties, installments, movements, statement and parties screens: Aqarat, DofatEgr, Hrka,
' StatMent, CustR and Cust, AlbumAll.
Imports ResourceStrings

Public Class ScreenTests

    <SetUp>
    Public Sub NewDatabase()
        TestSupport.FreshDatabase()
    End Sub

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
            Console.WriteLine(String.Join(vbLf, w.Shown))
            Assert.That(f.AqarDGV.Rows.Count, [Is].EqualTo(1))
            f.BPrnt.PerformClick()
            Console.WriteLine(String.Join(vbLf, w.Shown))
            Assert.That(Global.EjarPro.My.MyProject.Forms.FrmRepV.ReportDataSet.Aqod.Rows.Count, [Is].EqualTo(1))
        End Using
    End Sub

    <Test>
    Public Sub InstallmentsProbe()
        Using w As New DialogWatcher, f As New DofatEgr
            f.Show()
            Console.WriteLine("load: " & String.Join(vbLf, w.Shown))
            Assert.That(f.DofatDP.Value.Date, [Is].EqualTo(Today.AddDays(SharedState.ExpiryDays)))
            w.Shown.Clear()
            f.SecondMenuItem.PerformClick()
            Assert.That(f.DofatDP.Value.Date, [Is].EqualTo(Today.AddDays(7)))
            f.Bsum.PerformClick()
            Assert.That(f.DofatDataGrid.Visible, [Is].True)
            f.BFind.PerformClick()
            Assert.That(f.DofatDGV.Visible, [Is].True)
            Console.WriteLine("search: " & String.Join(vbLf, w.Shown))
            w.Shown.Clear()
            f.MonthYearPicker1.Value = New Date(2026, 3, 1)
            Console.WriteLine("picker: " & String.Join(vbLf, w.Shown))
            w.Shown.Clear()
            f.PrintButton.PerformClick()
            Console.WriteLine("print: " & String.Join(vbLf, w.Shown))
            w.Shown.Clear()
            f.ButBack.PerformClick()
            Console.WriteLine("months: " & f.FlowPanel.Controls.Count & String.Join(vbLf, w.Shown))
            f.ClientDataSet.Dofat.Rows.Add(f.ClientDataSet.Dofat.NewRow())
            w.Shown.Clear()
            f.SadadP.PerformClick()
            Console.WriteLine("pay: " & String.Join(vbLf, w.Shown))
            w.Shown.Clear()
            f.BSms.PerformClick()
            Console.WriteLine("sms: " & String.Join(vbLf, w.Shown))
            w.Shown.Clear()
            f.SandK.PerformClick()
            Console.WriteLine("receipt: " & String.Join(vbLf, w.Shown))
            w.Shown.Clear()
            f.Bill.PerformClick()
            Console.WriteLine("bill: " & String.Join(vbLf, w.Shown))
        End Using
    End Sub

    <Test>
    Public Sub LedgerProbe()
        SharedState.DateTimeFormat = "yyyy-MM-dd"
        SharedState.ShortDateFormat = "yyyy-MM-dd"
        Dim d = Function(n As Integer) Today.AddDays(n).ToString("yyyy-MM-dd")
        TestSupport.Sql("INSERT INTO Hrka (Debt, Credt, Nots, StrID, PayTyp, Bank) VALUES (100.25, 0, 'a', '" & d(-20) & "', '', ''), (0, 40.5, 'b', '" & d(-3) & "', '', ''), (10.1, 0, 'c', '" & d(-2) & "', '', '')")
        Using w As New DialogWatcher, f As New Hrka
            f.Show()
            f.Last7DaysMenuItem.PerformClick()
            Console.WriteLine("ledger: " & String.Join(vbLf, w.Shown))
            For Each r As DataRow In f.FormDataSet.Hrka.Rows
                Console.WriteLine(String.Join(" ; ", r.ItemArray))
            Next
            f.PrintButton.PerformClick()
            Console.WriteLine("print: " & String.Join(vbLf, w.Shown))
        End Using
    End Sub

    <Test>
    Public Sub StatementProbe()
        Using w As New DialogWatcher, f As New StatMent
            f.Show()
            Console.WriteLine("load: " & String.Join(vbLf, w.Shown))
            w.Shown.Clear()
            f.PrintMenuItem2.PerformClick()
            Console.WriteLine("find: " & String.Join(vbLf, w.Shown))
            w.Shown.Clear()
            f.NamBros.PerformClick()
            Console.WriteLine("bros: " & String.Join(vbLf, w.Shown))
            w.Shown.Clear()
            f.PrintButton.PerformClick()
            Console.WriteLine("print: " & String.Join(vbLf, w.Shown))
            w.Shown.Clear()
            f.sdadB.PerformClick()
            Console.WriteLine("sdad: " & String.Join(vbLf, w.Shown))
        End Using
    End Sub

    <Test>
    Public Sub PartiesProbe()
        TestSupport.Sql("INSERT INTO Cust (Nam, Mobil) VALUES ('Ali', '0501'), ('Omar', '0502')")
        Using w As New DialogWatcher, f As New CustR
            f.Show()
            Console.WriteLine("load: " & f.CustDGV.Rows.Count & String.Join(vbLf, w.Shown))
            f.SerchTx.Text = "Om"
            Console.WriteLine("search: " & f.CustDGV.Rows.Count)
            f.BViow.PerformClick()
            Console.WriteLine("view: " & String.Join(vbLf, w.Shown))
        End Using
        Using w As New DialogWatcher, c As New Cust With {.FilterId = 1}
            c.Show()
            Console.WriteLine("card: " & c.NamTx.Text & String.Join(vbLf, w.Shown))
            c.NamTx.Text = "Ali2"
            c.BSav.PerformClick()
            Console.WriteLine("save: " & String.Join(vbLf, w.Shown) & TestSupport.Sql("SELECT Nam FROM Cust WHERE ID=1").ToString)
            c.BAlbum.PerformClick()
            Console.WriteLine("album: " & String.Join(vbLf, w.Shown))
        End Using
    End Sub

    <Test>
    Public Sub AlbumProbe()
        Dim dir = Path.Combine(Path.GetTempPath(), "ejar-album-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Dim pic = Path.Combine(dir, "a.png")
        File.WriteAllBytes(pic, {1, 2, 3})
        SharedState.SmsSenderName = dir & "/att/"
        Using w As New DialogWatcher(DialogResult.Cancel), f As New AlbumAll With {.CustomerId = 5}
            f.Show()
            Console.WriteLine("load: " & String.Join(vbLf, w.Shown))
            f.PicFileTx.Text = pic.Replace("/", "\")
            f.NamFileTx.Text = "front"
            f.SaveButton.PerformClick()
            Console.WriteLine("save: " & String.Join(vbLf, w.Shown))
            Console.WriteLine(TestSupport.Sql("SELECT PicFile FROM Album"))
            Console.WriteLine(String.Join(vbLf, Directory.GetFileSystemEntries(dir, "*", SearchOption.AllDirectories)))
        End Using
    End Sub
End Class
