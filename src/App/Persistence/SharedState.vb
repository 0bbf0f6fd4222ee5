Imports EjarPro
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions
Imports Microsoft.Reporting.WinForms
Imports App.ImageAssets
Imports DeviceAccess
Imports ResourceStrings

Namespace Global.App.Persistence
    Module SharedState
        ''' <summary>
        ''' Base folder for SoundFilePath and for the report definition path that ShowReport builds.
        ''' </summary>
        Public AppDirectory As String = My.Application.Info.DirectoryPath
        Public IsReady As Boolean = False
        ''' <summary>
        ''' Shared by ExecuteNonQueryCommand, LoadListFromQuery and ExecuteScalarQuery. Each call
        ''' replaces both objects with new ones and disposes the connection in its Finally block.
        ''' </summary>
        Private SqlConn As SqlClient.SqlConnection
        Private SqlCmd As SqlClient.SqlCommand
        ''' <summary>
        ''' Assigned by LoadListFromQuery. By the time that method returns, the reader has been read
        ''' to the end and its connection closed, so the rows are available through ResultList.
        ''' </summary>
        Public DataReader As SqlClient.SqlDataReader
        ''' <summary>
        ''' Must be assigned before any SqlClient helper below runs, because each helper builds a
        ''' new connection from it.
        ''' </summary>
        Public SqlConnectionString As String = ""
        ''' <summary>
        ''' Holds the last value returned by ExecuteScalarQuery. On a SqlException it keeps the
        ''' previous value while the method returns an empty string.
        ''' </summary>
        Public ScalarResult As String = ""
        Public SoundFilePath As String = AppDirectory & "\DALVONEX.wav"
        ''' <summary>
        ''' Holds the thread started by StartConnectionTest. Its outcome is published only through
        ''' IsDatabaseOnline.
        ''' </summary>
        Public ConnectionThread As Threading.Thread
        Public IsSmsEnabled As Boolean = False
        Public PendingMessage As String = ""
        Public IsFirstRun As Boolean = True
        ''' <summary>
        ''' TestConnection clears this before probing and sets it only after the Access connection
        ''' has both opened and closed without error.
        ''' </summary>
        Public IsDatabaseOnline As Boolean = False
        ''' <summary>
        ''' Field initializers run in declaration order, so LocalIni must stay above every field
        ''' that reads it. Those fields read the ini file once, when the module first initializes;
        ''' nothing in this module reads them again.
        ''' </summary>
        Public LocalIni As New IniFile(GetIniPath())
        ''' <summary>
        ''' Second copy of some ini data under the local application-data folder. SaveSmtpSettings
        ''' writes the same encrypted values here and into LocalIni, and LoadTrialDate can read from
        ''' either file.
        ''' </summary>
        Public RoamingIni As New IniFile(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & StringTable.GetString(126976))
        Public RetryCount As Integer
        Public MaxRows As Integer
        Public PrecisionDigits As Integer
        Public RowsPerPage As Integer
        Public BackupFolder As String
        Public ConnectionName As String
        Public CompanyName As String
        Public TotalSales As Double
        Public TotalCost As Double
        Public InvoiceCounter As Integer = 0
        Public MessageCounter As Integer = 0
        Public LastSmsText As String = ""
        Public SelectedIndex As Integer = 0
        Public SmsSenderName As String = LocalIni.GetString(StringTable.GetString(58362), StringTable.GetString(122932), My.Application.Info.DirectoryPath & StringTable.GetString(127002))
        Public LoginAttempts As Integer
        Public ServerName As String
        Public WorkerCount As Integer
        ''' <summary>
        ''' Created as soon as the module initializes, that is, the first time any member of
        ''' SharedState is used.
        ''' </summary>
        Public StartupForm As New StartForm
        ''' <summary>
        ''' Color.FromName does not fail on an unknown name. It yields a color whose ARGB components
        ''' are all zero, so a misspelt ini value gives a transparent color instead of an error.
        ''' </summary>
        Public PrimaryColor As Color = Color.FromName(LocalIni.GetString(StringTable.GetString(127018), StringTable.GetString(127038), StringTable.GetString(127056)))
        Public SecondaryColor As Color = Color.FromName(LocalIni.GetString(StringTable.GetString(127018), StringTable.GetString(127076), StringTable.GetString(127096)))
        Public HighlightColor As Color = Color.FromName(LocalIni.GetString(StringTable.GetString(127018), StringTable.GetString(127114), StringTable.GetString(127134)))
        ''' <summary>
        ''' Used with Today.ToString and Now.ToString wherever dates are placed as text into SQL and
        ''' report commands below. DateTimeFormat on the next line is used only by
        ''' FormatDateForReport.
        ''' </summary>
        Public ShortDateFormat As String = StringTable.GetString(127148)
        Public DateTimeFormat As String = StringTable.GetString(127172)
        Public CustomerFilter As String = ""
        Public ProductFilter As String = ""
        Public StatusFilter As String = ""
        ''' <summary>
        ''' The path is read from the ini file, with a default beside the executable. One token in
        ''' it is then replaced by text built around the trimmed My.Settings.NoApp value.
        ''' </summary>
        Public AccessDbPath As String = Replace(LocalIni.GetString(StringTable.GetString(58362), StringTable.GetString(83174), My.Application.Info.DirectoryPath & StringTable.GetString(127196)), StringTable.GetString(83200), StringTable.GetString(83224) & Trim(My.Settings.NoApp) & StringTable.GetString(83240))
        ''' <summary>
        ''' One OleDb connection shared by ShowCustomerBrowser, ShowReport, TestConnection and
        ''' LoadAutoCompleteData. Its connection string is fixed here, so AccessDbPath must be
        ''' initialized above it, and a later change to AccessDbPath does not reach it.
        ''' </summary>
        Public AccessConnection As New OleDb.OleDbConnection(StringTable.GetString(122956) & AccessDbPath & StringTable.GetString(123054))
        Public UseLegacyDb As Boolean
        Public SecondaryConnection As New OleDb.OleDbConnection(StringTable.GetString(127222))
        Public ListLimit As Integer = 50
        Public ReceiptPrefix As String
        Public ActivationPartB As String
        Public ActivationPartA As String
        Public ActivationPartD As String
        Public ReportTitle As String
        Public ReportFooter As String
        Public ActivationPartC As String
        Public StartDate As Date
        Public EndDate As Date
        ''' <summary>
        ''' Read from the same UpdateInf section to which ValidateActivation writes an accepted
        ''' serial.
        ''' </summary>
        Public RegisteredEmail As String = LocalIni.GetString("UpdateInf", StringTable.GetString(125858), "")
        Public CachedSerial As String = ""
        Public TaxPercent As Double = ToDoubleSafe(LocalIni.GetString(StringTable.GetString(58362), StringTable.GetString(77706), StringTable.GetString(1714)))
        ''' <summary>
        ''' Both day counts fall back to 30 when their keys are missing.
        ''' </summary>
        Public ExpiryDays As Integer = LocalIni.GetInteger(StringTable.GetString(58362), StringTable.GetString(120404), 30)
        Public ReminderDays As Integer = LocalIni.GetInteger(StringTable.GetString(58362), StringTable.GetString(122840), 30)
        ''' <summary>
        ''' OrderByClause appends this text verbatim after " ORDER BY ".
        ''' </summary>
        Public DisplayOption As String = LocalIni.GetString(StringTable.GetString(58362), StringTable.GetString(77812), StringTable.GetString(77766))
        Public CurrencySymbol As String = LocalIni.GetString(StringTable.GetString(58362), StringTable.GetString(120356), StringTable.GetString(124216))
        Public DefaultCategory As String = LocalIni.GetString(StringTable.GetString(58362), StringTable.GetString(120334), StringTable.GetString(127510))
        Public SessionTimeout As Integer = LocalIni.GetInteger(StringTable.GetString(58362), StringTable.GetString(122820), 0)
        Public TempCode As String = ""
        Public TempName As String = ""
        Public TempNote As String = ""
        Public TempReference As String = ""
        Public TempAddress As String = ""
        Public TempCount As Integer = 0
        Public TempTotal As Integer = 0
        Public IsPrinterConfigured As Boolean
        '*******************SerialPort Work*********************************************************************************
        Public LastReceipt As String = ""
        Public LastInvoice As String = ""
        Public LastPayment As String = ""
        Public IsCashSale As Boolean = False
        Public IsCreditSale As Boolean = False
        Public IsPaid As Boolean = False
        Public IsReturned As Boolean = False
        Public IsLocked As Boolean = False
        ''' <summary>
        ''' Handed to SerialPortHelper.SendSms for each number in the modem branch of
        ''' SendSmsToNumbers. Nothing in this module creates or opens it.
        ''' </summary>
        Public GsmModemPort As IO.Ports.SerialPort
        ''' <summary>
        ''' Modem settings come from one ini section. When keys are absent, the defaults are an
        ''' empty port name, 9600, 8, 300 and 300.
        ''' </summary>
        Public ModemPortName As String = LocalIni.GetString(StringTable.GetString(9216), StringTable.GetString(9918), "")
        Public ModemPin As String = LocalIni.GetString(StringTable.GetString(9216), StringTable.GetString(9940), StringTable.GetString(6894))
        Public BaudRate As Integer = LocalIni.GetInteger(StringTable.GetString(9216), StringTable.GetString(9960), 9600)
        Public DataBits As Integer = LocalIni.GetInteger(StringTable.GetString(9216), StringTable.GetString(9980), 8)
        Public ReadTimeout As Integer = LocalIni.GetInteger(StringTable.GetString(9216), StringTable.GetString(10000), 300)
        Public WriteTimeout As Integer = LocalIni.GetInteger(StringTable.GetString(9216), StringTable.GetString(10026), 300)
        '*************************************************************
        Public ModemInitCommand As String = LocalIni.GetString(StringTable.GetString(9216), StringTable.GetString(10054), StringTable.GetString(9336))
        ''' <summary>
        ''' Selects the branch taken by SendSmsToNumbers. A trimmed value shorter than two
        ''' characters makes ShowSmsSetupIfNeeded treat SMS as not set up.
        ''' </summary>
        Public SmsProvider As String = LocalIni.GetString(StringTable.GetString(9876), StringTable.GetString(9900), "")
        Public SmsGatewayUser As String = LocalIni.GetString(StringTable.GetString(11000), StringTable.GetString(11016), "")
        Public SmsGatewayAccount As String = LocalIni.GetString(StringTable.GetString(11000), StringTable.GetString(11040), "")
        ''' <summary>
        ''' Stored encrypted and decrypted once with an empty key suffix. DecryptText returns an
        ''' empty string when decryption raises a CryptographicException.
        ''' </summary>
        Public SmsGatewaySecret As String = DecryptText(LocalIni.GetString(StringTable.GetString(11000), StringTable.GetString(11058), ""), "")
        Public SmsSenderId As String = LocalIni.GetString(StringTable.GetString(11000), StringTable.GetString(11076), "")
        Public SmsTemplate As String = LocalIni.GetString(StringTable.GetString(11000), StringTable.GetString(11098), "")
        Public SmsReplyNumber As String = LocalIni.GetString(StringTable.GetString(11000), StringTable.GetString(11152), "")
        Public SmsMessageFormat As String = LocalIni.GetString(StringTable.GetString(11000), StringTable.GetString(11176), StringTable.GetString(11680))
        '*************************************************************
        Public SmsMaxLength As Integer = LocalIni.GetInteger(StringTable.GetString(11000), StringTable.GetString(11122), 0)
        ''' <summary>
        ''' SendSmsToNumbers uses this as a Boolean. Nonzero demands a response exactly equal to
        ''' SmsSuccessText; zero accepts any response containing it.
        ''' </summary>
        Public SmsCheckMode As Integer = LocalIni.GetInteger(StringTable.GetString(11000), StringTable.GetString(5726), 0)
        Public SmsSuccessText As String = LocalIni.GetString(StringTable.GetString(11000), StringTable.GetString(11134), "")
        ''' <summary>
        ''' Controls SendSmsViaBrowser, default 1. Above zero the URL opens in an embedded
        ''' WebBrowser; zero launches it through the shell. Either way the call then waits this many
        ''' seconds before pressing Enter.
        ''' </summary>
        Public DelaySeconds As Integer = LocalIni.GetInteger(StringTable.GetString(122898), StringTable.GetString(122918), 1)
        '**************************************************************
        Public LastErrorMessage As String
        ''' <summary>
        ''' Rebuilt by ProcessSaleRows and ProcessPurchaseRows: TotalAmount sums the row amounts and
        ''' TotalPaid sums their tax shares. ShowReport formats both for the QR data in merge mode.
        ''' </summary>
        Public TotalAmount As Double
        Public TotalPaid As Double
        ''' <summary>
        ''' ProcessSaleRows fills these with the second party's name, the second party's number and
        ''' the sale timestamp. ShowReport passes all three to GetQRbyt.
        ''' </summary>
        Public StartDateText As String
        Public EndDateText As String
        Public SaleDateText As String
        Public StartPosition As FormStartPosition
        Public FormSize As Size
        Public FormLocation As Point
        Public SearchText As String
        ''' <summary>
        ''' LoadListFromQuery clears this list and fills it with the first column of each returned
        ''' row. No code here places it on a form.
        ''' </summary>
        Public ResultList As New ListBox
        ''' <summary>
        ''' Both collections are rebuilt on every LoadAutoCompleteData call, from the first and
        ''' second columns of its query.
        ''' </summary>
        Public NameSuggestions As AutoCompleteStringCollection
        Public CodeSuggestions As AutoCompleteStringCollection
        Public RepNumberPrefix As String = "--------BreakLine--------##"
        ''' <summary>
        ''' FormatPhoneNumbers and GetLastDigits put NumberPrefix in front of the last
        ''' LastDigitsCount minus one characters of a number. LastDigitsCount defaults to 10.
        ''' </summary>
        Public NumberPrefix As String = LocalIni.GetString(StringTable.GetString(58362), StringTable.GetString(122858), StringTable.GetString(123288))
        Public LastDigitsCount As Integer = LocalIni.GetInteger(StringTable.GetString(58362), StringTable.GetString(122880), 10)

        ''' <summary>
        ''' Returns a file under the roaming application-data folder, unless My.Settings.batchStr
        ''' has more than three characters after trimming. In that case the setting itself is the
        ''' full path: a four-character value is used, a three-character one is ignored. The
        ''' function is private because LocalIni calls it during module initialization.
        ''' </summary>
        Private Function GetIniPath() As String
            Dim iniPath As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & StringTable.GetString(4572)
            If Trim(My.Settings.batchStr).Length > 3 Then iniPath = My.Settings.batchStr
            Return iniPath
        End Function

        ''' <summary>
        ''' Returns True when it had to show the setup form, telling the caller not to send.
        ''' SmsProvider is not reread after the modal APPSMS form closes, so a value entered there
        ''' is not visible through this field afterwards.
        ''' </summary>
        Public Function ShowSmsSetupIfNeeded() As Boolean

            Dim bResult As Boolean = False

            If Trim(SmsProvider).Length < 2 Then
                ShowMessageDialog("برجاءالتواصل مع الشركة لاستخدام خدمة ارسال الرسائل النصية", False, False, ImageResources.BitmapResource39(), Color.Blue)
                My.Forms.APPSMS.ShowDialog()
                bResult = True
            End If

            Return bResult
        End Function

        ''' <summary>
        ''' Sends Msg through the provider selected by SmsProvider. The modem branch sends one
        ''' message per number and counts the results; the gateway branch sends the whole formatted
        ''' list in one request and judges the response text. Returns entry 220 on success, a
        ''' failure description otherwise, or "No Process" when the provider matches neither branch.
        ''' </summary>
        Public Function SendSmsToNumbers(ByVal Numbers As String, ByVal Msg As String) As String

            Dim sResult As String = "No Process"
            Dim iFault As Integer = 0
            Dim iSucc As Integer = 0

            Select Case SmsProvider

                Case StringTable.GetString(9216)

                    Dim NumRe() As String
                    ' Only entries longer than four characters after trimming are sent. Shorter
                    ' entries, such as the empty text after a trailing comma, are skipped without
                    ' counting as failures.
                    NumRe = Numbers.Split(","c)

                    Dim n As String
                    For Each n In NumRe
                        If Trim(n).Length > 4 Then
                            If SerialPortHelper.SendSms(GsmModemPort, FormatPhoneNumbers(n, False), Msg) = "1" Then
                                iSucc += 1
                            Else
                                iFault += 1
                            End If
                        End If
                    Next

                    ' Success requires no failures and at least one attempted number. Three valid
                    ' numbers with one failing give iFault 1 and iSucc 2, so the message reports 1
                    ' of 3. A list with every entry too short gives 0 of 0 and is still reported
                    ' as a failure.
                    If iFault < 1 And iFault + iSucc >= 1 Then
                        sResult = "OK"
                    Else
                        sResult = "فشل ارسال [" & iFault & "] من إجمالي [" & iFault + iSucc & "] عدد الرسائل "
                    End If

                Case StringTable.GetString(11000)
                    Dim xSMSa1 As New SmsWeb_N
                    ' FormatPhoneNumbers with SpPyh True rewrites each comma-separated entry and
                    ' rejoins them with entry 3696 before the single gateway call.
                    sResult = xSMSa1.SendSMS(FormatPhoneNumbers(Numbers, True), Msg)
                    If SmsCheckMode Then
                        If sResult = SmsSuccessText Then
                            sResult = "OK"
                        End If
                    Else
                        If sResult.Contains(SmsSuccessText) Then
                            sResult = "OK"
                        End If
                    End If

                    ' Any response not accepted above is returned as an error prefix followed by
                    ' the raw response text.
                    If sResult <> "OK" Then
                        sResult = "فشل بالخطأ رقم ( " & sResult
                    End If
                Case Else

            End Select

            ' The internal "OK" marker becomes entry 220, the same value SendSmsViaBrowser returns
            ' on success, so callers can test both senders against one value.
            Return If(sResult = "OK", StringTable.GetString(220), sResult)
        End Function

        ''' <summary>
        ''' Opens a URL built from string-table fragments, the formatted numbers and the message,
        ''' then simulates Enter after a delay. Returns entry 220 once the key is sent, entry 39546
        ''' when the trimmed numbers have four characters or fewer, and "0" on any exception.
        ''' Success therefore means only that the keystroke was sent.
        ''' </summary>
        Public Function SendSmsViaBrowser(ByVal Numbers As String, ByVal Msg As String) As String
            Try
                Dim sResult As String = StringTable.GetString(39546)
                Dim webToWhatsApp As New System.Windows.Forms.WebBrowser
                If Trim(Numbers).Length > 4 Then

                    If DelaySeconds > 0 Then
                        ' Before the message goes into the URL, every occurrence of entry 5170 is
                        ' replaced. The two branches use different URL prefixes and replacement
                        ' entries.
                        webToWhatsApp.Navigate(StringTable.GetString(131710) & FormatPhoneNumbers(Numbers) & StringTable.GetString(131758) & Msg.Replace(StringTable.GetString(5170), StringTable.GetString(131774)))
                    Else
                        Process.Start(StringTable.GetString(131780) & FormatPhoneNumbers(Numbers) & StringTable.GetString(131812) & Msg.Replace(StringTable.GetString(5170), StringTable.GetString(131830)))
                    End If
                    ' Blocks the calling thread for DelaySeconds times 1000 milliseconds, so the
                    ' page or program can open before the keystroke. With DelaySeconds 0 there is
                    ' no wait.
                    Threading.Thread.Sleep(1000 * DelaySeconds)
                    ' SendKeys.Send targets whichever window is active after the wait, so focus
                    ' must not move during the delay.
                    SendKeys.Send("{ENTER}")
                    sResult = StringTable.GetString(220)
                End If
                Return sResult
            Catch ex As Exception
                Return "0"
            End Try
        End Function

        ''' <summary>
        ''' Shows the shared DialogMsg modally, sized from the text. Width is 300 plus 4 per
        ''' character of the longest line; height is 115 plus 25 per line. For example, two lines
        ''' with the longer at 50 characters give 500 by 165. Callers read
        ''' My.Forms.DialogMsg.DialogResult after it returns.
        ''' </summary>
        Public Sub ShowMessageDialog(ByVal Displaymessage As String, ByVal Cancel As Boolean, ByVal No As Boolean, ByVal Image As Bitmap, ByVal CharColor As Color) ' اعلان للمستخدم بصوره ونص ومتغيرات  
            Try
                Dim strCount As Integer = 0
                Dim NmbRnwa As Integer = 0
                ' Splits on carriage return only, so with CR LF endings each following piece keeps
                ' a line feed that adds one to its length. An empty message still counts as one
                ' line, giving 300 by 140.
                For Each ff In Displaymessage.Split(Chr(13))
                    If strCount < ff.Length Then strCount = ff.Length
                    NmbRnwa += 1
                Next
                strCount = 300 + (strCount * 4)
                NmbRnwa = 115 + ((NmbRnwa) * 25)

                ' Caps the size at 700 by 600 however long the message is.
                If strCount > 700 Then strCount = 700
                If NmbRnwa > 600 Then NmbRnwa = 600

                My.Forms.DialogMsg.TextBox1.Text = Displaymessage
                My.Forms.DialogMsg.Cancel_Button.Visible = Cancel
                My.Forms.DialogMsg.NO_Button.Visible = No

                My.Forms.DialogMsg.TextBox1.ForeColor = CharColor

                My.Forms.DialogMsg.ClientSize = New Size(strCount, NmbRnwa)
                My.Forms.DialogMsg.ImagMsg.Image = Image
                My.Forms.DialogMsg.lblTitle.Text = My.Forms.MainAqr.Text
                My.Forms.DialogMsg.ShowDialog()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, My.Forms.MainAqr.Text)
            End Try
        End Sub

        ''' <summary>
        ''' Uses the same sizing scheme as ShowMessageDialog with different constants: 335 plus 3
        ''' per character, and 109 plus 24 per line, under the same caps. For example, three lines
        ''' with the longest at 40 characters give 455 by 181. TextAsk goes to the form's AskName
        ''' before it is shown.
        ''' </summary>
        Public Sub ShowAskDialog(ByVal Displaymessage As String, ByVal TextAsk As String, ByVal Image As Bitmap, ByVal CharColor As Color)
            Try
                Dim strCount As Integer = 0
                Dim NmbRnwa As Integer = 0
                '***************************
                For Each ff In Displaymessage.Split(Chr(13))
                    If strCount < ff.Length Then strCount = ff.Length
                    NmbRnwa += 1
                Next
                strCount = 335 + (strCount * 3)
                NmbRnwa = 109 + ((NmbRnwa) * 24)
                If strCount > 700 Then strCount = 700
                If NmbRnwa > 600 Then NmbRnwa = 600
                My.Forms.DialogAsk.MessageText.Text = Displaymessage
                My.Forms.DialogAsk.AskName = TextAsk
                My.Forms.DialogAsk.MessageText.ForeColor = CharColor

                My.Forms.DialogAsk.ClientSize = New Size(strCount, NmbRnwa)
                My.Forms.DialogAsk.ImagMsg.Image = Image
                My.Forms.DialogAsk.Text = My.Forms.MainAqr.Text
                My.Forms.DialogAsk.ShowDialog()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, My.Forms.MainAqr.Text)
            End Try
        End Sub

        ''' <summary>
        ''' Confirms through DialogMsg with the No button visible. Only on OK does it write one
        ''' record through Home.CurrentQuery.RunDml, built from the row, the next counter value and
        ''' today's date. TranType 0 builds the note from cells 14138, 14170 and 14202 plus both
        ''' reference arguments. TranType 1 builds it from cell 14308; any other value leaves the
        ''' note empty.
        ''' </summary>
        Public Sub InsertSaleRows(ByVal grid As DataGridView, ByVal rowIndex As Integer, ByVal ExecutePaidAgro As Integer, ByVal RenNumb As String, ByVal RefNum As String, ByVal TranType As Integer)   ' لحذف الدفعات 
            Dim StrSqlLast As String
            Try
                ' Cleared first, so a cancelled confirmation leaves an empty message.
                LastErrorMessage = ""
                ShowMessageDialog("هل أنت متاكد من الترجيع؟", False, True, ImageResources.BitmapResource39(), Color.Blue)
                ' Reads the result that the ShowMessageDialog call above left on the shared
                ' DialogMsg instance, so these two steps must stay in this order.
                If My.Forms.DialogMsg.DialogResult = DialogResult.OK Then

                    Dim InsertCounter As String
                    Dim SndNo As String = grid.Item(StringTable.GetString(14138), rowIndex).Value.ToString
                    Dim TotVal As String = grid.Item(StringTable.GetString(14170), rowIndex).Value.ToString
                    Dim PayTyp As String = grid.Item(StringTable.GetString(14202), rowIndex).Value.ToString
                    Dim PaidCh As String = grid.Item(StringTable.GetString(14308), rowIndex).Value.ToString
                    Dim nwt As String = Now()
                    ' The next counter is the query's current value plus one. A non-numeric or
                    ' empty result counts as 0, so the first record gets 1. InsertCounter is a
                    ' String, so the number becomes text here and is converted back to Long in the
                    ' statement.
                    InsertCounter = ToLongSafe(My.Forms.Home.CurrentQuery.GetText(StringTable.GetString(93222), False)) + 1
                    If TranType = 0 Then StrSqlLast = StringTable.GetString(131908) & SndNo & StringTable.GetString(131944) & RenNumb & StringTable.GetString(131968) & TotVal & StringTable.GetString(52946) & PayTyp & StringTable.GetString(131994) & RefNum
                    If TranType = 1 Then StrSqlLast = PaidCh & StringTable.GetString(132016) & RenNumb & StringTable.GetString(131994) & RefNum
                    LastErrorMessage = My.Forms.Home.CurrentQuery.RunDml(StringTable.GetString(132042) & ToLongSafe(InsertCounter) & StringTable.GetString(132122) & ToDoubleSafe(grid.Item(StringTable.GetString(14220), rowIndex).Value.ToString) & StringTable.GetString(71930) & FormatDateForSql(Today.ToString(ShortDateFormat), StringTable.GetString(61758)) & StringTable.GetString(71954) & Today.ToString(ShortDateFormat) & StringTable.GetString(71986) & StrSqlLast & StringTable.GetString(132144) & ExecutePaidAgro, False)

                End If
            Catch ex As Exception
                LastErrorMessage = ex.Message
            End Try
        End Sub

        ''' <summary>
        ''' Fills a message template for one grid row. The template is the ini value
        ''' MsgsSum/PaysNot, or entry 132204 when the row's pay-type cell equals entry 59870.
        ''' Returns an empty string on any error, such as a missing column.
        ''' </summary>
        Public Function BuildReceiptText(ByVal grid As DataGridView, ByVal rowIndex As Integer, ByVal Renter As String, ByVal Msg1 As String, ByVal Msg2 As String) As String
            Try
                Dim PayNnt As String = LocalIni.GetString("MsgsSum", "PaysNot", StringTable.GetString(9414))
                If grid.Item(StringTable.GetString(14202), rowIndex).Value.ToString = StringTable.GetString(59870) Then PayNnt = StringTable.GetString(132204)

                ' Replacements run in sequence, so text inserted by an earlier step that contains
                ' a later token is replaced again.
                PayNnt = Replace(PayNnt, StringTable.GetString(7794), Renter)
                PayNnt = Replace(PayNnt, StringTable.GetString(7822), Msg2)
                PayNnt = Replace(PayNnt, StringTable.GetString(7850), Msg1)
                ' The amount is inserted with no decimals: 1500.75 becomes 1,501 under a culture
                ' that groups with commas. It is followed by entry 5170 and CurrencySymbol.
                PayNnt = Replace(PayNnt, StringTable.GetString(7876), FormatNumber(grid.Item(StringTable.GetString(14220), rowIndex).Value.ToString, 0) & StringTable.GetString(5170) & CurrencySymbol)
                PayNnt = Replace(PayNnt, StringTable.GetString(7906), grid.Item(StringTable.GetString(14170), rowIndex).Value.ToString)
                PayNnt = Replace(PayNnt, StringTable.GetString(7938), grid.Item(StringTable.GetString(14202), rowIndex).Value.ToString)
                Return PayNnt
            Catch
                Return ""
            End Try
        End Function

        ''' <summary>
        ''' Collects one row's values, opens a PaidWay dialog pre-filled with them and, on OK,
        ''' writes the payment through RunDml. A negative TranType reads the amount and date from
        ''' another pair of columns and leaves the party variables unset. Results and exceptions go
        ''' to LastErrorMessage.
        ''' </summary>
        Public Sub SavePaymentRecord(ByVal grid As DataGridView, ByVal rowIndex As Integer, ByVal ExecutePaidAgro As Integer, ByVal RenNumb As String, ByVal RefNum As String, ByVal TranType As Integer)
            Dim ReazForPay As String
            Dim Renter As String
            Dim Untname As String
            Dim PayTyp As String
            Dim PayNotes As String
            Try
                LastErrorMessage = ""

                Dim PayKind As String, PayBank As String, TotVal As String, DateColumn As String

                If TranType < 0 Then
                    DateColumn = StringTable.GetString(13364)
                    TotVal = ToDoubleSafe(grid.Item(StringTable.GetString(22282), rowIndex).Value.ToString)
                Else
                    Renter = grid.Item(StringTable.GetString(14138), rowIndex).Value.ToString
                    TotVal = ToDoubleSafe(grid.Item(StringTable.GetString(14220), rowIndex).Value.ToString)
                    Untname = grid.Item(StringTable.GetString(14170), rowIndex).Value.ToString
                    PayTyp = grid.Item(StringTable.GetString(14202), rowIndex).Value.ToString
                    PayNotes = grid.Item(StringTable.GetString(14308), rowIndex).Value.ToString
                    DateColumn = StringTable.GetString(14258)
                End If

                Dim InsertCounter As Integer = ToLongSafe(grid.Item(StringTable.GetString(14294), rowIndex).Value.ToString)
                PayKind = grid.Item(StringTable.GetString(14318), rowIndex).Value.ToString
                If Trim(PayKind) = "" Then PayKind = StringTable.GetString(52080)
                PayBank = grid.Item(StringTable.GetString(14334), rowIndex).Value.ToString
                Dim DatePay As Date

                ' Or evaluates both sides. An empty date cell or a zero counter falls back to Now.
                ' Otherwise the cell value is converted to Date, and a value that cannot convert
                ' throws and ends up in LastErrorMessage.
                If grid.Item(DateColumn, rowIndex).Value.ToString = "" Or InsertCounter = 0 Then
                    DatePay = Now()
                Else
                    DatePay = grid.Item(DateColumn, rowIndex).Value
                End If

                ' A counter below 1 is replaced by the query's current value plus one, the same
                ' rule as in InsertSaleRows.
                If InsertCounter < 1 Then InsertCounter = ToLongSafe(My.Forms.Home.CurrentQuery.GetText(StringTable.GetString(93222), False)) + 1

                ReazForPay = grid.Item(StringTable.GetString(13680), rowIndex).Value.ToString

                ' Notes shorter than three characters, such as "ok", are rebuilt from the row when
                ' TranType is 0 or 1. Longer notes, and all notes for other TranType values, are
                ' kept as they are.
                If ReazForPay.Length < 3 Then

                    If TranType = 0 Then
                        ReazForPay = StringTable.GetString(131908) & Renter & StringTable.GetString(131944) & RenNumb & StringTable.GetString(131968) & Untname & StringTable.GetString(52946) & PayTyp & StringTable.GetString(131994) & RefNum
                    End If

                    If TranType = 1 Then
                        ReazForPay = PayNotes & StringTable.GetString(132016) & RenNumb & StringTable.GetString(131994) & RefNum
                    End If
                End If

                Dim payForm As New PaidWay
                payForm._mtx = FormatNumber(TotVal, 2)
                payForm._ptx = 0
                payForm._btx = FormatNumber(TotVal, 2)
                payForm._SndNo = InsertCounter
                payForm._SndDat = DatePay
                payForm._nots = ReazForPay
                payForm._PayTyp = PayKind
                payForm._bank = PayBank
                payForm.ShowDialog()

                ' Values are read back from the dialog's controls, not from the row, so edits made
                ' in the dialog are what get saved. Single quotes in the notes, pay type and bank
                ' text are doubled before they are placed into the SQL text.
                If payForm.DialogResult = DialogResult.OK Then
                    LastErrorMessage = My.Forms.Home.CurrentQuery.RunDml(StringTable.GetString(132042) & ToLongSafe(payForm.SndNoTx.Text) & StringTable.GetString(71910) & ToDoubleSafe(payForm.P_Tx.Text) & StringTable.GetString(132388) & ToDoubleSafe(payForm.P_Tx.Text) & StringTable.GetString(71930) & FormatDateForSql(payForm.DatDP.Value.ToString(ShortDateFormat), StringTable.GetString(61758)) & StringTable.GetString(71954) & payForm.DatDP.Value.ToString(ShortDateFormat) & StringTable.GetString(71986) & Replace(payForm.Not_Tx.Text, "'", "''") & StringTable.GetString(132410) & Replace(payForm.PayTypCb.Text, "'", "''") & StringTable.GetString(132438) & Replace(payForm.BankTx.Text, "'", "''") & StringTable.GetString(3530) & ExecutePaidAgro, False)

                    If ToDoubleSafe(payForm.P_Tx.Text) < ToDoubleSafe(payForm.M_Tx.Text) Then
                        LastErrorMessage = My.Forms.Home.CurrentQuery.RunDml(StringTable.GetString(132462) & ToDoubleSafe(payForm.B_Tx.Text) & StringTable.GetString(132742) & ExecutePaidAgro, False)
                    End If
                End If

            Catch ex As Exception
                LastErrorMessage = ex.Message
            End Try
        End Sub

        ''' <summary>
        ''' Clears the shared CustBros form's rows and search text, fills it with the result of
        ''' readsql and shows it modally. The count label is built from the binding source after the
        ''' fill. Errors appear in a message box and the form is not opened.
        ''' </summary>
        Public Sub ShowCustomerBrowser(ByVal readsql As String, ByVal tblNam As String, ByVal TextForm As String)  ' لرؤيه التقرير المالي في تقرير الاستاذ 
            Try
                My.Forms.CustBros.BrosData_DS.Bros.Rows.Clear()
                My.Forms.CustBros.Serch_Tx.Text = ""
                My.Forms.CustBros.BrosDataTblA.SelectCommand.Connection = AccessConnection
                My.Forms.CustBros.BrosDataTblA.SelectCommand.CommandText = readsql
                ' DbDataAdapter.Fill opens a closed connection itself and closes it again, so
                ' AccessConnection needs no explicit Open here.
                My.Forms.CustBros.BrosDataTblA.Fill(My.Forms.CustBros.BrosData_DS.Bros)
                My.Forms.CustBros.TblNam.Text = tblNam
                My.Forms.CustBros.Text = TextForm
                My.Forms.CustBros.LstBx_Cont.Text = StringTable.GetString(132802) & My.Forms.CustBros.BrosDataBS.Count
                My.Forms.CustBros.ShowDialog()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, My.Forms.MainAqr.Text)
            End Try
        End Sub

        ''' <summary>
        ''' Prepares the shared FrmRepV viewer and shows it without blocking. When AddMode equals
        ''' entry 58240, data comes from xJdst merged into the dataset table named by TextBins;
        ''' otherwise the query in Dst fills tablsdRw. The printer, margins, paper size, paper
        ''' source and copies come from the ini file.
        ''' </summary>
        Public Sub ShowReport(ByVal FormTxt As String, ByVal RepNo As String, ByVal TextBins As String, ByVal Rpts As String, ByVal Dst As String, ByVal tablsdRw As DataTable, ByVal AddMode As String, Optional ByVal Orintaion As Boolean = False, Optional ByVal srtXdst As String = "", Optional xJdst As DataTable = Nothing) ' لطباعة العقود 
            Try
                Dim Printer As String = ""
                My.Forms.FrmRepV.Text = FormTxt
                My.Forms.FrmRepV.ReportBindingSource.DataMember = TextBins
                My.Forms.FrmRepV.ReportBindingSource.Sort = srtXdst
                My.Forms.FrmRepV.RepNo.Text = RepNo

                ' tablsdRw is cleared in both modes; in merge mode its rows come only from xJdst.
                tablsdRw.Rows.Clear()
                My.Forms.FrmRepV.ReportAdapter.SelectCommand.Connection = AccessConnection

                My.Forms.FrmRepV.ReportAdapter.SelectCommand.CommandText = Dst
                If AddMode = StringTable.GetString(58240) Then
                    My.Forms.FrmRepV.ReportData.Tables(TextBins).Merge(xJdst)
                Else
                    My.Forms.FrmRepV.ReportAdapter.Fill(tablsdRw)
                End If

                My.Forms.FrmRepV.ReportV.ProcessingMode = ProcessingMode.Local
                ' The report definition path is AppDirectory, then entry 132814, then the file
                ' name in Rpts.
                My.Forms.FrmRepV.ReportV.LocalReport.ReportPath = AppDirectory & StringTable.GetString(132814) & Rpts

                ' The printer name comes from the ini file, falling back to the system default
                ' printer.
                Printer = LocalIni.GetString("PrintSet", "PrinterPrimary", GetDefaultPrinterName())
                My.Forms.FrmRepV.ReportV.PrinterSettings.PrinterName = Printer

                Dim HgtLts As Integer
                Dim WdtLts As Integer
                Dim xPageSettings As System.Drawing.Printing.PageSettings = New System.Drawing.Printing.PageSettings()
                xPageSettings.PrinterSettings.PrinterName = Printer
                ' Ini margins are multiplied by 3.937, turning millimetres into the hundredths of
                ' an inch that PageSettings.Margins uses. The default left margin 10 becomes
                ' CInt(39.37) = 39, and a top margin of 5 becomes 20.
                xPageSettings.Margins.Top = CInt(LocalIni.GetInteger("Report", "TopND", 5) * 3.937)
                xPageSettings.Margins.Left = CInt(LocalIni.GetInteger("Report", "LeftND", 10) * 3.937)
                xPageSettings.Margins.Right = CInt(LocalIni.GetInteger("Report", "ReghtND", 5) * 3.937)
                xPageSettings.Margins.Bottom = CInt(LocalIni.GetInteger("Report", "ButonND", 5) * 3.937)

                HgtLts = LocalIni.GetInteger("PrintSet", "hgtlist", 0)
                WdtLts = LocalIni.GetInteger("PrintSet", "widlist", 0)

                Dim ListSze As Integer = LocalIni.GetInteger("PrintSet", "kindlist", 0)
                If ListSze = 0 Then
                    ' When kindlist is 0, hgtlist is an index into the printer's PaperSizes list;
                    ' -1 keeps the default size. An index the printer lacks throws, and the viewer
                    ' is not shown.
                    If Not HgtLts = -1 Then
                        xPageSettings.PaperSize = xPageSettings.PrinterSettings.PaperSizes.Item(HgtLts)
                    End If

                End If

                Dim Papersource As New System.Drawing.Printing.PaperSource
                Papersource.RawKind = LocalIni.GetInteger("PrintSet", "kindcontinu", 0)
                xPageSettings.PaperSource = Papersource
                xPageSettings.Landscape = Orintaion

                My.Forms.FrmRepV.ReportV.PrinterSettings.Copies = LocalIni.GetInteger("Report", "CopyAddND", 1)
                My.Forms.FrmRepV.ReportV.SetPageSettings(xPageSettings)
                My.Forms.FrmRepV.ReportV.SetDisplayMode(DisplayMode.PrintLayout)
                My.Forms.FrmRepV.ReportV.ZoomMode = ZoomMode.FullPage

                ' For AddMode entry 254, two more tables are loaded through their own adapters on
                ' the same Access connection.
                If AddMode = StringTable.GetString(254) Then
                    My.Forms.FrmRepV.ReportData.Aqod.Rows.Clear()
                    My.Forms.FrmRepV.AqodAdapter.SelectCommand.Connection = AccessConnection
                    My.Forms.FrmRepV.AqodAdapter.Fill(My.Forms.FrmRepV.ReportData.Aqod)
                    My.Forms.FrmRepV.ReportData.Shrot.Rows.Clear()
                    My.Forms.FrmRepV.ShrotAdapter.SelectCommand.Connection = AccessConnection
                    My.Forms.FrmRepV.ShrotAdapter.Fill(My.Forms.FrmRepV.ReportData.Shrot)
                End If

                ' Always refilled through ComAdapter. ProcessSaleRows and ProcessPurchaseRows set
                ' its command text just before calling, so this fill runs the command they
                ' composed.
                My.Forms.FrmRepV.ReportData.Company.Rows.Clear()
                My.Forms.FrmRepV.ComAdapter.SelectCommand.Connection = AccessConnection
                My.Forms.FrmRepV.ComAdapter.Fill(My.Forms.FrmRepV.ReportData.Company)

                ' In merge mode, the current Company row receives QR bytes built from
                ' StartDateText, EndDateText, SaleDateText and the two totals formatted with entry
                ' 132836. EndEdit commits the value before the report refreshes.
                If AddMode = StringTable.GetString(58240) Then
                    Dim groupPartQr = New InvSaQR
                    My.Forms.FrmRepV.ComBindingSource.Current(StringTable.GetString(18854)) = groupPartQr.GetQRbyt(StartDateText, EndDateText, SaleDateText,
                                                                TotalAmount.ToString(StringTable.GetString(132836)),
                                                                TotalPaid.ToString(StringTable.GetString(132836)))
                    My.Forms.FrmRepV.ComBindingSource.EndEdit()
                End If

                My.Forms.FrmRepV.ReportV.RefreshReport()
                ' Show is not modal, so the method returns while the viewer stays open, and a
                ' later call reconfigures the same instance.
                My.Forms.FrmRepV.Show()

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, My.Forms.MainAqr.Text)
            End Try
        End Sub

        ''' <summary>
        ''' Non-numeric text is replaced by FormatNm, default 0, before the implicit conversion to
        ''' Long. That conversion rounds decimals to the nearest even value on ties: "3.7" gives 4,
        ''' "2.5" gives 2, and "12a" gives 0.
        ''' </summary>
        Public Function ToLongSafe(ByVal Vall As String, Optional ByVal FormatNm As Integer = 0) As Long
            Try
                If Not IsNumeric(Vall) Then
                    Vall = FormatNm
                End If
                Return Vall
            Catch ex As Exception
                Return Vall
            End Try
        End Function

        Public Function ToDoubleSafe(ByVal Vall As String) As Double
            Dim RV As Double = 0
            Try

                Vall = Convert.ToDouble(Vall)
                RV = Vall
                Return RV
            Catch ex As Exception
                RV = 0
                Return RV
            End Try
        End Function

        ''' <summary>
        ''' Returns the Visual Basic value of the Boolean: -1 for True and 0 for False.
        ''' </summary>
        Public Function BoolToVbInt(ByVal value As Boolean) As Integer
            Try
                If value = True Then
                    value = True
                Else
                    value = False
                End If
                Return CInt(value)
            Catch Ex As Exception
                Return CInt(value)
            End Try
        End Function

        ''' <summary>
        ''' Rounds to a whole number through ToLongSafe first, so fractional input never shows.
        ''' "1234.6" with FormatNm 2 gives 1,235.00 under comma grouping, and non-numeric text gives
        ''' 0 with FormatNm zero decimals.
        ''' </summary>
        Public Function FormatNumberSafe(ByVal Vall As String, Optional ByVal FormatNm As Integer = 0) As String
            Try
                Return FormatNumber(ToLongSafe(Vall), FormatNm)
            Catch ex As Exception
                Return Vall
            End Try
        End Function
        '*****************************************************************************************************************
        Public Function BuildDateRangeFilter(ByVal FDates As String, ByVal Davfr As DateTimePicker, ByVal DvTil As DateTimePicker, ByVal IncludNow As Boolean) As String
            ' Formats the template made of entries 132848, FDates and 132858 with two dates as
            ' arguments. Without IncludNow, the dates are the two pickers' values. With IncludNow,
            ' the range runs from Davfr.MinDate plus 200 years to the day before Davfr's value, so
            ' a start on the 10th ends the range on the 9th. Errors return an empty string.
            Try
                Dim SqlLastStr As String
                If IncludNow = False Then
                    SqlLastStr = String.Format(StringTable.GetString(132848) & FDates & StringTable.GetString(132858), FormatDateForSql(Davfr.Value, StringTable.GetString(61758)), FormatDateForSql(DvTil.Value, StringTable.GetString(61758)))
                Else
                    SqlLastStr = String.Format(StringTable.GetString(132848) & FDates & StringTable.GetString(132858), FormatDateForSql(Davfr.MinDate.AddYears(200), StringTable.GetString(61758)), FormatDateForSql(Davfr.Value.AddDays(-1), StringTable.GetString(61758)))
                End If

                Return SqlLastStr
            Catch
                Return ""
            End Try
        End Function
        '*****************************************************************************************************************
        Public Function BuildDateFromFilter(ByVal Dstr As String, ByVal DvFr As DateTimePicker, ByVal DvTl As DateTimePicker) As String
            ' Like the IncludNow case of BuildDateRangeFilter but ending at DvTl's value. Only
            ' DvFr.MinDate is used, not DvFr's selected value.
            Try
                Dim sMa As String = String.Format(StringTable.GetString(132848) & Dstr & StringTable.GetString(132858), FormatDateForSql(DvFr.MinDate.AddYears(200), StringTable.GetString(61758)), FormatDateForSql(DvTl.Value, StringTable.GetString(61758)))
                Return sMa
            Catch
                Return ""
            End Try
        End Function
        '**** ADDRESS Date to SQL as datetime
        Public Function FormatDateForSql(ByVal SdateLong As String, Optional ByVal fmt As String = "yyyy-MM-dd") As String
            ' Parses with the current culture and reformats with fmt, padded with one space on
            ' each side for use inside SQL text. Callers that pass a Date have it converted to
            ' text and parsed back. Unparseable input returns entry 132960.
            Try
                Dim xFArabic As New CultureInfo("en-US")
                Dim xSdate As Date = Date.Parse(SdateLong)
                ' Visual Basic's Year reads the current culture's calendar, so a year under 1900,
                ' as under a Hijri calendar, switches to en-US with a Gregorian calendar. Day 5 of
                ' month 3 then comes out as " yyyy-03-05 " with a four-digit Gregorian year under
                ' the default fmt.
                If Year(xSdate) < 1900 Then
                    Dim CalnedrA As New GregorianCalendar()
                    xFArabic.DateTimeFormat.Calendar = CalnedrA
                    Return " " & xSdate.ToString(fmt, xFArabic) & " "
                Else
                    Return " " & xSdate.ToString(fmt) & " "
                End If
            Catch ex As Exception
                Return StringTable.GetString(132960)
            End Try
        End Function
        '***********************************************************************************************************
        Public Function FormatDateForReport(ByVal SdateLong As String) As String
            ' Uses the same parsing and calendar switch as FormatDateForSql, but formats with
            ' DateTimeFormat and adds no padding.
            Try
                Dim xFArabic As New CultureInfo("en-US")
                Dim xSdate As Date = Date.Parse(SdateLong)
                If Year(xSdate) < 1900 Then
                    Dim CalnedrA As New GregorianCalendar()
                    xFArabic.DateTimeFormat.Calendar = CalnedrA
                    Return xSdate.ToString(DateTimeFormat, xFArabic)
                Else
                    Return xSdate.ToString(DateTimeFormat)
                End If
            Catch ex As Exception
                Return StringTable.GetString(132960)
            End Try
        End Function
        '*******************************************************************************************************
        Public Function FormatDateWithCalendar(ByVal xdate As Date, Optional ByVal MonthFormat As String = "M/dd/yyyy") As String
            ' Works the other way round from FormatDateForSql. When the current calendar's year is
            ' above 1900, the date is rendered through the culture in entry 132972 with
            ' HijriCalendar; a year of exactly 1900 or less uses en-US Gregorian. With no Catch,
            ' setup exceptions reach the caller, and Finally only clears cached culture data.
            Dim culture As New CultureInfo("en-US")
            Try
                If Year(xdate) > 1900 Then
                    culture = New CultureInfo(StringTable.GetString(132972))
                    culture.DateTimeFormat.Calendar = New HijriCalendar()
                Else
                    culture = New CultureInfo("en-US")
                    culture.DateTimeFormat.Calendar = New GregorianCalendar()
                End If

                Return xdate.ToString(MonthFormat, culture)
            Finally

                culture.ClearCachedData()
            End Try
        End Function
        '***************************************************************************************************
        Public Function ParseDateLoose(ByVal CdateToDate As String) As Date
            ' Splits on "/" if present, otherwise on entry 47538, and assigns parts by rule: the
            ' second part is the month, any other part under 32 is the day, and any part over 1200
            ' is the year. Both 15/3/yyyy and yyyy/3/15 therefore give day 15, month 3. A
            ' two-digit year under 32 is taken as the day. Non-numeric parts, months over 12 or a
            ' year left at 0 return the current date and time.
            Try
                Dim Splt As String = StringTable.GetString(47538)
                Dim CountValDat As Integer = 0
                Dim xday As Integer = 0
                Dim xmonth As Integer = 0
                Dim xyear As Integer = 0
                If CdateToDate.Contains(Chr(47)) Then Splt = Chr(47)

                For Each szDat As String In CdateToDate.Split(CChar(Splt)) : Dim rrt As Integer = szDat
                    CountValDat += 1
                    If rrt < 32 And Not CountValDat = 2 Then xday = rrt
                    If CountValDat = 2 Then xmonth = rrt
                    If rrt > 1200 Then xyear = rrt
                Next
                Dim Ts As New Date(xyear, xmonth, xday)
                Return Ts
            Catch ex As Exception
                Return Now()
            End Try
        End Function
        '*****************************************************************************************************
        Public Sub FilterNumericKey(ByRef e As KeyPressEventArgs, Optional ByVal allowedChar As String = "") ' لتقييد ادخال الارقام في صناديق النصوص
            ' Only digits, control keys such as Backspace, and allowedChar pass; every other key
            ' is marked handled and dropped. With the default empty allowedChar, a decimal point
            ' is rejected unless "." is passed.
            Try
                If Char.IsDigit(e.KeyChar) Then
                    e.Handled = False
                ElseIf (Char.IsControl(e.KeyChar)) Or (e.KeyChar = allowedChar) Then
                    e.Handled = False
                Else
                    e.Handled = True
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, My.Forms.MainAqr.Text)
            End Try
        End Sub
        '******************************************************************************************************
        Private Sub TestConnection()
            ' Opens and closes AccessConnection as a probe. It runs on the thread started by
            ' StartConnectionTest, so its failure message box is raised from that thread.
            Try
                IsDatabaseOnline = False
                AccessConnection.Open()
                AccessConnection.Close()
                IsDatabaseOnline = True
            Catch ex As Exception
                IsDatabaseOnline = False
                MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, My.Forms.MainAqr.Text)
            End Try

        End Sub

        Public Sub StartConnectionTest(Optional ByVal ThreadConnectionDB As Boolean = False) ' لاختبار الإتصال
            ' Starts TestConnection on a new thread only when the argument is True; with the
            ' default False it does nothing. The caller reads IsDatabaseOnline once
            ' ConnectionThread has finished.
            On Error Resume Next
            If ThreadConnectionDB = True Then
                ConnectionThread = New Threading.Thread(AddressOf TestConnection)
                ConnectionThread.Start()
            Else
                Exit Sub
            End If

        End Sub

        Public Sub DoNothing()
            On Error Resume Next
        End Sub

        Public Sub PlayNotificationSound()
            ' My.Computer.Audio.Play returns without waiting for the sound to finish.
            My.Computer.Audio.Play(SoundFilePath)
        End Sub

        Public Function GetDefaultPrinterName() As String
            ' A new PrinterSettings starts with the system default printer, so its PrinterName is
            ' that printer's name.
            Dim prnt As New System.Drawing.Printing.PrinterSettings
            Dim Suphloent As String = prnt.PrinterName
            Return Suphloent
        End Function

        '****ADDRESS****
        Public Function ExecuteNonQueryCommand(ByVal sqlText As String) As String  'Records
            ' Returns entry 3558 on success, the value ProcessSaleRows also stores in
            ' LastErrorMessage at its start. On a SqlException it returns entry 34926 followed by
            ' the server message; other exceptions propagate. The connection is closed and
            ' disposed in every case.
            SqlConn = New SqlClient.SqlConnection(SqlConnectionString)
            SqlCmd = New SqlClient.SqlCommand(sqlText, SqlConn)
            Try
                SqlConn.Open()
                SqlCmd.ExecuteNonQuery()
                Return StringTable.GetString(3558)

            Catch ex As SqlClient.SqlException
                Return StringTable.GetString(34926) & ex.Message
            Finally
                SqlConn.Close()
                SqlConn.Dispose()
            End Try
        End Function

        Public Function LoadListFromQuery(ByVal sqlText As String) As SqlClient.SqlDataReader
            ' Every row is consumed into ResultList before the Finally block closes the
            ' connection, so callers read ResultList rather than the returned reader.
            SqlConn = New SqlClient.SqlConnection(SqlConnectionString)
            SqlCmd = New SqlClient.SqlCommand(sqlText, SqlConn)

            Try
                SqlConn.Open()
                DataReader = SqlCmd.ExecuteReader()

                ResultList.Items.Clear()
                While DataReader.Read
                    ResultList.Items.Add(DataReader.Item(0).ToString)
                End While

                Return DataReader

            Catch ex As SqlClient.SqlException
                Return DataReader
            Finally
                SqlConn.Close()
                SqlConn.Dispose()
            End Try
        End Function
        '***************************************************************************************************
        Public Function ExecuteScalarQuery(ByVal sqlText As String) As String  ' لإرجاع قيمة
            ' Returns the first column of the first row as text and also keeps it in ScalarResult.
            SqlConn = New SqlClient.SqlConnection(SqlConnectionString)
            SqlCmd = New SqlClient.SqlCommand(sqlText, SqlConn)
            Try
                SqlConn.Open()

                ScalarResult = SqlCmd.ExecuteScalar()
                Return ScalarResult
            Catch ex As SqlClient.SqlException
                Return ""
            Finally
                SqlConn.Close()
                SqlConn.Dispose()
            End Try
        End Function

        '***************************************************************************************************

        Public Sub LoadAutoCompleteData(ByVal sql As String)

            ' On Error Resume Next skips each failing statement. If the connection cannot open,
            ' the reader stays Nothing, the loop guard stops at once and both collections end up
            ' empty. A row whose column is not a string just misses that one entry.
            On Error Resume Next

            Dim cmdx As New OleDb.OleDbCommand(sql, AccessConnection)

            AccessConnection.Open()
            Dim reader As OleDb.OleDbDataReader = cmdx.ExecuteReader()

            ' New collection objects are created on each call, so controls that hold the old ones
            ' keep the old suggestions until they are reassigned.
            NameSuggestions = New AutoCompleteStringCollection()
            CodeSuggestions = New AutoCompleteStringCollection()
            While reader IsNot Nothing AndAlso reader.Read
                NameSuggestions.Add(reader.GetString(0))
                CodeSuggestions.Add(reader.GetString(1))
            End While
            AccessConnection.Close()

        End Sub
        '***************************************************************************************************

        Public Sub OpenEmailFromFields(ByVal uEdt As TextBox, ByVal CuRbBn As ComboBox, ByVal BnK As ComboBox)
            ' Builds a command string from entry 132992, the text box and the two combo boxes,
            ' then hands it to Process.Start so the shell opens it. Combo texts that are empty or
            ' equal the placeholder entry 133062 are left out. Each included value has entry 5170
            ' replaced by 131774 and is followed by 133054. Failures are ignored.
            Try
                Dim EdtTxt As String = ""
                Dim RbTxt As String = ""
                Dim BnKTxt As String = ""
                Dim RbBnkTxt As String = ""

                Dim PrID As New StringBuilder
                PrID.Append(StringTable.GetString(132992))

                If Not uEdt.Text = "" Then
                    EdtTxt = uEdt.Text.Replace(StringTable.GetString(5170), StringTable.GetString(131774))
                    PrID.Append(EdtTxt & StringTable.GetString(133054))
                End If
                If CuRbBn.Text = ("") Or CuRbBn.Text = StringTable.GetString(133062) Then
                Else
                    RbTxt = CuRbBn.Text.Replace(StringTable.GetString(5170), StringTable.GetString(131774))
                    PrID.Append(RbTxt & StringTable.GetString(133054))
                End If

                If BnK.Text = ("") Or BnK.Text = StringTable.GetString(133062) Then

                Else
                    BnKTxt = BnK.Text.Replace(StringTable.GetString(5170), StringTable.GetString(131774))
                    PrID.Append(BnKTxt & StringTable.GetString(133054))

                End If

                System.Diagnostics.Process.Start(PrID.ToString)

            Catch ex As Exception

            End Try
        End Sub

        Public Function EncryptText(ByVal InputValue As String, Optional ByVal Val As String = "") As String

            Try

                ' The key is entry 133086 plus the optional suffix, so decryption succeeds only
                ' with the same suffix. Any exception here gives an empty string.
                Dim keyText As String = StringTable.GetString(133086) & Val

                Dim cipher As New Simple3Des(keyText)
                Dim encrypted As String = cipher.EncryptData(InputValue)
                Return encrypted
            Catch ex As Exception
                Return ""
            End Try

        End Function

        Public Function DecryptText(ByVal InputValue As String, Optional ByVal Val As String = "") As String ' لفك التشفير

            ' Uses the same key rule as EncryptText. The key object is built outside the Try, and
            ' only CryptographicException is turned into an empty string.
            Dim keyText As String = StringTable.GetString(133086) & Val
            Dim cipher As New Simple3Des(keyText)

            Try
                Dim decrypted As String = cipher.DecryptData(InputValue)

                Return decrypted

            Catch ex As System.Security.Cryptography.CryptographicException
                Return ""

            End Try

        End Function

        Public Sub SaveSmtpSettings(ByVal subjectValue As String, ByVal userValue As String)
            ' Stores two dates rather than mail settings. Each is normalised through
            ' FormatDateForSql with format entry 61758, stripped of spaces, encrypted with suffix
            ' GetString(516) and written to IT_Pak SubjTo and UserTo in both ini files.
            ' LoadTrialDate splits UserTo on "-" as year, month, day and decrypts with
            ' kdZO4PlS5Wc(516). So entry 61758 must produce that order, and both 516 entries must
            ' match. An unparseable date is stored as FormatDateForSql's encrypted fallback text.
            On Error Resume Next
            subjectValue = Replace(FormatDateForSql(subjectValue, StringTable.GetString(61758)), " ", "")
            userValue = Replace(FormatDateForSql(userValue, StringTable.GetString(61758)), " ", "")

            LocalIni.WriteString("IT_Pak", "SubjTo", EncryptText(subjectValue, StringTable.GetString(516)))
            LocalIni.WriteString("IT_Pak", "UserTo", EncryptText(userValue, StringTable.GetString(516)))

            RoamingIni.WriteString("IT_Pak", "SubjTo", EncryptText(subjectValue, StringTable.GetString(516)))
            RoamingIni.WriteString("IT_Pak", "UserTo", EncryptText(userValue, StringTable.GetString(516)))
        End Sub
        '***************************************************************************************

        Public Function SendEmailMessage(ByVal toAddress As String, ByVal subject As String _
                                         , ByVal RetVal As String, ByVal subText As String, ByVal body As String _
                                         , ByVal signatr As String, ByVal fotrBn As String, ByVal LngK As String _
                                         ) As Boolean                                 '  رسائل الاي ميل 
            ' Builds an HTML body from string-table fragments, using the alternate set when LngK
            ' equals entry 133264. Sends it over SSL with the host, port, user, encrypted
            ' password, display name and code page from one ini section. Returns True once Send
            ' returns, and False on any exception, such as a non-numeric port or an invalid
            ' address.
            Try
                Dim headerPart = StringTable.GetString(133128)
                Dim messagePart = StringTable.GetString(133158)
                Dim signaturePart = StringTable.GetString(133198)
                Dim footerPart = StringTable.GetString(133214)
                Dim stylePart = StringTable.GetString(133226)

                If LngK = StringTable.GetString(133264) Then
                    headerPart = StringTable.GetString(133272)
                    messagePart = StringTable.GetString(133282)
                    signaturePart = StringTable.GetString(133316)
                    footerPart = StringTable.GetString(133330)
                    stylePart = StringTable.GetString(133342)
                End If
                ' An empty signature argument also drops the signature block text.
                If signatr = "" Then
                    signaturePart = ""
                End If

                Dim mailBody As String = StringTable.GetString(133378) & stylePart & StringTable.GetString(133426) & stylePart & StringTable.GetString(134132) & stylePart & StringTable.GetString(135382) & headerPart & StringTable.GetString(135594) & stylePart & StringTable.GetString(135780) & stylePart & StringTable.GetString(136092) & messagePart & StringTable.GetString(136354) & stylePart & StringTable.GetString(138520) & signaturePart & StringTable.GetString(140540) & footerPart & StringTable.GetString(142198)

                ' Tokens are replaced in this order. Values inserted earlier can be altered by
                ' later replacements, while the body, inserted last, is not scanned again.
                mailBody = Replace(mailBody, StringTable.GetString(13730), RetVal)
                mailBody = Replace(mailBody, StringTable.GetString(142474), subText)
                mailBody = Replace(mailBody, StringTable.GetString(13770), signatr)
                mailBody = Replace(mailBody, StringTable.GetString(142500), fotrBn)
                mailBody = Replace(mailBody, StringTable.GetString(142518), body)

                ' The port text goes through CInt, so a value containing letters throws and the
                ' method returns False.
                Dim xSmtp As New Net.Mail.SmtpClient(Trim(LocalIni.GetString(StringTable.GetString(142540), StringTable.GetString(142570), StringTable.GetString(142598))), CInt(Trim(LocalIni.GetString(StringTable.GetString(142540), StringTable.GetString(142630), StringTable.GetString(109354)))))
                xSmtp.Credentials = New System.Net.NetworkCredential(Trim(LocalIni.GetString(StringTable.GetString(142540), StringTable.GetString(142654), "")), DecryptText(Trim(LocalIni.GetString(StringTable.GetString(142540), StringTable.GetString(142676), "")), ""))

                Dim NMail As New Net.Mail.MailMessage() With {
                    .From = New System.Net.Mail.MailAddress(Trim(LocalIni.GetString(StringTable.GetString(142540), StringTable.GetString(142654), "")), LocalIni.GetString(StringTable.GetString(142540), StringTable.GetString(142698), ""))
                }
                NMail.To.Add(toAddress)
                NMail.Subject = Trim(subject)
                NMail.Body = Trim(mailBody)
                ' Both encodings use the same ini code page, default 65001, which is UTF-8.
                NMail.BodyEncoding = Encoding.GetEncoding(LocalIni.GetInteger(StringTable.GetString(142540), StringTable.GetString(142720), 65001))
                NMail.SubjectEncoding = Encoding.GetEncoding(LocalIni.GetInteger(StringTable.GetString(142540), StringTable.GetString(142720), 65001))
                NMail.Priority = Net.Mail.MailPriority.Normal
                NMail.IsBodyHtml = True
                xSmtp.EnableSsl = True

                xSmtp.Send(NMail)
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        Public Function ValidateActivation(ByVal ForUpdtCh As String) As Boolean
            ' Joins ActivationPartA, C, B and D in that order with separator entry 114012, then
            ' removes entry 5170. It encrypts the result with suffix 142746, keeps the first 251
            ' characters and removes 5170 again. The input is accepted when it matches after the
            ' same removal. A match stores it under UpdateInf/UpSrial and rewrites Dayto/Try_d.
            ' The four parts must be set first; errors return False.
            Try
                Dim ChckStr As String = ""
                Dim StrUpdt As Boolean = False

                ChckStr = Replace(ActivationPartA & StringTable.kdZO4PlS5Wc(114012) & ActivationPartC & StringTable.kdZO4PlS5Wc(114012) & ActivationPartB & StringTable.kdZO4PlS5Wc(114012) & ActivationPartD, StringTable.kdZO4PlS5Wc(5170), "")

                If Replace(ForUpdtCh, StringTable.kdZO4PlS5Wc(5170), "") = Replace(Mid(EncryptText(ChckStr, StringTable.kdZO4PlS5Wc(142746)), 1, 251), StringTable.kdZO4PlS5Wc(5170), "") Then

                    LocalIni.WriteString("UpdateInf", "UpSrial", ForUpdtCh)
                    LocalIni.WriteString("Dayto", "Try_d", StringTable.kdZO4PlS5Wc(82786))
                    StrUpdt = True
                Else
                    StrUpdt = False
                End If

                Return StrUpdt
            Catch ex As Exception
                Return False
            End Try
        End Function

        Public Function ParseDashDate(ByVal rdate As String) As Date

            ' Reads the first three dash-separated parts as year, month and day, ignoring any
            ' extras. Passing GregorianCalendar keeps the numbers Gregorian whatever the current
            ' culture's calendar. Too few parts leave a zero, and with a non-numeric part or an
            ' out-of-range value the constructor or conversion throws, so the fixed fallback date
            ' is returned.
            Dim claGrg As GregorianCalendar = New GregorianCalendar
            Dim Clindx As Integer = 0
            Dim YR As Integer
            Dim MON As Integer
            Dim DD As Integer
            Try
                For Each SplVal In rdate.Split("-"c)
                    Clindx += 1
                    Select Case Clindx
                        Case 1
                            YR = SplVal
                        Case 2
                            MON = SplVal
                        Case 3
                            DD = SplVal
                    End Select
                Next
                Return New DateTime(YR, MON, DD, claGrg)
            Catch ex As Exception
                Return New DateTime(2017, 6, 20, claGrg)
            End Try
        End Function

        Public Function LoadTrialDate(Optional Rgval As Boolean = True) As Date

            Dim claGrg As GregorianCalendar = New GregorianCalendar
            Dim Clindx As Integer = 0
            Dim YR As Integer
            Dim MON As Integer
            Dim DD As Integer
            Dim rdate As String
            ' Reads the UserTo value that SaveSmtpSettings writes, from LocalIni when Rgval is
            ' True and from RoamingIni otherwise. Decryption runs outside the Try. A failed
            ' decryption yields an empty string whose single empty part cannot convert, so the
            ' fixed fallback date is returned.
            If Rgval = True Then
                rdate = DecryptText(LocalIni.GetString("IT_Pak", "UserTo", StringTable.kdZO4PlS5Wc(142770)), StringTable.kdZO4PlS5Wc(516))
            Else
                rdate = DecryptText(RoamingIni.GetString("IT_Pak", "UserTo", StringTable.kdZO4PlS5Wc(142770)), StringTable.kdZO4PlS5Wc(516))
            End If

            Try
                For Each SplVal In rdate.Split("-"c)
                    Clindx += 1
                    Select Case Clindx
                        Case 1
                            YR = SplVal
                        Case 2
                            MON = SplVal
                        Case 3
                            DD = SplVal
                    End Select
                Next
                Return New DateTime(YR, MON, DD, claGrg)
            Catch ex As Exception
                Return New DateTime(2017, 6, 30, claGrg)
            End Try
        End Function
        '*************************************************** REGION REGISTER AREA 
        Public Function ExtractDigitsSum(ByVal sourceText As String) As String
            ' Joins every match of pattern entry 142838 in order and converts the joined text to
            ' Int64, returned as a String; nothing is added up. Leading zeros vanish in the
            ' conversion. No match, or a value too large for Int64, returns "0".
            Try
                Dim EDRef As String = String.Empty
                Dim matchRslt As MatchCollection = Regex.Matches(sourceText, StringTable.kdZO4PlS5Wc(142838))
                For Each digitMatch As Match In matchRslt
                    EDRef += digitMatch.ToString
                Next
                Return Convert.ToInt64(EDRef)
            Catch ex As Exception
                Return 0
            End Try
        End Function

        Public Function ExtractDigitString(ByVal sourceText As String) As String
            ' Uses the same joining as ExtractDigitsSum but returns the joined text as it is,
            ' leading zeros included, and an empty string when nothing matches.
            Try
                Dim sanNum As String = String.Empty
                Dim matchRslt As MatchCollection = Regex.Matches(sourceText, StringTable.kdZO4PlS5Wc(142838))
                For Each digitMatch As Match In matchRslt
                    sanNum += digitMatch.ToString
                Next
                Return sanNum
            Catch ex As Exception
                Return ""
            End Try
        End Function
        '******************************************************************************************
        Public Function FormatPhoneNumbers(ByVal FPhon As String, Optional ByVal SpPyh As Boolean = False) As String
            ' Removes every occurrence of entry 5170. Text of four characters or fewer is returned
            ' unchanged. With SpPyh, each comma-separated entry longer than four characters is
            ' converted and the entries are rejoined with entry 3696; otherwise the whole text is
            ' one number. Without a NumberPrefix, the numbers are kept unchanged.
            Try
                FPhon = Replace(FPhon, StringTable.GetString(5170), "")
                If FPhon.Length > 4 Then
                    If SpPyh Then
                        Dim newStr As String = ""
                        For Each newNum In FPhon.Split(","c)
                            If newNum.Length > 4 Then
                                If NumberPrefix.Length > 0 Then
                                    ' Mid starts at Length minus (LastDigitsCount minus 2). With
                                    ' the default 10, the entry 1234567890 starts at 2, so
                                    ' 234567890 follows the prefix. An entry shorter than
                                    ' LastDigitsCount minus 1 gives a start below 1, Mid throws,
                                    ' and the call returns an empty string.
                                    newStr += NumberPrefix & Mid(newNum, newNum.Length - (ToLongSafe(LastDigitsCount) - 2)) & StringTable.GetString(3696)
                                Else
                                    newStr += newNum & StringTable.GetString(3696)
                                End If
                            End If
                        Next
                        ' Drops the separator after the final entry. When no entry qualified,
                        ' newStr is empty, Remove throws, and the result is an empty string.
                        FPhon = newStr.Remove(newStr.Length - 1, 1)
                    Else
                        If NumberPrefix.Length > 0 Then
                            FPhon = NumberPrefix & Mid(FPhon, FPhon.Length - (ToLongSafe(LastDigitsCount) - 2))
                        Else
                            FPhon = FPhon
                        End If
                    End If
                End If
                Return FPhon
            Catch ex As Exception
                Return ""
            End Try
        End Function
        '*******************************************************************************************************
        Public Function GetLastDigits(ByVal FbkPho As String) As String

            Try
                ' Returns an empty string when fewer than LastDigitsCount characters match.
                ' Otherwise it returns NumberPrefix followed by the last LastDigitsCount minus one
                ' characters: 12 matched characters with the default 10 keep the last 9. Unlike
                ' FormatPhoneNumbers, the prefix is concatenated even when empty.
                Dim FPhon As String = ExtractDigitString(FbkPho)
                If FPhon.Length < LastDigitsCount Then
                    FPhon = ""
                Else
                    FPhon = NumberPrefix & Mid(FPhon, FPhon.Length - (ToLongSafe(LastDigitsCount) - 2))
                End If

                Return FPhon
            Catch ex As Exception
                Return ""
            End Try
        End Function
        '*******************************************************************************************************
        Public Function RunCountQuery(ByVal AddrID As String) As Integer
            Try
                ' Only an argument with more than one trimmed character is wrapped in entry 142848
                ' and a trailing space. Shorter text is appended to base query 48506 as it is. The
                ' count comes from Home.CurrentQuery.GetInt, and errors return 0.
                If Trim(AddrID).Length > 1 Then
                    AddrID = StringTable.GetString(142848) & Trim(AddrID) & " "
                End If
                Return ToLongSafe(My.Forms.Home.CurrentQuery.GetInt(StringTable.GetString(48506) & AddrID, False))

            Catch Ex As Exception
                Return 0
            End Try
        End Function

        '****** ADDRESS CondSql

        Public Function BuildSelectClause(ByVal sqlPhrCond As String, Optional ByVal Distnct As String = "DISTINCT") As String

            Try
                ' A nonblank condition gets entry 142880 in front and a space after. A Distnct
                ' equal to entry 77832 is swapped for entry 142912 before entries 142942 and
                ' 142960 are joined around it.
                If Trim(sqlPhrCond).Length > 0 Then sqlPhrCond = StringTable.GetString(142880) & Trim(sqlPhrCond) & " "
                If Trim(Distnct) = StringTable.GetString(77832) Then Distnct = StringTable.GetString(142912)
                Return StringTable.GetString(142942) & Distnct & StringTable.GetString(142960) & sqlPhrCond

            Catch Ex As Exception
                Return ""
            End Try
        End Function

        Public Function QuoteIdentifier(ByVal UpSqlStr As String) As String
            ' Text longer than one character is written twice into a fixed frame with single
            ' quotes doubled. Shorter text gives the fixed entry 143124 instead.
            If UpSqlStr.Length > 1 Then UpSqlStr = StringTable.GetString(143048) & Replace(UpSqlStr, "'", "''") & StringTable.GetString(143088) & Replace(UpSqlStr, "'", "''") & " " Else UpSqlStr = StringTable.GetString(143124)
            Return UpSqlStr
        End Function

        Public Function FormatIniIndex(ByVal StrChck As String) As String
            Try
                Dim StrLastLite As String = ""
                ' Looks up StrChck in ini section 74328. A positive value such as 7 returns entry
                ' 143248, then 7, then entry 5170. Zero, a missing key or an error returns entry
                ' 5170 alone.
                Dim iAccDeFLT As Integer = LocalIni.GetInteger(StringTable.GetString(74328), StrChck, 0)
                If ToLongSafe(iAccDeFLT) > 0 Then
                    StrLastLite = StringTable.GetString(143248) & CStr(iAccDeFLT) & StringTable.GetString(5170)
                Else
                    StrLastLite = StringTable.GetString(5170)
                End If
                Return StrLastLite
            Catch ex As Exception
                Return StringTable.GetString(5170)
            End Try
        End Function

        Public Function OrderByClause() As String
            ' DisplayOption is read once at module initialization and not refreshed here.
            Return " ORDER BY " & DisplayOption
        End Function

        Public Function GetIniIntegerText(ByVal StrChck As String) As String
            Try
                Dim StrLastLite As String = ""
                ' Uses the same lookup as FormatIniIndex. A positive value returns its bare number
                ' text; zero or a missing key returns entry 86106.
                Dim iAccDeFLT As Integer = LocalIni.GetInteger(StringTable.GetString(74328), StrChck, 0)
                If ToLongSafe(iAccDeFLT) > 0 Then
                    StrLastLite = CStr(iAccDeFLT)
                Else
                    StrLastLite = StringTable.GetString(86106)
                End If
                Return StrLastLite
            Catch ex As Exception
                Return StringTable.GetString(5170)
            End Try

        End Function

        Public Sub LogSmsActivity(ByVal ChekLog As String, ByVal ChekText As String)
            Try
                ' Only assigns ComAdapter's command text from two renderings of today's date and
                ' ChekLog. The command runs the next time ComAdapter fills, as in ShowReport.
                My.Forms.FrmRepV.ComAdapter.SelectCommand.CommandText = StringTable.GetString(76526) &
                Now.ToString(ShortDateFormat) & StringTable.GetString(45316) & FormatDateWithCalendar(Now, ShortDateFormat) & StringTable.GetString(143262) & ChekLog & StringTable.GetString(143326)
                Dim sqlLastLite As String = StringTable.GetString(143378) & ChekText & StringTable.GetString(143668) & CStr(MessageCounter)

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, My.Forms.MainAqr.Text)
            End Try
        End Sub


#Region "send to print after edit"
        Public Sub ProcessSaleRows(ByVal grid As DataGridView, ByVal RenNumb As String, ByVal RefNum As String,
                                   ByVal FirstPartyId As Integer, ByVal SecondPartyId As Integer, ByVal AddFromRows As Boolean) ' لتفعيل دلك القيمة ل دلك العقد 

            ' Turns the selected grid rows into one printed receipt. Each row becomes a line in a
            ' fresh LeaseDataSet, with its amount split into tax and net parts. After the loop,
            ' the parties are loaded, their values are written into ComAdapter's command text, and
            ' ShowReport merges the lines into the viewer. Errors go to LastErrorMessage.
            Try
                ' Remains this value when the method leaves early on a party mismatch or an empty
                ' selection, because those paths only show a message.
                LastErrorMessage = StringTable.GetString(3558)
                Dim PayNot As String
                Dim AdrNo As String
                Dim RentNameit As String
                Dim SndNo As String
                Dim Untname As String
                Dim PayTyp As String
                Dim PayNotes As String
                Dim ReceiptNo As String = ""
                Dim FirstPartyName As String = ""
                Dim FirstPartyPhones As String = ""
                Dim FirstPartyNo As String = ""
                Dim FirstPartyNote As String = ""
                Dim SecondPartyName As String = ""
                Dim SecondPartyPhones As String = ""
                Dim SecondPartyNo As String = ""
                Dim SecondPartyNote As String = ""
                Dim costumCont As String = ""
                Dim tx4 As String = ""
                Dim reportData As New LeaseDataSet
                Dim Renter As String = ""
                Dim bindSource As New BindingSource
                bindSource.DataSource = reportData
                bindSource.DataMember = StringTable.GetString(13018)
                Dim rowCount As Integer = 0

                ' Reset here because ShowReport reads these totals for the QR data after the loop.
                TotalAmount = 0
                TotalPaid = 0
                Dim newTxMtlb As Double
                For Each rwAq As DataGridViewRow In grid.SelectedRows

                    bindSource.AddNew()
                    SndNo = rwAq.Cells(StringTable.GetString(14220)).Value.ToString
                    rowCount += 1
                    bindSource.Current(StringTable.GetString(14294)) = rowCount
                    bindSource.Current(StringTable.GetString(13862)) = SndNo

                    If TaxPercent > 0 Then
                        ' Treats the amount as tax-inclusive: an amount of 115 at rate 15 gives
                        ' 115 / 115 * 15 = 15 tax and 100 net.
                        newTxMtlb = ToDoubleSafe(SndNo) / (100 + TaxPercent) * TaxPercent
                    Else
                        newTxMtlb = 0
                    End If

                    bindSource.Current(StringTable.GetString(23344)) = ToDoubleSafe(CStr(newTxMtlb))
                    bindSource.Current(StringTable.GetString(31690)) = ToDoubleSafe(SndNo) - ToDoubleSafe(CStr(newTxMtlb))
                    TotalAmount += ToDoubleSafe(SndNo)
                    TotalPaid += ToDoubleSafe(CStr(newTxMtlb))

                    ' Every selected row must share the value in column 13730. A differing row
                    ' shows a message and leaves before the report is built, though a receipt
                    ' number allocated for an earlier row stays used.
                    If AddFromRows Then

                        If Renter = "" Then
                            Renter = rwAq.Cells(StringTable.GetString(13730)).Value.ToString
                        Else
                            If Renter <> rwAq.Cells(StringTable.GetString(13730)).Value.ToString Then
                                ShowMessageDialog(StringTable.GetString(143718), False, False, ImageResources.BitmapResource39(), Color.Blue)
                                Exit Sub
                            End If
                        End If

                        ' Reference arguments shorter than three characters are taken from the
                        ' row; once they hold three or more characters, the remaining rows keep
                        ' them.
                        If RenNumb.Length < 3 Then
                            RenNumb = rwAq.Cells(StringTable.GetString(13230)).Value.ToString
                            RefNum = rwAq.Cells(StringTable.GetString(13350)).Value.ToString
                        End If

                    End If

                    Dim rowDate As Date
                    ' A row with a positive stored number is an existing receipt. Its number, its
                    ' own date with the current time of day, and its stored note are reused.
                    If ToLongSafe(rwAq.Cells(StringTable.GetString(14294)).Value.ToString) > 0 Then
                        ReceiptNo = rwAq.Cells(StringTable.GetString(14294)).Value.ToString()
                        rowDate = CDate(rwAq.Cells(StringTable.GetString(14258)).Value)
                        rowDate = rowDate.Add(Now.TimeOfDay)
                        SaleDateText = rowDate.ToString(StringTable.GetString(143800), CultureInfo.InvariantCulture)
                        PayNot = rwAq.Cells(StringTable.GetString(13680)).Value.ToString()

                    Else
                        AdrNo = rwAq.Cells(StringTable.GetString(14122)).Value.ToString()
                        RentNameit = rwAq.Cells(StringTable.GetString(14138)).Value.ToString()
                        Untname = rwAq.Cells(StringTable.GetString(14170)).Value.ToString()
                        PayTyp = rwAq.Cells(StringTable.GetString(14202)).Value.ToString()
                        PayNotes = rwAq.Cells(StringTable.GetString(14308)).Value.ToString()
                        ' Pay-type text longer than three characters selects the full note;
                        ' shorter text uses the row's notes. ProcessPurchaseRows decides by
                        ' comparing with entry 59870 instead.
                        If PayTyp.Length > 3 Then
                            PayNot = StringTable.GetString(131908) & RentNameit & StringTable.GetString(131944) & RenNumb & StringTable.GetString(131968) & Untname & StringTable.GetString(52946) & PayTyp & StringTable.GetString(131994) & RefNum
                        Else
                            PayNot = PayNotes & StringTable.GetString(132016) & RenNumb & StringTable.GetString(131994) & RefNum
                        End If

                        rowDate = Now()
                        SaleDateText = rowDate.ToString(StringTable.GetString(143800), CultureInfo.InvariantCulture)

                        ' The rows are printed on one receipt, so the counter advances once.
                        If ReceiptNo = "" Then
                            ' The ini value is written straight away, before the report is shown,
                            ' so a later error still consumes the number.
                            ReceiptNo = LocalIni.GetString(StringTable.GetString(58362), StringTable.GetString(122442), CStr(0))
                            ReceiptNo = Replace(ReceiptNo, ExtractDigitsSum(ReceiptNo), CStr(ToLongSafe(ExtractDigitsSum(ReceiptNo)) + 1))
                            LocalIni.WriteString(StringTable.GetString(58362), StringTable.GetString(122442), ReceiptNo)
                        End If
                    End If

                    bindSource.Current(StringTable.GetString(13680)) = PayNot
                Next
                bindSource.EndEdit()

                ' An empty selection adds no lines, so the method shows a message and returns
                ' without touching the viewer.
                If bindSource.Count < 1 Then
                    ShowMessageDialog(StringTable.GetString(143842), False, False, ImageResources.BitmapResource39(), Color.Blue)
                    Exit Sub
                End If
                Dim dattb4 As DataTable
                Dim dr4 As DataRow

                dattb4 = My.Forms.Home.CurrentQuery.RunQuery(StringTable.GetString(46880) & FirstPartyId, False)
                If Not dattb4.Rows.Count < 1 Then
                    dr4 = dattb4.Rows(0)
                    FirstPartyName = dr4(StringTable.GetString(11440)).ToString
                    Dim phones As New List(Of String)

                    ' Phone columns 3 through 8 are joined with entry 34446, skipping empty ones;
                    ' values only in 3 and 5 give two numbers joined once.
                    For colIndex As Integer = 3 To 8
                        Dim phoneText = dr4.Item(StringTable.GetString(143934) & CStr(colIndex)).ToString.Trim
                        If phoneText <> "" Then
                            phones.Add(phoneText)
                        End If
                    Next
                    FirstPartyPhones = String.Join(StringTable.GetString(34446), phones)
                    FirstPartyNo = dr4(StringTable.GetString(23806)).ToString
                    ' The note is copied only when column 23726 equals entry 46650.
                    If dr4(StringTable.GetString(23726)).ToString.Trim = StringTable.GetString(46650) Then FirstPartyNote = dr4(StringTable.GetString(23736)).ToString
                End If

                If SecondPartyId > 0 Then
                    dattb4 = My.Forms.Home.CurrentQuery.RunQuery(StringTable.GetString(46880) & SecondPartyId, False)
                    If Not dattb4.Rows.Count < 1 Then
                        dr4 = dattb4.Rows(0)
                        SecondPartyName = dr4(StringTable.GetString(11440)).ToString
                        Dim phones As New List(Of String)

                        For colIndex As Integer = 3 To 8
                            Dim phoneText = dr4.Item(StringTable.GetString(143934) & CStr(colIndex)).ToString.Trim
                            If phoneText <> "" Then
                                phones.Add(phoneText)
                            End If
                        Next

                        SecondPartyPhones = String.Join(StringTable.GetString(34446), phones)
                        SecondPartyNo = dr4(StringTable.GetString(23806)).ToString
                        If dr4(StringTable.GetString(23726)).ToString.Trim = StringTable.GetString(46650) Then SecondPartyNote = dr4(StringTable.GetString(23736)).ToString
                    End If
                    ' With a second party, its name and number also go into StartDateText and
                    ' EndDateText, which ShowReport passes to the QR builder.
                    StartDateText = SecondPartyName
                    EndDateText = SecondPartyNo
                End If
                ' When ini flag 121110 is 0, or there is no second party, two fixed queries supply
                ' the second-party name and number. These replace anything loaded above, and
                ' phones and note are cleared.
                If LocalIni.GetInteger(StringTable.GetString(58362), StringTable.GetString(121110), 1) = 0 Or SecondPartyId < 1 Then
                    StartDateText = My.Forms.Home.CurrentQuery.GetText(StringTable.GetString(143942), False)
                    EndDateText = My.Forms.Home.CurrentQuery.GetText(StringTable.GetString(144012), False)
                    SecondPartyName = StartDateText
                    SecondPartyNo = EndDateText
                    SecondPartyPhones = ""
                    SecondPartyNote = ""
                End If

                costumCont = LocalIni.GetString(StringTable.GetString(58362), StringTable.GetString(76394), StringTable.GetString(76412))
                tx4 = TaxPercent

                ' ShowReport runs this command when it refills the Company table, so it must be
                ' assigned before that call.
                My.Forms.FrmRepV.ComAdapter.SelectCommand.CommandText = StringTable.GetString(40108) &
                SaleDateText &
                StringTable.GetString(45316) &
                FormatDateWithCalendar(Now, ShortDateFormat) &
                StringTable.GetString(144078) &
                ReceiptNo & StringTable.GetString(144124) &
                FirstPartyName & StringTable.GetString(144156) &
                FirstPartyPhones & StringTable.GetString(144188) &
                FirstPartyNo & StringTable.GetString(45610) &
                FirstPartyNote & StringTable.GetString(144220) &
                SecondPartyName & StringTable.GetString(144254) &
                SecondPartyPhones & StringTable.GetString(144288) &
                SecondPartyNo & StringTable.GetString(144322) &
                SecondPartyNote & StringTable.GetString(144356) &
                costumCont & StringTable.GetString(144390) &
                tx4 & StringTable.GetString(144424)

                ' Merge mode, entry 58240, copies reportData.Hrka into the viewer's dataset,
                ' sorted by entry 144522, instead of running a query.
                ShowReport(StringTable.GetString(144478), "0", StringTable.GetString(13018), StringTable.GetString(144494), "", My.Forms.FrmRepV.ReportData.Hrka, StringTable.GetString(58240), False, StringTable.GetString(144522), reportData.Hrka)

            Catch ex As Exception
                LastErrorMessage = ex.Message
            End Try
        End Sub

        ''' <summary>
        ''' Builds the same kind of receipt as ProcessSaleRows, with these differences. Notes are
        ''' always rebuilt from each row. Both parties are found through queries keyed by the last
        ''' row's column 14122, and each contributes six extra fields and a code. A new receipt
        ''' number is always allocated.
        ''' </summary>
        Public Sub ProcessPurchaseRows(ByVal grid As DataGridView, ByVal RenNumb As String, ByVal RefNum As String,
                                       ByVal FirstPartyId As Integer, ByVal AddFromRows As Boolean) ' لتفعيل دلك القيمة ل دلك العقد 

            Try
                ' Assigning True stores the text "True" in the String field; a later exception
                ' replaces it with its message.
                LastErrorMessage = True
                Dim AdrNo As String
                Dim reportData As New LeaseDataSet
                Dim Renter As String = ""
                Dim bindSource As New BindingSource
                bindSource.DataSource = reportData
                bindSource.DataMember = StringTable.GetString(13018)
                Dim rowCount As Integer = 0

                TotalAmount = 0
                TotalPaid = 0
                Dim newTxMtlb As Double
                For Each rwAq As DataGridViewRow In grid.SelectedRows
                    bindSource.AddNew()
                    Dim SndNo As String = rwAq.Cells(StringTable.GetString(14220)).Value.ToString
                    rowCount += 1
                    bindSource.Current(StringTable.GetString(14294)) = rowCount
                    bindSource.Current(StringTable.GetString(13862)) = SndNo

                    If TaxPercent > 0 Then
                        newTxMtlb = ToDoubleSafe(SndNo) / (100 + TaxPercent) * TaxPercent
                    Else
                        newTxMtlb = 0
                    End If

                    bindSource.Current(StringTable.GetString(23344)) = ToDoubleSafe(CStr(newTxMtlb))
                    bindSource.Current(StringTable.GetString(31690)) = ToDoubleSafe(SndNo) - ToDoubleSafe(CStr(newTxMtlb))
                    TotalAmount += ToDoubleSafe(SndNo)
                    TotalPaid += ToDoubleSafe(CStr(newTxMtlb))

                    If AddFromRows Then

                        If Renter = "" Then
                            Renter = rwAq.Cells(StringTable.GetString(13730)).Value.ToString
                        Else
                            If Renter <> rwAq.Cells(StringTable.GetString(13730)).Value.ToString Then
                                ShowMessageDialog(StringTable.GetString(143718), False, False, ImageResources.BitmapResource39(), Color.Blue)
                                Exit Sub
                            End If
                        End If

                        ' With AddFromRows, the references are overwritten by every row, so each
                        ' row's note uses that row's own values.
                        RenNumb = rwAq.Cells(StringTable.GetString(13230)).Value.ToString
                        RefNum = rwAq.Cells(StringTable.GetString(13350)).Value.ToString

                    End If

                    AdrNo = rwAq.Cells(StringTable.GetString(14122)).Value.ToString()
                    Dim RentNameit As String = rwAq.Cells(StringTable.GetString(14138)).Value.ToString()
                    Dim Untname As String = rwAq.Cells(StringTable.GetString(14170)).Value.ToString()
                    Dim PayTyp As String = rwAq.Cells(StringTable.GetString(14202)).Value.ToString()
                    Dim PayNot As String = rwAq.Cells(StringTable.GetString(14308)).Value.ToString()
                    Dim AddPyno As String

                    If PayTyp = StringTable.GetString(59870) Then
                        AddPyno = PayNot & StringTable.GetString(132016) & RenNumb & StringTable.GetString(131994) & RefNum
                    Else
                        AddPyno = StringTable.GetString(131908) & RentNameit & StringTable.GetString(131944) & RenNumb & StringTable.GetString(131968) & Untname & StringTable.GetString(52946) & PayTyp & StringTable.GetString(131994) & RefNum
                    End If

                    bindSource.Current(StringTable.GetString(13680)) = AddPyno
                Next

                bindSource.EndEdit()

                If bindSource.Count < 1 Then
                    ShowMessageDialog(StringTable.GetString(143842), False, False, ImageResources.BitmapResource39(), Color.Blue)
                    Exit Sub
                End If

                Dim ReceiptNo As String = ""
                Dim FirstPartyName As String = ""
                Dim FirstPartyField1 As String = ""
                Dim FirstPartyField2 As String = ""
                Dim FirstPartyField3 As String = ""
                Dim FirstPartyField4 As String = ""
                Dim FirstPartyField5 As String = ""
                Dim FirstPartyField6 As String = ""
                Dim FirstPartyNo As String = ""
                Dim FirstPartyNote As String = ""
                Dim FirstPartyCode As String = ""
                Dim SecondPartyName As String = ""
                Dim SecondPartyField1 As String = ""
                Dim SecondPartyField2 As String = ""
                Dim SecondPartyField3 As String = ""
                Dim SecondPartyField4 As String = ""
                Dim SecondPartyField5 As String = ""
                Dim SecondPartyField6 As String = ""
                Dim SecondPartyNo As String = ""
                Dim SecondPartyNote As String = ""
                Dim SecondPartyCode As String = ""
                Dim costumCont As String = ""
                Dim tx4 As String = ""

                ' AdrNo still holds the last row's value from the loop, so both party lookups
                ' follow that row.
                Dim toSndNo As Integer = My.Forms.Home.CurrentQuery.GetInt(StringTable.GetString(61588) & CStr(ToLongSafe(AdrNo)), False)
                ReceiptNo = LocalIni.GetString(StringTable.GetString(58362), StringTable.GetString(122442), CStr(0))
                ' The text found by ExtractDigitsSum is replaced by that number plus one. If the
                ' joined matches are 0099, the number is 99, so every "99" becomes "100" and the
                ' zeros in front stay.
                ReceiptNo = Replace(ReceiptNo, ExtractDigitsSum(ReceiptNo), CStr(ToLongSafe(ExtractDigitsSum(ReceiptNo)) + 1))

                Dim dattb4 As DataTable
                Dim dr4 As DataRow
                dattb4 = My.Forms.Home.CurrentQuery.RunQuery(StringTable.GetString(46880) & toSndNo, False)
                If Not dattb4.Rows.Count < 1 Then
                    dr4 = dattb4.Rows(0)
                    FirstPartyName = dr4(StringTable.GetString(11440)).ToString
                    FirstPartyField1 = dr4(StringTable.GetString(23746)).ToString
                    FirstPartyField2 = dr4(StringTable.GetString(23756)).ToString
                    FirstPartyField3 = dr4(StringTable.GetString(23766)).ToString
                    FirstPartyField4 = dr4(StringTable.GetString(23776)).ToString
                    FirstPartyField5 = dr4(StringTable.GetString(23786)).ToString
                    FirstPartyField6 = dr4(StringTable.GetString(23796)).ToString
                    FirstPartyNo = dr4(StringTable.GetString(23806)).ToString
                    ' The note combines both note columns, and only when column 23736 is not
                    ' blank.
                    If Trim(dr4(StringTable.GetString(23736)).ToString).Length > 0 Then FirstPartyNote = dr4(StringTable.GetString(23726)).ToString & StringTable.GetString(144546) & dr4(StringTable.GetString(23736)).ToString
                    FirstPartyCode = dr4(StringTable.GetString(23696)).ToString

                End If

                toSndNo = My.Forms.Home.CurrentQuery.GetInt(StringTable.GetString(61506) & CStr(ToLongSafe(AdrNo)), False)
                dattb4 = My.Forms.Home.CurrentQuery.RunQuery(StringTable.GetString(46880) & toSndNo, False)
                If Not dattb4.Rows.Count < 1 Then
                    dr4 = dattb4.Rows(0)
                    SecondPartyName = dr4(StringTable.GetString(11440)).ToString
                    SecondPartyField1 = dr4(StringTable.GetString(23746)).ToString
                    SecondPartyField2 = dr4(StringTable.GetString(23756)).ToString
                    SecondPartyField3 = dr4(StringTable.GetString(23766)).ToString
                    SecondPartyField4 = dr4(StringTable.GetString(23776)).ToString
                    SecondPartyField5 = dr4(StringTable.GetString(23786)).ToString
                    SecondPartyField6 = dr4(StringTable.GetString(23796)).ToString
                    SecondPartyNo = dr4(StringTable.GetString(23806)).ToString
                    If Trim(dr4(StringTable.GetString(23736)).ToString).Length > 0 Then SecondPartyNote = dr4(StringTable.GetString(23726)).ToString & StringTable.GetString(144546) & dr4(StringTable.GetString(23736)).ToString
                    SecondPartyCode = dr4(StringTable.GetString(23696)).ToString

                End If
                costumCont = LocalIni.GetString(StringTable.GetString(58362), StringTable.GetString(76394), StringTable.GetString(76412))
                tx4 = TaxPercent

                ' Unlike ProcessSaleRows, the date written here is Now in ShortDateFormat, not a
                ' row date.
                My.Forms.FrmRepV.ComAdapter.SelectCommand.CommandText = StringTable.GetString(40108) & Now.ToString(ShortDateFormat) & StringTable.GetString(45316) & FormatDateWithCalendar(Now, ShortDateFormat) & StringTable.GetString(144078) &
                                                                           ReceiptNo & StringTable.GetString(144124) & FirstPartyName & StringTable.GetString(144156) & FirstPartyField1 & StringTable.GetString(144556) &
                                                                           FirstPartyField2 & StringTable.GetString(45432) & FirstPartyField3 & StringTable.GetString(144588) & FirstPartyField4 & StringTable.GetString(144620) &
                                                                           FirstPartyField5 & StringTable.GetString(144652) & FirstPartyField6 & StringTable.GetString(144684) & FirstPartyNo & StringTable.GetString(144188) &
                                                                           FirstPartyNote & StringTable.GetString(45610) & FirstPartyCode & StringTable.GetString(144220) & SecondPartyName & StringTable.GetString(144254) &
                                                                           SecondPartyField1 & StringTable.GetString(144716) & SecondPartyField2 & StringTable.GetString(144750) & SecondPartyField3 & StringTable.GetString(144784) &
                                                                           SecondPartyField4 & StringTable.GetString(144818) & SecondPartyField5 & StringTable.GetString(144852) & SecondPartyField6 & StringTable.GetString(144886) &
                                                                           SecondPartyNo & StringTable.GetString(144288) & SecondPartyNote & StringTable.GetString(144322) & SecondPartyCode & StringTable.GetString(144356) &
                                                                           costumCont & StringTable.GetString(144390) & tx4 & StringTable.GetString(144424)
                ShowReport(StringTable.GetString(144478), "0", StringTable.GetString(13018), StringTable.GetString(144494), "", My.Forms.FrmRepV.ReportData.Hrka, StringTable.GetString(58240), False, StringTable.GetString(144522), reportData.Hrka)

                ' ShowReport shows the viewer non-modally and catches its own errors, so it
                ' returns at once and the number is saved. An exception earlier in this method
                ' skips the save.
                LocalIni.WriteString(StringTable.GetString(58362), StringTable.GetString(122442), ReceiptNo)
            Catch ex As Exception
                LastErrorMessage = ex.Message
            End Try
        End Sub
#End Region
    End Module
End Namespace
