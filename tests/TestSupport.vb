' What every test stands on: a database made from the shipped schema, reached the way the program
' reaches it (SharedState.AccessConnection), and a watcher that answers the program's modal dialogs.
<Assembly: Apartment(Threading.ApartmentState.STA)>

<SetUpFixture>
Public Class TestSupport
    Public Shared DatabasePath As String

    <OneTimeSetUp>
    Public Sub MakeDatabase()
        FreshDatabase()
    End Sub

    ''' <summary>Makes a new database from the schema and points the program at it, as OptionSys does
    ''' when a database path is saved.</summary>
    Public Shared Sub FreshDatabase()
        DatabasePath = Path.Combine(Path.GetTempPath(), "ejar-test-" & Guid.NewGuid().ToString("N") & ".db")
        Using c As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & DatabasePath)
            c.Open()
            Using cmd = c.CreateCommand()
                cmd.CommandText = File.ReadAllText(Path.Combine(TestContext.CurrentContext.TestDirectory, "EjarPro.sql"))
                cmd.ExecuteNonQuery()
            End Using
        End Using
        SharedState.AccessDbPath = DatabasePath
        SharedState.AccessConnection.ConnectionString = ResourceStrings.StringTable.GetString(122956) & DatabasePath & ResourceStrings.StringTable.GetString(123054)
    End Sub

    ''' <summary>Runs a statement straight on the test database, beside the program.</summary>
    Public Shared Function Sql(statement As String) As Object
        Using c As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & DatabasePath)
            c.Open()
            Using cmd = c.CreateCommand()
                cmd.CommandText = statement
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function
End Class

''' <summary>While it lives, answers each modal dialog the program shows (message boxes, DialogMsg,
''' DialogAsk...) with the given result, and keeps the texts they showed.</summary>
Public Class DialogWatcher
    Implements IDisposable

    Public ReadOnly Shown As New List(Of String)
    Private ReadOnly _timer As New Timer With {.Interval = 100}
    Private ReadOnly _answer As DialogResult
    ''' <summary>Asked first about each modal form; a form it takes (returns True) is left open to it.</summary>
    Public Drive As Func(Of Form, Boolean)

    Public Sub New(Optional answer As DialogResult = DialogResult.OK)
        _answer = answer
        AddHandler _timer.Tick, AddressOf AnswerDialogs
        _timer.Start()
    End Sub

    Private Sub AnswerDialogs(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.Modal AndAlso (Drive Is Nothing OrElse Not Drive(f)) Then
                Shown.Add(f.Text & " | " & String.Join(" | ", AllTexts(f)))
                f.DialogResult = _answer
            End If
        Next
    End Sub

    Private Shared Iterator Function AllTexts(c As Control) As IEnumerable(Of String)
        ' Mono's message box paints its text itself and keeps it in a field.
        Dim painted = c.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        If painted IsNot Nothing Then Yield CStr(painted.GetValue(c))
        For Each child As Control In c.Controls
            If child.Text <> "" Then Yield child.Text
            For Each t In AllTexts(child)
                Yield t
            Next
        Next
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        _timer.Dispose()
    End Sub
End Class

''' <summary>What the tests do as a user would, on the program's own forms.</summary>
Public Module UserActions
    ''' <summary>Raises a control's protected On... event method, as the user's click or key does.</summary>
    Public Sub Raise(c As Control, method As String, e As EventArgs)
        c.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
    End Sub

    ''' <summary>Types each character into the box, as the keyboard sends it.</summary>
    Public Sub TypeText(box As TextBox, text As String)
        For Each c In text
            Dim args As Object() = {Message.Create(box.Handle, &H102, New IntPtr(AscW(c)), IntPtr.Zero)}
            GetType(TextBox).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, args)
        Next
    End Sub

    ''' <summary>The report form as the program reaches it (My.Forms.FrmRepV).</summary>
    Public ReadOnly Property ReportForm As FrmRepV
        Get
            Return Global.EjarPro.My.MyProject.Forms.FrmRepV
        End Get
    End Property
End Module
