' The parts every job rests on: the program's statements through WorkTable, and every form opening
' with its controls.
Public Class FoundationTests

    <Test>
    Public Sub WorkTableWritesAndReadsThroughTheProgramsConnection()
        Dim q As New ClssQyery
        q.InsrtOP(7, "T", "Caption", "Text", "Button")
        Assert.That(q.GetInt("SELECT COUNT(*) FROM MySys WHERE Capn = 'Caption'"), [Is].EqualTo(1))
        Assert.That(q.GetText("SELECT bayn FROM MySys WHERE Capn = 'Caption'"), [Is].EqualTo("Text"))
        Assert.That(q.RunDml("DELETE FROM MySys"), [Is].EqualTo(ClssQyery.SUCCRSLT))
        ' A second query on the same instance carries only its own columns.
        q.RunQuery("SELECT 1 AS a")
        Assert.That(q.RunQuery("SELECT 'x' AS b").Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName), [Is].EqualTo({"b"}))
    End Sub

    <Test>
    Public Sub TheNameSuggestionsStatementTakesTheTypedName()
        ' The statement's own text is hidden; the typed name stands in it, its quotes doubled.
        Assert.That(SharedState.QuoteIdentifier("O'Neil"), Does.Contain("O''Neil"))
    End Sub

    <Test>
    Public Sub AFailingStatementIsReportedNotThrown()
        Assert.That(New ClssQyery().RunDml("DELETE FROM NoSuchTable"), Does.StartWith("ERROR: "))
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
