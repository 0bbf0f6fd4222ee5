' The settings and the messages: OptionSys (settings, logo, QR, backup and restore, printer page,
' contract terms), PagSetup, Shrot with TypeSelectForm, Ptchsiting, APPSMS through the GSM modem and
' the web SMS gateway stand-ins, Whatsms, the amount in words and the e-invoice QR.
Imports ResourceStrings

Public Class SettingsTests
    Private _prefix As String

    <SetUp>
    Public Sub KeepNumberPrefix()
        _prefix = SharedState.NumberPrefix
        SharedState.NumberPrefix = ""
    End Sub

    <TearDown>
    Public Sub RestoreNumberPrefix()
        SharedState.NumberPrefix = _prefix
    End Sub

    ' Mono 6.8 sets DTR/RTS with an ioctl that a pseudo-terminal refuses when it opens a serial
    ' port; as stubs/GsmModem/mono-config does for a whole run, this maps that call to a harmless one.
    <Runtime.InteropServices.DllImport("__Internal")>
    Private Shared Sub mono_dllmap_insert(assembly As IntPtr, dll As String, func As String, tdll As String, tfunc As String)
    End Sub

    Private Shared Function Stub(name As String) As String
        Return Path.GetFullPath(Path.Combine(TestContext.CurrentContext.TestDirectory, "../../../../stubs", name, "bin/Debug/net48", name & ".exe"))
    End Function

    Private Shared Function StartStub(file As String, args As String, logVariable As String, log As String) As Process
        Dim psi As New ProcessStartInfo(file, args) With {.UseShellExecute = False}
        psi.EnvironmentVariables(logVariable) = log
        Return Process.Start(psi)
    End Function

    Private Shared Sub Pump(until As Func(Of Boolean))
        Dim limit = Now.AddSeconds(15)
        Do Until until() OrElse Now > limit
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>Leaves the wait form alone and drives the modal form of type T: each tick while it
    ''' is the only dialog open, the next step runs on it; with no steps left it is answered.</summary>
    Private Shared Function Steps(Of T As Form)(ParamArray actions As Action(Of T)()) As Func(Of Form, Boolean)
        Dim i = 0
        Return Function(d)
                   If TypeOf d Is WaitForm Then Return True
                   If Not TypeOf d Is T OrElse i >= actions.Length Then Return False
                   If Application.OpenForms.Cast(Of Form)().Count(Function(o) o.Modal) = 1 Then
                       Dim a = actions(i)
                       i += 1
                       d.BeginInvoke(Sub() a(DirectCast(d, T)))
                   End If
                   Return True
               End Function
    End Function

    <Test>
    Public Sub OptionSysSavesItsSettingsAndReadsThemBack()
        Using w As New DialogWatcher, f As New OptionSys
            f.Show()
            ' The report printers are the installed ones.
            Assert.That(f.PrintReportCB.Items, Has.Member("PDF"))
            ' Choosing a logo stops at the file dialog's hidden filter; a logo shown is cleared.
            f.header_img.Image = New Bitmap(8, 8)
            f.Delet_H.PerformClick()
            Assert.That(f.header_img.Image, [Is].Null)
            ' The QR image follows the company name and the QR text.
            f.ComNamATx.Text = "Company"
            Assert.That(f.QR_Img.Image, [Is].Not.Null)
            f.ComNamATx.Text = ""
            f.QR_Tx.Text = ""
            Assert.That(f.QR_Img.Image, [Is].Null)

            f.TaxTx.Value = 15
            f.BakMdh.SelectedIndex = 2
            f.PatchBukbTx.Text = "/tmp/ejar-backups"
            f.HigryRB.Checked = True
            f.UpdateAppCB.Checked = False
            f.QR_Sa.Checked = False
            f.BillNoTx.Text = "77"
            f.CurCbox.SelectedIndex = 3
            Assert.That(f.Currency1.Text, [Is].EqualTo(f.CurCbox.Text))
            f.ButSavClos.PerformClick()
        End Using
        Using w As New DialogWatcher, g As New OptionSys
            g.Show()
            Assert.That(g.TaxTx.Value, [Is].EqualTo(15))
            Assert.That(g.BakMdh.SelectedIndex, [Is].EqualTo(2))
            Assert.That(g.PatchBukbTx.Text, [Is].EqualTo("/tmp/ejar-backups"))
            Assert.That(g.HigryRB.Checked, [Is].True)
            Assert.That(g.UpdateAppCB.Checked Or g.QR_Sa.Checked, [Is].False)
            Assert.That(g.BillNoTx.Text, [Is].EqualTo("77"))
            Assert.That(g.CurCbox.SelectedIndex, [Is].EqualTo(3))
            Assert.That(g.DBPtchTx.Text, [Is].EqualTo(TestSupport.DatabasePath))
        End Using
    End Sub

    ''' <summary>Leaves the wait form alone and answers the form's file dialog (Mono's) once with the file.</summary>
    Private Shared Function Choose(f As Form, file As String) As Func(Of Form, Boolean)
        Dim flags = BindingFlags.NonPublic Or BindingFlags.Instance
        Dim dialog = f.GetType().GetField("_openFileDialog", flags).GetValue(f)
        Dim part = Function(name As String) DirectCast(GetType(FileDialog).GetField(name, flags).GetValue(dialog), Control)
        Dim answered = False
        Return Function(d)
                   If TypeOf d Is WaitForm Then Return True
                   If answered OrElse d IsNot part("openSaveButton").FindForm() Then Return False
                   answered = True
                   part("fileNameComboBox").Text = file
                   d.BeginInvoke(Sub() DirectCast(part("openSaveButton"), Button).PerformClick())
                   Return True
               End Function
    End Function

    <Test>
    Public Sub OptionSysBacksUpTheDatabaseAndRestoresIt()
        Dim folder = Path.Combine(Path.GetTempPath(), "ejar-bak-" & Guid.NewGuid().ToString("N"))
        TestSupport.Sql("DELETE FROM Temp_Table")
        TestSupport.Sql("INSERT INTO Temp_Table VALUES (41)")
        Using w As New DialogWatcher, f As New OptionSys
            f.Show()
            f.DBPtchTx.Text = TestSupport.DatabasePath
            f.PatchBukbTx.Text = folder
            w.Drive = Function(d) TypeOf d Is WaitForm
            f.Bbackup.PerformClick()
            ' The copy is named after the folder text with the hidden name parts.
            Dim copy = Directory.GetFiles(Path.GetTempPath(), Path.GetFileName(folder) & "*").Single()
            TestSupport.Sql("DELETE FROM Temp_Table")
            w.Drive = Choose(f, copy)
            f.BRestor.PerformClick()
            Assert.That(TestSupport.Sql("SELECT COUNT(*) FROM Temp_Table WHERE ID = 41"), [Is].EqualTo(1))
        End Using
    End Sub

    <Test>
    Public Sub PrinterPageSettingsAreSavedLoadedAndReset()
        Dim page = Global.EjarPro.My.MyProject.Forms.PagSetup
        Dim change As EventHandler = Sub(s, e) page.BeginInvoke(Sub()
                                                                    page.TopND.Value = 20
                                                                    page.LeftND.Value = 11
                                                                    page.HrozintlPag.Checked = True
                                                                    page.CopyAddND.Value = 3
                                                                    page.OK_Button.PerformClick()
                                                                End Sub)
        AddHandler page.Shown, change
        Dim until = Now.AddSeconds(10)
        Using w As New DialogWatcher With {.Drive = Function(d) TypeOf d Is WaitForm OrElse (TypeOf d Is PagSetup AndAlso Now < until)}, f As New OptionSys
            f.Show()
            f.ButPrinterReports.PerformClick()
        End Using
        RemoveHandler page.Shown, change
        Assert.That(SharedState.LocalIni.GetString("Report", "TopND", ""), [Is].EqualTo("20"))
        Using w As New DialogWatcher With {.Drive = Function(d) TypeOf d Is WaitForm}, again As New PagSetup With {.PrintrTyp = "Report"}
            again.Show()
            Pump(Function() again.TopND.Value = 20)
            Assert.That({again.TopND.Value, again.LeftND.Value, again.CopyAddND.Value}, [Is].EqualTo({20D, 11D, 3D}))
            Assert.That(again.HrozintlPag.Checked, [Is].True)
            again.ResetButton.PerformClick()
            Assert.That({again.TopND.Value, again.LeftND.Value, again.CopyAddND.Value}, [Is].EqualTo({12.7D, 15D, 1D}))
        End Using
    End Sub

    <Test>
    Public Sub TheReportsPrintTheCopiesOfThePageSetup()
        Using w As New DialogWatcher With {.Drive = Steps(Of PagSetup)(Sub(p)
                                                                          p.CopyAddND.Value = 2
                                                                          p.OK_Button.PerformClick()
                                                                      End Sub)}, f As New OptionSys, a As New AkdEgar
            f.Show()
            f.ButPrinterReports.PerformClick()
            a.Show()
            a.PrintButton.PerformClick()
            Assert.That(ReportForm.ReportV.PrinterSettings.Copies, [Is].EqualTo(2))
            ReportForm.Close()
        End Using
    End Sub

    <Test>
    Public Sub ContractTermsAreAddedEditedAndDeleted()
        TestSupport.Sql("DELETE FROM Shrot")
        TestSupport.Sql("INSERT INTO Aqod (Typ) VALUES ('T')")
        Using w As New DialogWatcher With {.Drive = Function(d) TypeOf d Is WaitForm}, f As New Shrot
            f.Show()
            ' No terms yet: the form offers to copy them, TypeSelectForm picks the type, none is found.
            f.BEdt.PerformClick()
            Assert.That(w.Shown, Has.Some.StartsWith("نوع العقد"))
            f.BExt.PerformClick()
            For Each term In {"1|Rent is paid monthly", "2|No subletting"}
                Dim row = f.AQRDS.Shrot.NewRow()
                row("NoTx") = term.Split("|"c)(0)
                row("Bayan") = term.Split("|"c)(1)
                f.AQRDS.Shrot.Rows.Add(row)
            Next
            f.BEdt.PerformClick()
            f.BSav.PerformClick()
            Assert.That(f.AQRDS.Shrot.Rows.Count, [Is].EqualTo(2), "listed back")
            f.BEdt.PerformClick()
            f.FromDGV.Item("Bayan", 0).Value = "Rent is paid yearly"
            f.BSav.PerformClick()
            Assert.That(TestSupport.Sql("SELECT group_concat(NoTx || ':' || Bayan) FROM Shrot"), [Is].EqualTo("1:Rent is paid yearly,2:No subletting"))
            ' A right click on the first term, then delete.
            f.BEdt.PerformClick()
            f.GetType().GetMethod("FromDGV_CellMouseUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f,
                {f.FromDGV, New DataGridViewCellMouseEventArgs(1, 0, 0, 0, New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0))})
            f.BDelt.PerformClick()
            f.BSav.PerformClick()
            Assert.That(TestSupport.Sql("SELECT group_concat(NoTx || ':' || Bayan) FROM Shrot"), [Is].EqualTo("2:No subletting"))
            Assert.That(f.AQRDS.Shrot.Rows.Count, [Is].EqualTo(1))
        End Using
    End Sub

    <Test>
    Public Sub AltF2SavesTheDatabasePathOnlyForAnMdfFile()
        Dim settings = Global.EjarPro.My.MySettings.Default
        Dim kept = settings.batchStr
        Dim chosen = Path.Combine(Path.GetTempPath(), "ejar.mdf")
        Using w As New DialogWatcher, f As New ProActiv
            w.Drive = Steps(Of Ptchsiting)(Sub(p)
                                               p.DatabasePathTextBox.Text = "/tmp/ejar.txt"
                                               p.OK_Button.PerformClick()
                                           End Sub,
                                           Sub(p)
                                               p.DatabasePathTextBox.Text = chosen
                                               p.OK_Button.PerformClick()
                                           End Sub)
            f.Show()
            Raise(f, "OnKeyDown", New KeyEventArgs(Keys.F2 Or Keys.Alt))
            Assert.That(settings.batchStr, [Is].EqualTo(chosen))
            Assert.That(w.Shown.Count, [Is].EqualTo(2), "the refusal and the success message")
        End Using
        settings.batchStr = kept
    End Sub

    <Test>
    Public Sub AnSmsGoesThroughTheGsmModem()
        mono_dllmap_insert(IntPtr.Zero, "MonoPosixHelper", "set_signal", "libMonoPosixHelper.so", "get_bytes_in_buffer")
        Dim link = "/dev/ttyUSB" & New Random().Next(100, 999)
        Dim log = Path.GetTempFileName()
        Using modem = StartStub("socat", "pty,raw,echo=0,link=" & link & " ""EXEC:mono " & Stub("GsmModem") & """", "GSM_MODEM_LOG", log),
              w As New DialogWatcher With {.Drive = Function(d) TypeOf d Is WaitForm}
            Try
                Pump(Function() File.Exists(link))
                Using f As New APPSMS
                    f.Show()
                    f.ModemSms.PerformClick()
                    f.PortNameCb.SelectedValue = link
                    f.EncodingTx.Text = "utf-8"
                    f.BDisc.PerformClick()
                    Assert.That(f.MsgErr.Text, [Is].EqualTo(StringTable.GetString(9762) & link))
                    f.txtSIM.Text = "0501234567"
                    f.txtMessage.Text = "Rent is due"
                    f.btnSendSMS.PerformClick()
                    Assert.That(f.MsgErr.Text, [Is].EqualTo(StringTable.GetString(10158)))
                    Assert.That(File.ReadAllText(log), [Is].EqualTo("0501234567" & vbTab & "Rent is due" & vbLf))
                    f.BDisc.PerformClick()
                    Assert.That(SharedState.GsmModemPort.IsOpen, [Is].False)
                    Assert.That(f.BDisc.Text, [Is].EqualTo(StringTable.GetString(8442)))
                End Using
            Finally
                modem.Kill()
                File.Delete(link)
            End Try
        End Using
    End Sub

    Private Shared Function StartGateway(success As String, log As String, ByRef port As Integer) As Process
        Dim free As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        free.Start()
        port = DirectCast(free.LocalEndpoint, Net.IPEndPoint).Port
        free.Stop()
        Dim at = port
        Dim gateway = StartStub("mono", """" & Stub("SmsGateway") & """ " & port & " " & success, "SMSGW_LOG", log)
        Pump(Function()
                 Try
                     Using c As New Net.Sockets.TcpClient("127.0.0.1", at)
                     End Using
                     Return True
                 Catch ex As Net.Sockets.SocketException
                     Return False
                 End Try
             End Function)
        Return gateway
    End Function

    ''' <summary>The gateway's number field: the numbers, each followed by the hidden separator, less the last character.</summary>
    Private Shared Function Numbers(ParamArray n As String()) As String
        Dim joined = String.Join("", n.Select(Function(x) x & StringTable.GetString(3696)))
        Return joined.Remove(joined.Length - 1)
    End Function

    <Test>
    Public Sub TheWebGatewayIsSavedTestedAndSendsToSeveralNumbers()
        Dim log = Path.GetTempFileName(), port = 0
        Using gateway = StartGateway("1", log, port), w As New DialogWatcher With {.Drive = Function(d) TypeOf d Is WaitForm}
            Try
                Using f As New APPSMS
                    f.Show()
                    f.Button2.PerformClick()
                    f.UrlSendSmsTx.Text = "http://127.0.0.1:" & port & "/send"
                    ' The check for the number and text markers looks for their hidden names.
                    f.StrContintTx.Text &= "&check=" & StringTable.GetString(5680) & StringTable.GetString(5622)
                    f.UserSmsTx.Text = "user1"
                    f.PassSmsTx.Text = "secret"
                    f.SenderSmsTx.Text = "Ejar"
                    f.MobilTx.Text = "0509998887"
                    f.BDisc.PerformClick()
                    Assert.That(f.BDisc.Text, [Is].EqualTo(StringTable.GetString(10526)), String.Join(vbLf, w.Shown))
                    f.txtSIM.Text = "0501234567,0551234567"
                    f.txtMessage.Text = "Rent is due"
                    f.btnSendSMS.PerformClick()
                    Assert.That(f.MsgErr.Text, [Is].EqualTo(StringTable.GetString(10158)))
                    Assert.That(New SmsWeb().UrlEncoding("a b"), [Is].EqualTo("%61%20%62"))
                    Assert.That(File.ReadAllLines(log), [Is].EqualTo({Numbers("0509998887") & vbTab & StringTable.GetString(10366),
                                                                      Numbers("0501234567", "0551234567") & vbTab & "Rent is due"}))
                    ' The two reminder templates.
                    f.tabSMSapplication.SelectedTab = f.TbContinSms
                    f.SmsContinTx.Text = "Your rent is due"
                    f.Butsav.PerformClick()
                    f.tabSMSapplication.SelectedTab = f.TbContinSmsAkd
                    f.SmsContinAkdTx.Text = "Your contract ends"
                    f.ButsavAkd.PerformClick()
                End Using
                Using again As New APPSMS
                    again.Show()
                    Assert.That({again.SmsContinTx.Text, again.SmsContinAkdTx.Text}, [Is].EqualTo({"Your rent is due", "Your contract ends"}))
                    Assert.That(again.UrlSendSmsTx.Text, [Is].EqualTo("http://127.0.0.1:" & port & "/send"))
                End Using
            Finally
                gateway.Kill()
            End Try
        End Using
    End Sub

    <Test>
    Public Sub AGatewayAnswerIsASuccessOnlyWithTheSuccessText()
        Dim port = 0
        Using gateway = StartGateway("0", Path.GetTempFileName(), port)
            Try
                SharedState.SmsProvider = StringTable.GetString(11000)
                SharedState.SmsTemplate = "http://127.0.0.1:" & port & "/send?mobile={PhoneNumber}&message={Msg}"
                SharedState.SmsMaxLength = 0
                SharedState.SmsCheckMode = 1
                SharedState.SmsSuccessText = "1"
                Assert.That(SharedState.SendSmsToNumbers("0501234567", "Hi"), Does.StartWith("فشل بالخطأ رقم ( 0"))
                ' Without the exact check, an answer that holds the success text is enough.
                SharedState.SmsCheckMode = 0
                SharedState.SmsSuccessText = "0"
                Assert.That(SharedState.SendSmsToNumbers("0501234567", "Hi"), [Is].EqualTo(StringTable.GetString(220)))
                ' A request the gateway refuses (no number) is a failure with its answer.
                SharedState.SmsCheckMode = 1
                SharedState.SmsTemplate = "http://127.0.0.1:" & port & "/send?message={Msg}"
                Assert.That(SharedState.SendSmsToNumbers("0501234567", "Hi"), Does.StartWith("فشل").And.Contain("missing field"))
                SharedState.SmsProvider = ""
                Assert.That(SharedState.SendSmsToNumbers("0501234567", "Hi"), [Is].EqualTo("No Process"))
            Finally
                gateway.Kill()
            End Try
        End Using
    End Sub

    <Test>
    Public Sub WhatsmsRefusesAnEmptyNumber()
        Using w As New DialogWatcher, f As New Whatsms
            f.Show()
            f.TextTel.Text = ""
            f.TextMsg.Text = "Hello"
            Dim send = DirectCast(f.GetType().GetProperty("Bsnd", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), PictureBox)
            Raise(send, "OnClick", EventArgs.Empty)
            Assert.That(w.Shown.Single(), Does.Contain("Please enter a phone number."))
        End Using
    End Sub

    <Test>
    Public Sub AmountsAreSpelledInArabicWords()
        Dim cur = SharedState.CurrencySymbol, cat = SharedState.DefaultCategory
        Dim timeout = SharedState.SessionTimeout
        SharedState.SessionTimeout = 0
        Try
            Assert.That(NumberWords.AmountInWords.ConvertToWords(0), [Is].EqualTo("زيرو"))
            Assert.That(NumberWords.AmountInWords.ConvertToWords(1000000000000.0), [Is].EqualTo(""))
            Assert.That(NumberWords.AmountInWords.ConvertToWords(1), [Is].EqualTo("واحد ريال " & cur))
            Assert.That(NumberWords.AmountInWords.ConvertToWords(11), [Is].EqualTo("أحد عشر ريال " & cur))
            Assert.That(NumberWords.AmountInWords.ConvertToWords(125), [Is].EqualTo("مائة و خمسة و عشرون ريال " & cur))
            Assert.That(NumberWords.AmountInWords.ConvertToWords(2000), [Is].EqualTo(" ألفين ريال " & cur))
            Assert.That(NumberWords.AmountInWords.ConvertToWords(1234.5), [Is].EqualTo(" ألف  و مائتان و أربعة و ثلاثون ريال " & cur & " و خمسون ريال " & cat))
            Assert.That(NumberWords.AmountInWords.ConvertToWords(0.07), [Is].EqualTo("سبعة ريال " & cat))
            Assert.That(NumberWords.AmountInWords.ConvertToWords(3012000000), [Is].EqualTo("ثلاثة مليار و إثنا عشر مليون  ريال " & cur))
        Finally
            SharedState.SessionTimeout = timeout
        End Try
    End Sub

    <Test>
    Public Sub TheInvoiceQrHoldsTheFiveTlvFieldsAsAnImage()
        Dim qr As New InvSaQR
        Dim tlv = Convert.FromBase64String(qr.GetBase64("شركة", "300000000000003", "2024-01-31T10:00:00Z", "115.00", "15.00"))
        Dim expected As New List(Of Byte)
        For Each field In {"1|شركة", "2|300000000000003", "3|2024-01-31T10:00:00Z", "4|115.00", "5|15.00"}
            Dim bytes = System.Text.Encoding.UTF8.GetBytes(field.Substring(2))
            expected.Add(CByte(field(0).ToString()))
            expected.Add(CByte(bytes.Length))
            expected.AddRange(bytes)
        Next
        Assert.That(tlv, [Is].EqualTo(expected.ToArray()))
        Assert.That(tlv(1), [Is].EqualTo(8), "the length counts UTF-8 bytes")
        Using picture = Image.FromStream(New MemoryStream(qr.GetQRbyt("S", "3", "2024", "1", "0")))
            Assert.That(picture.Width, [Is].EqualTo(picture.Height).And.GreaterThan(400))
        End Using
        Assert.That(qr.GetQRbyt(New String("x"c, 256), "3", "2024", "1", "0"), [Is].Null)
    End Sub
End Class
