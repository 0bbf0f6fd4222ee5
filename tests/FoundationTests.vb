' The parts every job rests on: the database through the OleDb stand-in, the licence server's
' refusal, the typed dataset and the INI settings.
Public Class FoundationTests

    <Test>
    Public Sub WorkTableWritesAndReadsThroughTheProgramsConnection()
        Dim q As New ClssQyery
        q.InsrtOP(7, "T", "Caption", "Text", "Button")
        Assert.That(q.GetInt("SELECT COUNT(*) FROM MySys WHERE Capn = 'Caption'"), [Is].EqualTo(1))
        Assert.That(q.GetText("SELECT bayn FROM MySys WHERE Capn = 'Caption'"), [Is].EqualTo("Text"))
        Assert.That(q.RunDml("DELETE FROM MySys"), [Is].EqualTo(ClssQyery.SUCCRSLT))
    End Sub

    <Test>
    Public Sub AFailingStatementIsReportedNotThrown()
        Assert.That(New ClssQyery().RunDml("DELETE FROM NoSuchTable"), Does.StartWith("ERROR: "))
    End Sub

    <Test>
    Public Sub TheRegistrationServerAndAMissingDatabaseAreRefused()
        Assert.That(Assert.Catch(Sub() SharedState.SecondaryConnection.Open()).GetType().Name, [Is].EqualTo("OleDbException"))
        Dim kept = SharedState.AccessConnection.ConnectionString
        SharedState.AccessConnection.ConnectionString = kept.Replace(TestSupport.DatabasePath, "/nonexistent/x.db")
        Try
            Assert.That(Assert.Catch(Sub() SharedState.AccessConnection.Open()).GetType().Name, [Is].EqualTo("OleDbException"))
        Finally
            SharedState.AccessConnection.ConnectionString = kept
        End Try
    End Sub

    <Test>
    Public Sub TheDataSetHoldsItsTablesAndRelations()
        Dim ds As New LeaseDataSet
        Assert.That(ds.Tables.Count, [Is].EqualTo(18))
        Assert.That(ds.Aqod.Columns.Count, [Is].GreaterThan(0))
        Assert.That(ds.Relations.Count, [Is].GreaterThan(0))
    End Sub

    <Test>
    Public Sub ASettingWrittenInOneRunIsReadInTheNext()
        Dim file = Path.Combine(Path.GetTempPath(), "ejar-ini-" & Guid.NewGuid().ToString("N") & "\settings.ini")
        Dim first As New IniFile(file)
        first.WriteBoolean("Settings", "Higry", True)
        first.WriteString("Settings", "Name", "x")
        Dim second As New IniFile(file)
        Assert.That(second.GetInteger("Settings", "Higry", 0), [Is].Not.EqualTo(0))
        Assert.That(second.GetString("Settings", "Name", ""), [Is].EqualTo("x"))
        Assert.That(second.GetString("Settings", "Missing", "default"), [Is].EqualTo("default"))
    End Sub

    <Test>
    Public Sub EveryFormOpensWithItsControls()
        Dim failed As New List(Of String)
        For Each t In GetType(MainAqr).Assembly.GetTypes().Where(Function(x) GetType(Form).IsAssignableFrom(x) AndAlso Not x.IsAbstract AndAlso x.GetConstructor(Type.EmptyTypes) IsNot Nothing)
            Using w As New DialogWatcher With {.Drive = Function(d) TypeOf d Is WaitForm}
                Try
                    Using f = DirectCast(Activator.CreateInstance(t), Form)
                        f.Show()
                        If f.Controls.Count = 0 Then failed.Add(t.Name & ": no controls")
                        f.Close()
                    End Using
                Catch ex As Exception
                    failed.Add(t.Name & ": " & ex.GetBaseException().Message)
                End Try
            End Using
        Next
        Assert.That(failed, [Is].Empty)
    End Sub
End Class
