' Drives the SMS form's connection display, gateway templates and message-field editing. On load
' it reads the stored provider setting and either shows the modem or gateway connection state or
' hides the three sending tabs until the user restores them through LinkLabel6. Template buttons
' fill the gateway fields, and the JSON and code checkboxes rewrite label texts through their
' CheckedChanged handlers. Clicking a label places its text into either the body or the URL box,
' depending on JsonCb. The tab collection, MainAqr's modem label and SharedState are shared by
' several handlers.
Imports App.ImageAssets
Imports App.Persistence
Imports DeviceAccess

Partial Public Class APPSMS
    Inherits System.Windows.Forms.Form

    Private Sub OnFormLoad(sender As Object, e As EventArgs) Handles Me.Load
        Try


            ' The provider is read with an empty default, so a missing setting falls through to
            ' Case Else.
            SharedState.SmsProvider = SharedState.LocalIni.GetString(DialougeKey, ResourceStrings.StringTable.GetString(9900), "")
            ' The combo is bound to the helper's port list, and each item is shown and valued by
            ' its PortName member.
            PortNameCb.DataSource = SerialPortHelper.Get_PortName
            PortNameCb.DisplayMember = "PortName"
            PortNameCb.ValueMember = "PortName"

            Select Case SharedState.SmsProvider
                Case Is = conne_bd
                    ' This block runs only when the port object exists and is open; the next check
                    ' strips the send tabs otherwise.
                    If SharedState.GsmModemPort IsNot Nothing AndAlso SharedState.GsmModemPort.IsOpen Then

                        ' ConnectGroup is disabled while the port is open, so the connection
                        ' settings cannot be edited during an active session.
                        ShowPanel(True, False, ConnectGroup, conne_bd)
                        ConnectGroup.Enabled = False
                        MsgErr.Text = Con_succ & SharedState.ModemPortName
                        lblConnectionStatus.Text = Con_turn & SharedState.ModemPortName
                        MainAqr.ModmCon.Text = Con_turn & SharedState.ModemPortName
                        BDisc.Text = disconne_Port
                        tabSMSapplication.SelectedTab = tbSendSMS
                    End If
                    ' This is the exact negation of the check above, so only one of the two blocks
                    ' runs on each load.
                    If SharedState.GsmModemPort Is Nothing OrElse SharedState.GsmModemPort.IsOpen = False Then
                        tabSMSapplication.TabPages.Remove(tbSendSMS)
                        tabSMSapplication.TabPages.Remove(TbContinSms)
                        tabSMSapplication.TabPages.Remove(TbContinSmsAkd)
                    End If

                Case Is = conne_Url
                    ' Both lengths are evaluated because And does not short-circuit. A 7-character
                    ' account with a 6-character secret passes, while anything shorter leaves the
                    ' gateway state unshown.
                    If SharedState.SmsGatewayAccount.Length > 6 And SharedState.SmsGatewaySecret.Length > 5 Then
                        ShowConnectionState(True, False, Gropbulksms, SharedState.SmsGatewayUser)
                    End If

                ' This is reached for an empty or unrecognised provider. It hides the sending tabs
                ' and shows the link whose handler puts them back.
                Case Else
                    tabSMSapplication.TabPages.Remove(tbSendSMS)
                    tabSMSapplication.TabPages.Remove(TbContinSms)
                    tabSMSapplication.TabPages.Remove(TbContinSmsAkd)
                    LinkLabel6.Visible = True
            End Select
        Catch ex As Exception
            ' Any failure during load is reported in a box titled with this form's caption, and
            ' the form still opens.
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Makes targetGroup the only visible connection group and disables it. It stores status in
    ''' _lastStatus and mirrors it into the status label, MainAqr.ModmCon and the disconnect button.
    ''' The sending tabs are dropped only when the built label text equals Con_Closed.
    ''' </summary>
    Private Sub ShowConnectionState(
                             statusVisible As Boolean,
                             panelVisible As Boolean,
                             targetGroup As GroupBox,
                          status As String)
        Try

            GropConnStatus.Visible = statusVisible
                PnlShow.Visible = panelVisible

                ConnectGroup.Visible = False
                Gropbulksms.Visible = False

                targetGroup.Visible = True
            _lastStatus = status
            MsgErr.Text = مفتوح_منفذ & status
                targetGroup.Enabled = False
            lblConnectionStatus.Text = Con_turn & status
            MainAqr.ModmCon.Text = Con_turn & status
            BDisc.Text = disconne_Port
            tabSMSapplication.SelectedTab = tbSendSMS

            ' The label was just set to Con_turn plus status, so this matches only when that
            ' concatenation equals Con_Closed.
            If lblConnectionStatus.Text = Con_Closed Then
                tabSMSapplication.TabPages.Remove(tbSendSMS)
                tabSMSapplication.TabPages.Remove(TbContinSms)
                tabSMSapplication.TabPages.Remove(TbContinSmsAkd)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    Private Sub InsertSelectedColumnText(sender As Object, e As EventArgs) Handles ButcopyAkd.Click
        Try
            ' The column text is inserted at the caret, and any selected text is kept rather than
            ' replaced.
            SmsContinAkdTx.Text = SmsContinAkdTx.Text.Insert(SmsContinAkdTx.SelectionStart, _
                                 LstColmAkd.Text)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    Private Sub ForwardCopyAkdClick(sender As Object, e As EventArgs) Handles LstColmAkd.DoubleClick
        ' A double-click reuses the button's insert logic rather than duplicating it.
        ButcopyAkd.PerformClick()
    End Sub

    Private Sub ShowColumnContextMenu(sender As Object, e As MouseEventArgs) Handles LstColmAkd.MouseUp
        Try
            ' Only a right-button release opens the menu, at the pointer position inside the list.
            If e.Button = Windows.Forms.MouseButtons.Right Then
                GetSmsContextMenu().Show(LstColmAkd, e.Location)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub
    Private Sub ToggleCodeSendText(sender As Object, e As EventArgs) Handles CodSendCb.CheckedChanged
        If CodSendCb.Checked = False Then
            ' Replace with start 1 and no count changes every occurrence, so "%+" becomes "%-"
            ' wherever it appears in the caption.
            CodSendCb.Text = Replace(CodSendCb.Text, "%+", "%-", 1)
        Else
            CodSendCb.Text = Replace(CodSendCb.Text, "%-", "%+", 1)
        End If
    End Sub

    Private Sub ToggleJsonText(sender As Object, e As EventArgs) Handles JsonCb.CheckedChanged

        If JsonCb.Checked = False Then
            ' The two markers are swapped back and forth, so repeated toggling restores the
            ' original label. TblTx is visible only in JSON mode.
            SixthLabel.Text = Replace(SixthLabel.Text, "{codsend}", "[0-9]", 1)
            TblTx.Visible = False
        Else
            SixthLabel.Text = Replace(SixthLabel.Text, "[0-9]", "{codsend}", 1)
            TblTx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Each template assigns the same set of fields. Setting JsonCb or CodSendCb also runs their
    ''' CheckedChanged handlers, but only when the value actually changes.
    ''' </summary>
    Private Sub LoadTemplateOne(sender As Object, e As EventArgs) Handles Button2.Click
        ShowPanel(True, False, Gropbulksms, conne_Url)
        CompanySmsTx.Text = "Malaysia"
        CodSendCb.Checked = True
        ' CStr(1) yields the text "1".
        CodSendTx.Text = CStr(1)
        UrlSendSmsTx.Text = "https://malaysia-sms.com/sms_api.php"
        encodTx.Text = "UTF-8"
        JsonCb.Checked = True
        ' The braced names are placeholders kept as literal text in the body field.
        StrContintTx.Text = _
        "username={User}&apikey={Password}&sender={Emetteur}&mobile={PhoneNumber}&message={Msg}"
    End Sub

    Private Sub LoadTemplateTwo(sender As Object, e As EventArgs) Handles Button1.Click
        ShowPanel(True, False, Gropbulksms, conne_Url)
        CompanySmsTx.Text = "www.easysendsms.app"
        CodSendCb.Checked = True
        CodSendTx.Text = "213"
        UrlSendSmsTx.Text = "https://www.easysendsms.app/bulksms/api-bulksms-advanced.php"
        encodTx.Text = "UTF-8"
        JsonCb.Checked = True
        StrContintTx.Text = "username={User}&password={Password}&sender={Emetteur}&mobile={PhoneNumber}&message={Msg}"

    End Sub

    ''' <summary>
    ''' This template clears the body and unchecks JSON, so label clicks go to the URL box.
    ''' </summary>
    Private Sub LoadTemplateThree(sender As Object, e As EventArgs) Handles MopilyWs.Click
        ShowPanel(True, False, Gropbulksms, conne_Url)
        CompanySmsTx.Text = "Mopily Ws"
        CodSendCb.Checked = True
        CodSendTx.Text = "213"
        UrlSendSmsTx.Text = "https://www.mopily.ws/api/send/single"
        encodTx.Text = "UTF-8"
        JsonCb.Checked = False
        StrContintTx.Text = ""
    End Sub

    ''' <summary>
    ''' This resets the fields to blanks but keeps UTF-8 and the code checkbox checked.
    ''' </summary>
    Private Sub ClearTemplateFields(sender As Object, e As EventArgs) Handles Button3.Click
        ShowPanel(True, False, Gropbulksms, conne_Url)
        CompanySmsTx.Text = ""
        CodSendCb.Checked = True
        CodSendTx.Text = ""
        UrlSendSmsTx.Text = ""
        encodTx.Text = "UTF-8"
        JsonCb.Checked = False
        StrContintTx.Text = ""
    End Sub

    ''' <summary>
    ''' The target box is the body when JSON is checked and the URL otherwise.
    ''' </summary>
    Private Sub InsertLabelText(source As Label)

        If JsonCb.Checked = True Then
            ' If the whole text is selected, or both the selection and the text are empty, nothing
            ' happens.
            If StrContintTx.SelectedText = StrContintTx.Text Then Exit Sub
            ' Only the first match of the selected text is replaced, and it may lie before the
            ' selection. For example, with "a=1&b=1" and the second "1" selected, the first "1"
            ' changes. An empty selection leaves the text unchanged.
            StrContintTx.Text = Replace(StrContintTx.Text, StrContintTx.SelectedText, source.Text, 1, 1)
            StrContintTx.Focus()
        Else
            If UrlSendSmsTx.SelectedText = UrlSendSmsTx.Text Then Exit Sub
            UrlSendSmsTx.Text = Replace(UrlSendSmsTx.Text, UrlSendSmsTx.SelectedText, source.Text, 1, 1)
            UrlSendSmsTx.Focus()
        End If
    End Sub

    Private Sub InsertLabel1Text(sender As Object, e As EventArgs) Handles FirstLabel.Click
        InsertLabelText(FirstLabel)
    End Sub

    Private Sub InsertLabel2Text(sender As Object, e As EventArgs) Handles SecondLabel.Click
        InsertLabelText(SecondLabel)
    End Sub

    Private Sub InsertLabel3Text(sender As Object, e As EventArgs) Handles ThirdLabel.Click
        InsertLabelText(ThirdLabel)
    End Sub

    Private Sub InsertLabel4Text(sender As Object, e As EventArgs) Handles FourthLabel.Click
        InsertLabelText(FourthLabel)
    End Sub

    Private Sub InsertLabel5Text(sender As Object, e As EventArgs) Handles FifthLabel.Click
        InsertLabelText(FifthLabel)
    End Sub

    Private Sub OpenLink3(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        ' The label's text is handed to the shell, so it must be a launchable target.
        System.Diagnostics.Process.Start(LinkLabel3.Text)
    End Sub

    Private Sub OpenLink7(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        System.Diagnostics.Process.Start(LinkLabel7.Text)
    End Sub

    Private Sub OpenLink4(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        System.Diagnostics.Process.Start(LinkLabel4.Text)
    End Sub

    Private Sub OpenLink5(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        System.Diagnostics.Process.Start(LinkLabel5.Text)
    End Sub

    Private Sub LoadTemplateFour(sender As Object, e As EventArgs) Handles Button4.Click
        ShowPanel(True, False, Gropbulksms, conne_Url)
        CompanySmsTx.Text = "Egypte"
        CodSendCb.Checked = True
        CodSendTx.Text = "02"
        UrlSendSmsTx.Text = "Masrostore.com"
        encodTx.Text = "UTF-8"
        JsonCb.Checked = False
        StrContintTx.Text = ""
    End Sub

    Private Sub SaveContinueAkdText(sender As Object, e As EventArgs) Handles ButsavAkd.Click
        Try
            ' The text is written under the SMS section key. The confirmation appears only if the
            ' write did not throw.
            SharedState.LocalIni.WriteString(Regbase_sms, REG_String12, SmsContinAkdTx.Text)
            SharedState.ShowMessageDialog(APPMSG13, False, False, ImageResources.BitmapResource39(), Color.Blue)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    Private Sub RestoreSmsTabs(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        Try
            ' The tabs are re-added only while PnlShow is visible. Add appends them after any
            ' remaining pages.
            If PnlShow.Visible = True Then
                ShowPanel(True, False, ConnectGroup, conne_bd)
                tabSMSapplication.TabPages.Add(tbSendSMS)
                tabSMSapplication.TabPages.Add(TbContinSms)
                tabSMSapplication.TabPages.Add(TbContinSmsAkd)
                ' Hiding the link prevents a second click from adding the same pages again.
                LinkLabel6.Visible = False
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub


End Class
