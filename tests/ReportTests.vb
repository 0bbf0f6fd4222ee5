' Reports: every print goes through SharedState.ShowReport to the report form (FrmRepV) and its viewer.
' They need a default printer (.ci/printer), as the page settings are read from it.
Public Class ReportTests

    <Test>
    Public Sub AReportShowsTheRowsOfItsStatement()
        TestSupport.Sql("INSERT INTO SndK (id_sndk, SndNo, Mont, Nam) VALUES (901, 77, 250, 'Tenant')")
        Dim f = ReportForm
        Dim data = f.GetReportDataSet()
        f.GetHeaderAdapter().SelectCommand.CommandText = "SELECT * FROM Company"
        Using w As New DialogWatcher
            SharedState.ShowReport("Voucher", "77", data.SndK.TableName, "SndKRep.rdlc", "SELECT * FROM SndK WHERE SndNo = 77", data.SndK, "", False, "", Nothing)
            Try
                Assert.That(w.Shown, [Is].Empty)
                Assert.That(f.Visible, [Is].True)
                Dim grid = f.Controls.Find("ReportV", True)(0).Controls(0).Controls.OfType(Of DataGridView)().First()
                Assert.That(grid.Rows.Count, [Is].EqualTo(1))
                Assert.That(grid.Rows(0).Cells("Nam").Value, [Is].EqualTo("Tenant"))
            Finally
                f.Close()
            End Try
        End Using
    End Sub

    <Test>
    Public Sub AFailingStatementShowsTheMessageAndNoReport()
        Dim f = ReportForm
        Using w As New DialogWatcher
            SharedState.ShowReport("Voucher", "0", f.GetReportDataSet().SndK.TableName, "", "SELECT * FROM NoSuchTable", f.GetReportDataSet().SndK, "", False, "", Nothing)
            Assert.That(w.Shown.Count, [Is].EqualTo(1))
            Assert.That(w.Shown(0), Does.Contain("NoSuchTable"))
            Assert.That(f.Visible, [Is].False)
        End Using
    End Sub
End Class
