' Form for setting up a serial GSM modem, opening and closing its port, and sending SMS through
' it. On load, the fields are filled from SharedState and the local INI file. Connecting copies
' the fields back into SharedState, opens the port through SerialPortHelper, shows the three SMS
' tabs and saves the settings to the INI file; disconnecting undoes the UI and provider changes. A
' send checks the inputs, parks them in form fields, then runs RunSendJob under a modal WaitForm,
' which hands its result back through _lastValue.
Imports App.Persistence
Imports App.ImageAssets
Imports DeviceAccess
Imports ResourceStrings

Partial Public Class APPSMS
    Inherits System.Windows.Forms.Form

    Private WithEvents Label16 As System.Windows.Forms.Label
    Private WithEvents Label20 As System.Windows.Forms.Label

#Region "Function and Sub"

    ''' <summary>
    ''' Prepends a string-table prefix to the text and shows it in MsgErr; any exception is
    ''' swallowed, so reporting an error never throws.
    ''' </summary>
    Private Sub ShowError(ByVal e As String)
        Try
            MsgErr.Text = Convert.ToString(StringTable.GetString(9318)) + e
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LoadSettingsIntoForm(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load


        Try

            PrvBtn.BackColor() = System.Drawing.SystemColors.HotTrack
            BDisc.BackColor() = System.Drawing.SystemColors.HotTrack
            btnSendSMS.BackColor() = System.Drawing.SystemColors.HotTrack
            ButGrop.BackColor() = System.Drawing.SystemColors.HotTrack
            ImportFile.BackColor() = System.Drawing.SystemColors.HotTrack
            Butsav.BackColor() = System.Drawing.SystemColors.HotTrack
            Butcopy.BackColor() = System.Drawing.SystemColors.HotTrack

            BaudRateCb.Text = CStr(SharedState.BaudRate)
            DataBitsCb.Text = CStr(SharedState.DataBits)

            EncodingTx.Text = SharedState.ModemInitCommand
            ReadTimeOutTx.Text = CStr(SharedState.ReadTimeout)
            WriteTimeOutTx.Text = CStr(SharedState.WriteTimeout)
            ' An init command shorter than two characters, such as an empty one, is replaced in
            ' the field by a string-table default; SharedState keeps its own value.
            If SharedState.ModemInitCommand.Length() < 2 Then
                EncodingTx.Text = StringTable.GetString(9336)
            End If


            UserSmsTx.Text = SharedState.SmsGatewayAccount
            PassSmsTx.Text = SharedState.SmsGatewaySecret
            SenderSmsTx.Text = SharedState.SmsSenderId
            CompanySmsTx.Text = SharedState.SmsGatewayUser
            UrlSendSmsTx.Text = SharedState.SmsTemplate
            CodSendTx.Text = SharedState.SmsSuccessText

            ' Stored integers become check states: 0 gives unchecked and any other value, such as
            ' 1 or -1, gives checked.
            CodSendCb.Checked = (SharedState.SmsCheckMode <> 0)
            JsonCb.Checked = (SharedState.SmsMaxLength <> 0)

            StrContintTx.Text = SharedState.SmsReplyNumber
            encodTx.Text = SharedState.SmsMessageFormat


            ' These two texts are read from the local INI file, unlike the fields above, which
            ' come from SharedState.
            SmsContinTx.Text = SharedState.LocalIni.GetString(StringTable.GetString(9360), StringTable.GetString(9390), StringTable.GetString(9414))
            SmsContinAkdTx.Text = SharedState.LocalIni.GetString(StringTable.GetString(9360), StringTable.GetString(9622), StringTable.GetString(9652))


        Catch ex As Exception
            ' An exception stops the loading at the failing line, so later fields stay unfilled;
            ' the message box uses MainAqr's text as its title.
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try


    End Sub

    ''' <summary>
    ''' OpenPort is called without arguments, so every form value is written into SharedState before
    ''' it is called.
    ''' </summary>
    Private Sub ConnectPort()

        Try
            MsgErr.Text = ""
            SharedState.ModemPin = PortNameCb.SelectedValue
            SharedState.ModemPortName = PortNameCb.Text
            ' CInt throws on text such as "abc" or an empty box. The Catch then beeps, but
            ' SharedState keeps any values already assigned above.
            SharedState.BaudRate = CInt(BaudRateCb.Text)
            SharedState.DataBits = CInt(DataBitsCb.Text)
            SharedState.ReadTimeout = CInt(ReadTimeOutTx.Text)
            SharedState.WriteTimeout = CInt(WriteTimeOutTx.Text)
            SharedState.ModemInitCommand = EncodingTx.Text

            SharedState.GsmModemPort = SerialPortHelper.OpenPort()

            ' A Nothing port means the open failed. The UI stays disconnected and nothing is
            ' written to the INI file.
            If SharedState.GsmModemPort IsNot Nothing Then

                ' Disabling ConnectGroup keeps the port settings from being edited while the port
                ' is open.
                ConnectGroup.Enabled = False

                MsgErr.Text = StringTable.GetString(9762) + SharedState.ModemPortName
                ' The send tabs are added only after a successful open; DisconnectPort removes the
                ' same three tabs.
                tabSMSapplication.TabPages.Add(tbSendSMS)
                tabSMSapplication.TabPages.Add(TbContinSms)
                tabSMSapplication.TabPages.Add(TbContinSmsAkd)

                lblConnectionStatus.Text = StringTable.GetString(9826) + SharedState.ModemPortName
                MainAqr.ModmCon.Text = StringTable.GetString(9826) + SharedState.ModemPortName
                BDisc.Text = StringTable.GetString(9850)
                tabSMSapplication.SelectedTab = tbSendSMS

                ' The provider value is set and saved here; DisconnectPort resets it to "" and
                ' saves that.
                SharedState.SmsProvider = _lastStatus
                SharedState.LocalIni.WriteString(StringTable.GetString(9876), StringTable.GetString(9900), SharedState.SmsProvider)

                ' Port settings are saved only after a successful open, so a failed attempt leaves
                ' the stored values unchanged.
                SharedState.LocalIni.WriteString(StringTable.GetString(9216), StringTable.GetString(9918), SharedState.ModemPortName)
                SharedState.LocalIni.WriteString(StringTable.GetString(9216), StringTable.GetString(9940), SharedState.ModemPin)
                SharedState.LocalIni.WriteInteger(StringTable.GetString(9216), StringTable.GetString(9960), SharedState.BaudRate)
                SharedState.LocalIni.WriteInteger(StringTable.GetString(9216), StringTable.GetString(9980), SharedState.DataBits)
                SharedState.LocalIni.WriteInteger(StringTable.GetString(9216), StringTable.GetString(10000), SharedState.ReadTimeout)
                SharedState.LocalIni.WriteInteger(StringTable.GetString(9216), StringTable.GetString(10026), SharedState.WriteTimeout)
                SharedState.LocalIni.WriteString(StringTable.GetString(9216), StringTable.GetString(10054), SharedState.ModemInitCommand)


            Else
                Beep()
                MsgErr.Text = StringTable.GetString(10074)

            End If
        Catch ex As Exception
            Beep()
            MsgErr.Text = ex.Message
        End Try

    End Sub

    Private Sub DisconnectPort()

        Try
            MsgErr.Text = ""

            ConnectGroup.Enabled = True
            ' The tabs and status text are reset even if ClosePort has trouble, unless it throws,
            ' which jumps straight to the Catch.
            SerialPortHelper.ClosePort(SharedState.GsmModemPort)
            tabSMSapplication.TabPages.Remove(tbSendSMS)
            tabSMSapplication.TabPages.Remove(TbContinSms)
            tabSMSapplication.TabPages.Remove(TbContinSmsAkd)

            lblConnectionStatus.Text = StringTable.GetString(8498)
            MainAqr.ModmCon.Text = StringTable.GetString(8498)
            MsgErr.Text = StringTable.GetString(10126)

            BDisc.Text = StringTable.GetString(8442)

            SharedState.SmsProvider = ""
            SharedState.LocalIni.WriteString(StringTable.GetString(9876), StringTable.GetString(9900), SharedState.SmsProvider)


        Catch ex As Exception
            MsgErr.Text = ex.Message
        End Try


    End Sub
#End Region

#Region "SMS Proccess "

    ''' <summary>
    ''' Takes no parameters: it reads the number and text from _pendingValue and _savedSettings and
    ''' reports only through _lastValue. One specific reply string is swapped for a string-table
    ''' message, any other reply is shown as returned, and an exception's message is stored instead.
    ''' </summary>
    Private Sub RunSendJob()
        Try
            Dim readResult As String = SharedState.SendSmsToNumbers(CStr(_pendingValue), CStr(_savedSettings))
            If readResult = StringTable.GetString(220) Then
                _lastValue = StringTable.GetString(10158)
            Else
                _lastValue = readResult
            End If
        Catch ex As Exception
            _lastValue = ex.Message
        End Try
    End Sub

    Private Sub OnSendClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendSMS.Click

        Try

            ' The length is counted after trimming, so "12345678" or a 9-character entry padded
            ' with spaces to reach 9 is rejected.
            If Len(Trim(txtSIM.Text)) < 9 Then
                SharedState.ShowMessageDialog(StringTable.GetString(10208), False, False, ImageResources.BitmapResource39(), Color.Blue)
                txtSIM.Focus()
                Exit Sub
            End If

            ' After trimming, a message must have at least 4 characters; "hi" is rejected.
            If Len(Trim(txtMessage.Text)) < 4 Then
                SharedState.ShowMessageDialog(StringTable.GetString(10278), False, False, ImageResources.BitmapResource39(), Color.Blue)
                txtMessage.Focus()
                Exit Sub
            End If


            ' Stored in fields because RunSendJob, passed as a parameterless Action, cannot take
            ' arguments.
            _pendingValue = txtSIM.Text
            _savedSettings = txtMessage.Text

            MsgErr.Text = ""

            ' ShowDialog blocks until the WaitForm closes, so _lastValue is read only after the
            ' job has finished.
            Using doWork As New WaitForm(New Action(AddressOf RunSendJob))
                doWork.ShowDialog(Me)
            End Using
            MsgErr.Text = CStr(_lastValue)
        Catch ex As Exception
            MsgErr.Text = ex.Message
        End Try
    End Sub
    Private Sub UpdateCharCount(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMessage.TextChanged

        ' Part count is (length - 1) \ 70 + 1, so 0 or 70 chars show 1 part, 71 shows 2 and 141 shows 3;
        ' the 2048 is fixed display text.
        Label11.Text = StringTable.GetString(10322) + (((Len(txtMessage.Text) - 1) \ 70) + 1).ToString + StringTable.GetString(10328) + Len(txtMessage.Text).ToString + StringTable.GetString(10336) + Convert.ToString(2048)
    End Sub
#End Region

    Private Sub HandleNoOpEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButGrop.Click

    End Sub

    Private Sub OnIdleEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles ImportFile.Click

    End Sub

    ''' <summary>
    ''' Clearing txtSIM means a send fails the 9-character check until a new number is entered.
    ''' </summary>
    Private Sub ClearSimOnLinkClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        txtSIM.Text = ""
    End Sub

End Class
