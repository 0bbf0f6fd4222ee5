' The start, the main window and its menus, the alert panel's reminders, backup on close and
' compact, the password forms, activation, the query tool and the dashboard.
Imports ResourceStrings

Public Class StartTests

    ''' <summary>A private control of a form (Private WithEvents fields are properties).</summary>
    Private Shared Function Priv(o As Object, name As String) As Object
        Return o.GetType().GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(o)
    End Function

    Private Shared Function OpenMain(firstScreen As Integer) As MainAqr
        SharedState.LocalIni.WriteString(StringTable.GetString(58362), StringTable.GetString(70272), CStr(firstScreen))
        Dim main As New MainAqr
        main.Show()
        Return main
    End Function

    Private Shared Function ShownStarting(w As DialogWatcher, title As String) As Boolean
        Return w.Shown.Any(Function(s) s.StartsWith(title & " |"))
    End Function

    <Test>
    Public Sub TheStartRunsStartFormAndOpensTheScreenTheIniNames()
        SharedState.IsReady = False
        Using w As New DialogWatcher, main = OpenMain(0)
            Assert.That(SharedState.IsReady, [Is].True)
            Assert.That(main.Visible, [Is].True)
            Assert.That(main.PnlContenr.Controls.OfType(Of Dshbord).Count, [Is].EqualTo(1))
            ' The alert counts' statements are hidden: they fail and count 0, so the panel stays hidden.
            Assert.That(main.PnlEsharShow.Visible, [Is].False)
        End Using
    End Sub

    <Test>
    Public Sub TheMenusOpenEachScreenAndTheSideMenuCollapses()
        Using w As New DialogWatcher, main = OpenMain(1)
            Assert.That(main.PnlContenr.Controls.OfType(Of Home).Count, [Is].EqualTo(1))
            Dim inPanel As New Dictionary(Of Object, Type) From {
                {main.ButDashbord, GetType(Dshbord)}, {main.AcceptButton, GetType(AkdEgar)}, {main.ButDofat, GetType(DofatEgr)},
                {main.ButReport, GetType(Aqarat)}, {main.BStatMnt, GetType(StatMent)}, {main.BCust, GetType(CustR)},
                {main.SndKFind, GetType(ContractsForm)}, {main.SndSFind, GetType(MainForm)}, {main.Hrka, GetType(Hrka)}}
            For Each item In inPanel
                CallByName(item.Key, "PerformClick", CallType.Method)
                Assert.That(main.PnlContenr.Controls.Cast(Of Control).Count(Function(c) c.GetType() Is item.Value), [Is].EqualTo(1), item.Value.Name)
            Next
            Dim dialogs As New Dictionary(Of Object, Form) From {
                {main.SndKNew, New RentalContractForm}, {main.SndSNew, New VoucherEntryForm}, {main.ButSting, New OptionSys},
                {main.ButSms, New APPSMS}, {main.ButKey, New ProActiv}, {main.editPass, New KeyAdd}, {main.closPass, New Key}}
            For Each item In dialogs
                w.Shown.Clear()
                CallByName(item.Key, "PerformClick", CallType.Method)
                Assert.That(ShownStarting(w, item.Value.Text), item.Value.Name & ": " & String.Join(vbLf, w.Shown))
            Next
            w.Shown.Clear()
            Raise(main, "OnKeyDown", New KeyEventArgs(Keys.F1 Or Keys.Alt))
            Assert.That(ShownStarting(w, New QueryForm().Text), String.Join(vbLf, w.Shown))
            Raise(main.btn_menu, "OnClick", EventArgs.Empty)
            Assert.That(main.Pnl_menu.Width, [Is].EqualTo(48))
            Raise(main.btn_menu, "OnClick", EventArgs.Empty)
            Assert.That(main.Pnl_menu.Width, [Is].EqualTo(180))
        End Using
    End Sub

    <Test>
    Public Sub PaymentRemindersReportTheirFailingStatementAndCountNothing()
        SharedState.SmsProvider = StringTable.GetString(11000)
        Using w As New DialogWatcher, main = OpenMain(1)
            w.Shown.Clear()
            ' The panel shows only for counts above 0, which its hidden statements never give.
            Raise(DirectCast(Priv(main, "DofSms"), Button), "OnClick", EventArgs.Empty)
            Assert.That(w.Shown.Any(Function(s) s.Contains(Global.EjarPro.My.Resources.Wr_Confrm_Send)), String.Join(vbLf, w.Shown))
            Dim refresh = DirectCast(Priv(main, "RefreshTimer"), Timer)
            Dim limit = Now.AddSeconds(10)
            Do While refresh.Enabled AndAlso Now < limit
                Application.DoEvents()
            Loop
            Assert.That({main.SendSucesTx.Text, main.SendErrTx.Text}, [Is].EqualTo({"0", "0"}))
            Assert.That(main.MessageLabel.Text, Does.Contain("SQLite error"))
        End Using
    End Sub

    <Test>
    Public Sub ClosingMakesTheBackupFolderAndReportsTheCheck()
        Dim folder = Path.Combine(Path.GetTempPath(), "ejar-bak-" & Guid.NewGuid().ToString("N"))
        SharedState.LocalIni.WriteString(StringTable.GetString(83106), StringTable.GetString(83160), folder)
        Try
            ' Home is open in the panel: Mono validates every child on close, also its empty number boxes.
            Using w As New DialogWatcher With {.Drive = Function(d) TypeOf d Is WaitForm}, main = OpenMain(1)
                w.Shown.Clear()
                main.Close()
                Assert.That(main.IsDisposed, [Is].True)
                Assert.That(Directory.Exists(folder), [Is].True)
                ' The last-backup date is kept in a hidden format, which the check cannot read back.
                Assert.That(w.Shown.Single(), Does.Contain("{127148}"))
            End Using
        Finally
            SharedState.LocalIni.WriteString(StringTable.GetString(83106), StringTable.GetString(83160), "")
        End Try
    End Sub

    <Test>
    Public Sub CompactRewritesTheDatabaseInPlace()
        TestSupport.FreshDatabase()
        Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData))
        TestSupport.Sql("INSERT INTO Cust (Nam) VALUES ('kept')")
        TestSupport.Sql("INSERT INTO Temp_Table VALUES (5)")
        Using w As New DialogWatcher With {.Drive = Function(d) TypeOf d Is WaitForm}, main = OpenMain(1)
            w.Shown.Clear()
            main.Compact.PerformClick()
            Assert.That(w.Shown.Last(), Does.Contain(Global.EjarPro.My.Resources.Scc_Comp_DB))
            Assert.That(w.Shown, Has.None.Contains(Global.EjarPro.My.Resources.Err_Exist_DB))
        End Using
        Assert.That(TestSupport.Sql("SELECT Nam FROM Cust"), [Is].EqualTo("kept"))
        Assert.That(TestSupport.Sql("SELECT COUNT(*) FROM Temp_Table"), [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub KeyAddSavesThePasswordAndTheGateFlagAndKeyRefusesAWrongPassword()
        TestSupport.Sql("DELETE FROM Company")
        TestSupport.Sql("INSERT INTO Company (Acc_ID, Acc_Password, Acc_ActvSubscriber, Acc_AliasE) VALUES (1, '" & SharedState.EncryptText("old", "") & "', '@', 'a@b.c')")
        Using w As New DialogWatcher, f As New KeyAdd
            f.Show()
            Assert.That({f.PassWrdTx.Text, f.EmilTx.Text, f.IdLabel.Text}, [Is].EqualTo({"old", "a@b.c", "1"}))
            Assert.That(f.ActvPasCB.Checked, [Is].True)
            f.PassWrdTx.Text = "new"
            f.ActvPasCB.Checked = False
            f.OK_Button.PerformClick()
            Assert.That(TestSupport.Sql("SELECT Acc_Password || '|' || Acc_ActvSubscriber FROM Company"), [Is].EqualTo(SharedState.EncryptText("new", "") & "|"))
        End Using
        ' Key's own statement is hidden and reads nothing, so no typed password matches.
        Using w As New DialogWatcher, k As New Key
            k.Show()
            k.PassWrdTx.Text = "new"
            k.OK_Button.PerformClick()
            Assert.That(k.DialogResult, [Is].EqualTo(DialogResult.None))
            Assert.That(w.Shown.Single(), Does.Contain("كلمه السر غير صحيحه"))
        End Using
    End Sub

    <Test>
    Public Sub KeysCancelClosesTheMainWindow()
        ' Key comes up while MainAqr loads, before any screen is in its panel (INI: neither screen).
        SharedState.LocalIni.WriteString(StringTable.GetString(58362), StringTable.GetString(70272), "2")
        Using w As New DialogWatcher, k As New Key
            Dim main = Global.EjarPro.My.MyProject.Forms.MainAqr
            main.Show()
            k.Show()
            DirectCast(Priv(k, "NO_Button"), Button).PerformClick()
            Assert.That(main.IsDisposed, [Is].True)
        End Using
    End Sub

    <Test>
    Public Sub IncompleteFieldsAreRefused()
        Using w As New DialogWatcher, f As New ProActiv
            f.Show()
            For Each entry In {({"abc", "0512345678", "a@b.c"}, "ادخل اسم العمل"), ({"Business", "05123456", "a@b.c"}, "أدخل رقم الهاتف"), ({"Business", "0512345678", "ab.c"}, "البريد الالكتروني به مشكلة")}
                w.Shown.Clear()
                f.ComNamATx.Text = entry.Item1(0) : f.MobilTx.Text = entry.Item1(1) : f.EmilTx.Text = entry.Item1(2)
                f.But_Send_Server.PerformClick()
                Assert.That(w.Shown.Single(), Does.Contain(entry.Item2))
            Next
        End Using
        Using w As New DialogWatcher, f As New KeyAdd
            f.Show()
            w.Shown.Clear()
            f.EmilTx.Text = "no-at-sign"
            f.PassWrdTx.Text = "p"
            f.OK_Button.PerformClick()
            f.EmilTx.Text = "a@b.c"
            f.PassWrdTx.Text = ""
            f.OK_Button.PerformClick()
            Assert.That(w.Shown.Select(Function(s) s.Contains("ادخل عنوان البريد") OrElse s.Contains("ادخل كلمة المرور")).ToList(), [Is].EqualTo({True, True}))
        End Using
    End Sub

    <Test>
    Public Sub TheActivationRequestIsRefusedAndTheFormSaysSo()
        Using w As New DialogWatcher With {.Drive = Function(d) TypeOf d Is WaitForm}, f As New ProActiv
            f.Show()
            f.ComNamATx.Text = "Business"
            f.MobilTx.Text = "0512345678"
            f.EmilTx.Text = "a@b.c"
            f.But_Send_Server.PerformClick()
            Assert.That(w.Shown.Last(), Does.Contain("عفوا حدث خطأ"))
            Assert.That(SharedState.LocalIni.GetString("User DashBourd", "OldVer", ""), [Is].EqualTo("Business"))
        End Using
    End Sub

    <Test>
    Public Sub AShortOrWrongKeyIsRefusedAndAltF2OpensTheDataPath()
        Using w As New DialogWatcher(DialogResult.Cancel), f As New ProActiv
            f.Show()
            For Each entry In {("short", "الرقم المعطي غير صحيح"), (New String("x"c, 40), "مفتاح التفعيل غير صحيح")}
                w.Shown.Clear()
                f.ProgSerilTx.Text = entry.Item1
                Raise(f.ImagMsg, "OnClick", EventArgs.Empty)
                Assert.That(w.Shown.Single(), Does.Contain(entry.Item2))
            Next
            Assert.That(SharedState.LocalIni.GetString("Activatin", "Key", "x"), [Is].EqualTo(""))
            w.Shown.Clear()
            Raise(f, "OnKeyDown", New KeyEventArgs(Keys.F2 Or Keys.Alt))
            Assert.That(ShownStarting(w, New Ptchsiting().Text), String.Join(vbLf, w.Shown))
        End Using
    End Sub

    <Test>
    Public Sub TheQueryToolRunsEachLineAndCountsSuccessesAndFailures()
        TestSupport.Sql("DELETE FROM Temp_Table")
        Using w As New DialogWatcher, q As New QueryForm
            q.Show()
            q.QueryText.Text = "INSERT INTO Temp_Table VALUES (1)" & vbCrLf & "short" & vbCrLf & "DELETE FROM NoSuchTable" & vbCrLf & "INSERT INTO Temp_Table VALUES (2)"
            q.OkButton.PerformClick()
            Assert.That(w.Shown.Single(), Does.Contain("Execute successful 2 Statments" & vbCrLf & "Execute faild 1 Statments"))
        End Using
        Assert.That(TestSupport.Sql("SELECT SUM(ID) FROM Temp_Table"), [Is].EqualTo(3))
    End Sub

    <Test>
    Public Sub TheQueryToolRunsLinesEndedByLineFeedsEachOnItsOwn()
        TestSupport.Sql("DELETE FROM Temp_Table")
        Using w As New DialogWatcher, q As New QueryForm
            q.Show()
            ' Mono's text box ends the lines typed in it with a line feed only.
            q.QueryText.Text = "INSERT INTO Temp_Table VALUES (1)" & vbLf & "INSERT INTO Temp_Table VALUES (2)"
            q.OkButton.PerformClick()
            Assert.That(w.Shown.Single(), Does.Contain("Execute successful 2 Statments"))
        End Using
    End Sub

    <Test>
    Public Sub TheDashboardSetsEachPeriodsRange()
        Using w As New DialogWatcher, f As New Dshbord
            f.Show()
            Assert.That({f.DatTpMn.Value.Date, f.DatTpTo.Value.Date}, [Is].EqualTo({New Date(Today.Year, 1, 1), Today}))
            f.MenuItem7.PerformClick()
            Assert.That({f.DatTpMn.Value.Date, f.DatTpTo.Value.Date}, [Is].EqualTo({Today.AddDays(-7), Today}))
            f.MenuItemPmm.PerformClick()
            Dim monthStart As New Date(Today.Year, Today.Month, 1)
            Assert.That({f.DatTpMn.Value.Date, f.DatTpTo.Value.Date}, [Is].EqualTo({monthStart.AddMonths(-1), monthStart.AddDays(-1)}))
            ' The totals' statements are hidden and fail, so every figure stays 0.
            Assert.That({f.Kbd_N.Text, f.KeyboardLabel.Text, f.ResultDataLabel.Text}, [Is].EqualTo({"0", "0", "0"}))
            ' The charts' statements take their dates in the hidden date format, which the database refuses.
            Assert.That(w.Shown.Last(), Does.Contain("SQLite error"))
        End Using
    End Sub
End Class
