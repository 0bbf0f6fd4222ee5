' The start, the main window and its menus, the alert panel's reminders, backup and compact, the
' password forms, activation, the query tool and the dashboard.
Imports System.Reflection
Imports App.Persistence
Imports ResourceStrings

Public Class StartTests

    ''' <summary>A private control or field of a form (Private WithEvents fields are properties).</summary>
    Private Shared Function Priv(o As Object, name As String) As Object
        Dim flags = BindingFlags.NonPublic Or BindingFlags.Instance
        Dim p = o.GetType().GetProperty(name, flags)
        Return If(p IsNot Nothing, p.GetValue(o), o.GetType().GetField(name, flags).GetValue(o))
    End Function

    Private Shared Sub PressKey(f As Form, keyData As Keys)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {New KeyEventArgs(keyData)})
    End Sub

    Private Shared Sub Pump(until As Func(Of Boolean))
        Dim limit = Now.AddSeconds(10)
        Do Until until() OrElse Now > limit
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    Private Shared Function OpenMain(firstScreen As Integer) As MainAqr
        SharedState.LocalIni.WriteString(StringTable.GetString(58362), StringTable.GetString(70272), CStr(firstScreen))
        Dim main As New MainAqr
        main.Show()
        Return main
    End Function

    <Test>
    Public Sub TheStartOpensTheFirstScreenTheIniNames()
        SharedState.IsReady = False
        Using w As New DialogWatcher
            Dim main = OpenMain(0)
            Try
                Assert.That(SharedState.IsReady, [Is].True, "StartForm ran")
                Assert.That(main.Visible, [Is].True)
                Assert.That(main.PnlContenr.Controls.OfType(Of Dshbord).Count, [Is].EqualTo(1))
                ' The alert counts' statements are hidden: they fail, count 0 and the panel stays hidden.
                Assert.That(main.PnlEsharShow.Visible, [Is].False)
            Finally
                main.Close()
            End Try
            Console.WriteLine(String.Join(vbLf, w.Shown))
        End Using
    End Sub

    <Test>
    Public Sub TheMenuOpensEachScreenAndCollapses()
        Using w As New DialogWatcher
            Dim main = OpenMain(1)
            Try
                Assert.That(main.PnlContenr.Controls.OfType(Of Home).Count, [Is].EqualTo(1))
                Dim inPanel As New Dictionary(Of Object, Type) From {
                    {main.ButDashbord, GetType(Dshbord)}, {main.AcceptButton, GetType(AkdEgar)}, {main.ButDofat, GetType(DofatEgr)},
                    {main.ButReport, GetType(Aqarat)}, {main.BStatMnt, GetType(StatMent)}, {main.BCust, GetType(CustR)},
                    {main.SndKFind, GetType(ContractsForm)}, {main.SndSFind, GetType(MainForm)}, {main.Hrka, GetType(Hrka)}}
                For Each item In inPanel
                    CallByName(item.Key, "PerformClick", CallType.Method)
                    Assert.That(main.PnlContenr.Controls.Cast(Of Control).Count(Function(c) c.GetType() Is item.Value), [Is].EqualTo(1), item.Value.Name)
                Next
                Dim dialogs As New Dictionary(Of Object, String) From {
                    {main.SndKNew, New RentalContractForm().Text}, {main.SndSNew, New VoucherEntryForm().Text}, {main.ButSting, New OptionSys().Text},
                    {main.ButKey, New ProActiv().Text}, {main.editPass, New KeyAdd().Text}, {main.closPass, New Key().Text}}
                For Each item In dialogs
                    w.Shown.Clear()
                    CallByName(item.Key, "PerformClick", CallType.Method)
                    Assert.That(w.Shown.Any(Function(s) s.StartsWith(item.Value & " |")), item.Value & ": " & String.Join(vbLf, w.Shown))
                Next
                w.Shown.Clear()
                PressKey(main, Keys.F1 Or Keys.Alt)
                Assert.That(w.Shown.Any(Function(s) s.StartsWith(New QueryForm().Text & " |")), String.Join(vbLf, w.Shown))
                main.btn_menu.GetType().GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(main.btn_menu, {EventArgs.Empty})
                Assert.That(main.Pnl_menu.Width, [Is].EqualTo(48))
                main.btn_menu.GetType().GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(main.btn_menu, {EventArgs.Empty})
                Assert.That(main.Pnl_menu.Width, [Is].EqualTo(180))
            Finally
                main.Close()
            End Try
        End Using
    End Sub

    <Test>
    Public Sub PaymentRemindersReportTheirStatementsFailure()
        SharedState.SmsProvider = StringTable.GetString(11000)
        Using w As New DialogWatcher
            Dim main = OpenMain(1)
            Try
                DirectCast(Priv(main, "DofSms"), Button).PerformClick()
                Pump(Function() Not DirectCast(Priv(main, "RefreshTimer"), Timer).Enabled)
                Console.WriteLine(main.MessageLabel.Text & "|" & main.SendSucesTx.Text & "|" & main.SendErrTx.Text)
                Console.WriteLine(String.Join(vbLf, w.Shown))
                w.Shown.Clear()
                DirectCast(Priv(main, "AkdSms"), Button).PerformClick()
                Console.WriteLine(String.Join(vbLf, w.Shown))
            Finally
                main.Close()
            End Try
        End Using
    End Sub

    <Test>
    Public Sub CloseAndCompact()
        Dim folder = Path.Combine(Path.GetTempPath(), "ejar-bak-" & Guid.NewGuid().ToString("N"))
        SharedState.LocalIni.WriteString(StringTable.GetString(83106), StringTable.GetString(83160), folder)
        Using w As New DialogWatcher
            Dim main = OpenMain(1)
            TestSupport.Sql("INSERT INTO Temp_Table VALUES (5)")
            main.Compact.PerformClick()
            Console.WriteLine(String.Join(vbLf, w.Shown))
            Console.WriteLine(TestSupport.Sql("SELECT COUNT(*) FROM Temp_Table"))
            w.Shown.Clear()
            main.Close()
            Console.WriteLine(String.Join(vbLf, w.Shown))
            Console.WriteLine(Directory.Exists(folder))
        End Using
    End Sub

    <Test>
    Public Sub KeyAndKeyAdd()
        TestSupport.Sql("DELETE FROM Company")
        TestSupport.Sql("INSERT INTO Company (Acc_ID, Acc_Password, Acc_ActvSubscriber, Acc_AliasE) VALUES (1, '" & SharedState.EncryptText("old", "") & "', '@', 'a@b.c')")
        Using w As New DialogWatcher
            Dim f As New KeyAdd
            f.Show()
            Console.WriteLine(f.PassWrdTx.Text & "|" & f.ActvPasCB.Checked & "|" & f.EmilTx.Text & "|" & f.IdLabel.Text)
            f.PassWrdTx.Text = "new"
            f.ActvPasCB.Checked = False
            f.OK_Button.PerformClick()
            Console.WriteLine(TestSupport.Sql("SELECT Acc_Password || '|' || Acc_ActvSubscriber FROM Company") & " " & SharedState.EncryptText("new", ""))
            Console.WriteLine(String.Join(vbLf, w.Shown))
            w.Shown.Clear()
            Dim k As New Key
            k.Show()
            k.PassWrdTx.Text = "new"
            k.OK_Button.PerformClick()
            Console.WriteLine(String.Join(vbLf, w.Shown) & k.DialogResult)
            k.Close()
        End Using
    End Sub

    <Test>
    Public Sub ProActivAndQuery()
        Using w As New DialogWatcher
            Dim f As New ProActiv
            f.Show()
            f.ComNamATx.Text = "Name of business"
            f.MobilTx.Text = "0512345678"
            f.EmilTx.Text = "a@b.c"
            f.But_Send_Server.PerformClick()
            Console.WriteLine(String.Join(vbLf, w.Shown))
            w.Shown.Clear()
            f.ProgSerilTx.Text = "short"
            f.ImagMsg.GetType().GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.ImagMsg, {EventArgs.Empty})
            f.ProgSerilTx.Text = New String("x"c, 40)
            f.ImagMsg.GetType().GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.ImagMsg, {EventArgs.Empty})
            PressKey(f, Keys.F2 Or Keys.Alt)
            Console.WriteLine(String.Join(vbLf, w.Shown))
            f.Close()
            w.Shown.Clear()
            Dim q As New QueryForm
            q.Show()
            q.QueryText.Text = "INSERT INTO Temp_Table VALUES (1)" & vbCr & "INSERT INTO Temp_Table VALUES (2)" & vbCr & "short" & vbCr & "DELETE FROM NoSuchTable"
            q.OkButton.PerformClick()
            Console.WriteLine(String.Join(vbLf, w.Shown))
            q.Close()
        End Using
    End Sub

    <Test>
    Public Sub Dashboard()
        TestSupport.Sql("INSERT INTO achq (StatH, StatE, StatE2, TypeNum1, LoWxmdt, LoSmeMdd, Tam_Hrkatb) VALUES ('x', 'a', 'b', '1', 'p', 'q', date('now'))")
        TestSupport.Sql("INSERT INTO Bros VALUES (100, 'Bank', 'مدخل')")
        Using w As New DialogWatcher
            Dim f As New Dshbord
            f.Show()
            Console.WriteLine(f.DatTpMn.Value & "|" & f.DatTpTo.Value & "|" & f.Kbd_N.Text & "|" & f.AqrData.ChrtAqr.Rows.Count & "|" & f.AqrData.DofChrt.Rows.Count & "|" & f.AqrData.Bros.Rows.Count)
            Console.WriteLine(String.Join(vbLf, w.Shown))
            f.Close()
        End Using
    End Sub
End Class
