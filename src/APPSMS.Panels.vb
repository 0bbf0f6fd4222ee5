' Drives the SMS part of the form: it switches between a modem connection panel and a bulk gateway
' panel, checks and stores gateway settings in the local INI store, and runs a gateway check
' behind a wait dialog before showing the send tabs. The caption of BDisc holds the connection
' state. ShowPanel sets it to one of two connect captions, OnConnectClick acts on its current
' value, and both a successful connect and ResetToDisconnected change it;
' UpdatePreviewButtonVisibility reacts to every change. The check's result travels through the
' _lastApiResult field, which VerifyMobileNumber fills and OnConnectClick reads once the dialog
' closes. The three send tabs are added on a successful connect and removed on reset, so those two
' paths must stay paired.
Imports App.Persistence
Imports App.ImageAssets

Partial Public Class APPSMS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Passes the TCopy click on to the copy button of the active tab: index 2 goes to Butcopy and
    ''' index 3 to ButcopyAkd, and any other tab does nothing. PerformClick keeps the insert logic
    ''' in the button handlers only.
    ''' </summary>
    Private Sub TabChangedAutoSend(ByVal e As Object, ByVal m As System.EventArgs) Handles TCopy.Click
        Try
            If tabSMSapplication.SelectedIndex = 2 Then
                Butcopy.PerformClick()
            ElseIf tabSMSapplication.SelectedIndex = 3 Then
                ButcopyAkd.PerformClick()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Only a right-button release opens the menu. m.Location is relative to LstColm, which is also
    ''' the control the menu is shown against, so the menu opens under the pointer.
    ''' </summary>
    Private Sub ShowContextMenuOnRightClick(ByVal e As Object, ByVal m As System.Windows.Forms.MouseEventArgs) Handles LstColm.MouseUp
        Try
            If m.Button = Windows.Forms.MouseButtons.Right Then
                GetSmsContextMenu().Show(LstColm, m.Location)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the whole text with the list's current text spliced in at the caret. For example,
    ''' "abcd" with the caret at 2 and item "X" becomes "abXcd".
    ''' </summary>
    Private Sub InsertSelectedTextAtCaret(ByVal e As Object, ByVal m As System.EventArgs) Handles Butcopy.Click
        Try
            SmsContinTx.Text = SmsContinTx.Text.Insert(SmsContinTx.SelectionStart, LstColm.Text)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    ''' <summary>
    ''' A double-click on an item reuses the Butcopy handler, so it behaves exactly like pressing
    ''' that button.
    ''' </summary>
    Private Sub TriggerButcopy(ByVal e As Object, ByVal m As System.EventArgs) Handles LstColm.DoubleClick
        Try
            Butcopy.PerformClick()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Stores the current template text under a fixed section and key, then confirms with a dialog.
    ''' Any failure appears in a message box instead.
    ''' </summary>
    Private Sub SaveSmsContinue(ByVal e As Object, ByVal m As System.EventArgs) Handles Butsav.Click
        Try

            SharedState.LocalIni.WriteString(ResourceStrings.StringTable.GetString(9360), ResourceStrings.StringTable.GetString(9390), SmsContinTx.Text)
            SharedState.ShowMessageDialog(ResourceStrings.StringTable.GetString(10346), False, False, ImageResources.BitmapResource39(), Color.Blue)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Runs through the WaitForm dialog, which takes it as a delegate with no return value, so the
    ''' outcome is left in _lastApiResult. An exception stores its message in the same field, so the
    ''' caller sees either the gateway reply or error text and tells them apart only by comparing
    ''' with the success string.
    ''' </summary>
    Private Sub VerifyMobileNumber()
        Try
            _lastApiResult = SharedState.SendSmsToNumbers(MobilTx.Text, ResourceStrings.StringTable.GetString(10366))
        Catch ex As Exception
            _lastApiResult = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Returns the UI to the not-connected state. It removes the send tabs, shows status strings,
    ''' and sets the caption back to the gateway connect caption, the same value ShowPanel uses for
    ''' a non-modem provider. It also clears the provider both in memory and in the INI entry that a
    ''' successful connect writes.
    ''' </summary>
    Private Sub ResetToDisconnected()
        Try
            MsgErr.Text = ""
            Gropbulksms.Enabled = True
            tabSMSapplication.TabPages.Remove(tbSendSMS)
            tabSMSapplication.TabPages.Remove(TbContinSms)
            tabSMSapplication.TabPages.Remove(TbContinSmsAkd)
            lblConnectionStatus.Text = ResourceStrings.StringTable.GetString(8498)
            MainAqr.ModmCon.Text = ResourceStrings.StringTable.GetString(8498)
            MsgErr.Text = ResourceStrings.StringTable.GetString(10402)
            BDisc.Text = ResourceStrings.StringTable.GetString(5990)

            SharedState.SmsProvider = ""
            SharedState.LocalIni.WriteString(ResourceStrings.StringTable.GetString(9876), ResourceStrings.StringTable.GetString(9900), SharedState.SmsProvider)


        Catch ex As Exception
            MsgErr.Text = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Checks a text for required tokens and returns the joined messages for each missing one; an
    ''' empty result means all are present. typ 1 checks four tokens, and any other value checks
    ''' only the last two. Callers treat a length above 3 as a failure.
    ''' </summary>
    Public Function containRslt(ByVal str As String, ByVal typ As Integer) As String
        containRslt = ""
        If typ = 1 Then
            If Not str.Contains(ResourceStrings.StringTable.GetString(5500)) Then
                containRslt &= ResourceStrings.StringTable.GetString(10436)
            End If
            If Not str.Contains(ResourceStrings.StringTable.GetString(5598)) Then
                containRslt &= ResourceStrings.StringTable.GetString(10456)
            End If
        End If
        If Not str.Contains(ResourceStrings.StringTable.GetString(5680)) Then
            containRslt &= ResourceStrings.StringTable.GetString(10476)
        End If
        If Not str.Contains(ResourceStrings.StringTable.GetString(5622)) Then
            containRslt &= ResourceStrings.StringTable.GetString(10500)
        End If
    End Function

    ''' <summary>
    ''' Acts on the current caption. 8442 connects the modem port, 9850 disconnects it if a port
    ''' exists, 5990 checks, saves and verifies the gateway settings, and 10526 resets the gateway
    ''' connection. Any other caption does nothing.
    ''' </summary>
    Private Sub OnConnectClick(ByVal e As Object, ByVal m As System.EventArgs) Handles BDisc.Click

        Select Case BDisc.Text
            Case ResourceStrings.StringTable.GetString(8442)
                Call ConnectPort()
            Case ResourceStrings.StringTable.GetString(9850)
                If Not SharedState.GsmModemPort Is Nothing Then
                    DisconnectPort()
                End If
            Case ResourceStrings.StringTable.GetString(5990)
                ' Every field is copied into SharedState before validation, so these values stay
                ' set even when a check below exits early.
                SharedState.SmsGatewayAccount = UserSmsTx.Text
                SharedState.SmsGatewaySecret = PassSmsTx.Text
                SharedState.SmsSenderId = SenderSmsTx.Text
                SharedState.SmsTemplate = UrlSendSmsTx.Text
                SharedState.SmsSuccessText = CodSendTx.Text
                SharedState.SmsCheckMode = CodSendCb.Checked
                SharedState.SmsMaxLength = JsonCb.Checked
                SharedState.SmsReplyNumber = StrContintTx.Text
                SharedState.SmsMessageFormat = encodTx.Text
                SharedState.SmsGatewayUser = CompanySmsTx.Text

                ' JsonCb chooses what is checked. Unchecked, the URL template is checked with typ
                ' 1 against four tokens. Checked, StrContintTx is checked with typ 2 against two
                ' tokens.
                If Not JsonCb.Checked Then
                    Dim rslt As String = containRslt(SharedState.SmsTemplate, 1)
                    If rslt.Length > 3 Then
                        SharedState.ShowMessageDialog(ResourceStrings.StringTable.GetString(10554) & rslt, False, False, ImageResources.BitmapResource39(), Color.Blue)
                        UrlSendSmsTx.Focus()
                        Exit Sub
                    End If

                Else
                    Dim rslt As String = containRslt(SharedState.SmsReplyNumber, 2)
                    If rslt.Length > 3 Then
                        SharedState.ShowMessageDialog(ResourceStrings.StringTable.GetString(10666) & rslt, False, False, ImageResources.BitmapResource39(), Color.Blue)
                        StrContintTx.Focus()
                        Exit Sub
                    End If
                End If
                ' The account and secret need at least 3 characters and the mobile number at least
                ' 8. Each failure shows a message, focuses the field and exits before anything is
                ' written.
                If SharedState.SmsGatewayAccount.Length < 3 Then
                    SharedState.ShowMessageDialog(ResourceStrings.StringTable.GetString(10774), False, False, ImageResources.BitmapResource39(), Color.Blue)
                    UserSmsTx.Focus()
                    Exit Sub
                End If
                If SharedState.SmsGatewaySecret.Length < 3 Then _
                    SharedState.ShowMessageDialog(ResourceStrings.StringTable.GetString(10834), False, False, ImageResources.BitmapResource39(), Color.Blue) : PassSmsTx.Focus() : Exit Sub

                If MobilTx.Text.Length < 8 Then _
                            SharedState.ShowMessageDialog(ResourceStrings.StringTable.GetString(10892), False, False, ImageResources.BitmapResource39(), Color.Blue) : MobilTx.Focus() : Exit Sub

                ' All settings are written before verification, so they remain stored even if the
                ' gateway check fails. The secret goes through EncryptText before it is written.
                SharedState.LocalIni.WriteString(ResourceStrings.StringTable.GetString(11000), ResourceStrings.StringTable.GetString(11016), CompanySmsTx.Text)
                SharedState.LocalIni.WriteString(ResourceStrings.StringTable.GetString(11000), ResourceStrings.StringTable.GetString(11040), SharedState.SmsGatewayAccount)
                SharedState.LocalIni.WriteString(ResourceStrings.StringTable.GetString(11000), ResourceStrings.StringTable.GetString(11058), SharedState.EncryptText(SharedState.SmsGatewaySecret, ""))
                SharedState.LocalIni.WriteString(ResourceStrings.StringTable.GetString(11000), ResourceStrings.StringTable.GetString(11076), SharedState.SmsSenderId)
                SharedState.LocalIni.WriteString(ResourceStrings.StringTable.GetString(11000), ResourceStrings.StringTable.GetString(11098), SharedState.SmsTemplate)


                SharedState.LocalIni.WriteBoolean(ResourceStrings.StringTable.GetString(11000), ResourceStrings.StringTable.GetString(11122), SharedState.SmsMaxLength)
                SharedState.LocalIni.WriteBoolean(ResourceStrings.StringTable.GetString(11000), ResourceStrings.StringTable.GetString(5726), SharedState.SmsCheckMode)
                SharedState.LocalIni.WriteString(ResourceStrings.StringTable.GetString(11000), ResourceStrings.StringTable.GetString(11134), SharedState.SmsSuccessText)

                SharedState.LocalIni.WriteString(ResourceStrings.StringTable.GetString(11000), ResourceStrings.StringTable.GetString(11152), SharedState.SmsReplyNumber)
                SharedState.LocalIni.WriteString(ResourceStrings.StringTable.GetString(11000), ResourceStrings.StringTable.GetString(11176), SharedState.SmsMessageFormat)

                ' Using disposes the dialog after ShowDialog returns. _lastApiResult is read only
                ' after that point, so it must hold what VerifyMobileNumber stored.
                Using ds As New WaitForm(AddressOf VerifyMobileNumber)
                    ds.ShowDialog(Me)
                End Using

                ' Only an exact match with the success string counts. On a match, the provider
                ' entry is set to the gateway section name, the tabs are added, and the caption
                ' becomes 10526 so the next click reaches ResetToDisconnected. Any other text,
                ' including an exception message, is shown to the user as it is.
                If _lastApiResult = ResourceStrings.StringTable.GetString(220) Then
                    SharedState.LocalIni.WriteString(ResourceStrings.StringTable.GetString(9876), ResourceStrings.StringTable.GetString(9900), ResourceStrings.StringTable.GetString(11000))
                    MsgErr.Text = ResourceStrings.StringTable.GetString(11196)
                    tabSMSapplication.TabPages.Add(tbSendSMS)
                    tabSMSapplication.TabPages.Add(TbContinSms)
                    tabSMSapplication.TabPages.Add(TbContinSmsAkd)
                    lblConnectionStatus.Text = ResourceStrings.StringTable.GetString(11258) & SharedState.SmsGatewayUser
                    MainAqr.ModmCon.Text = ResourceStrings.StringTable.GetString(11258) & SharedState.SmsGatewayUser

                    BDisc.Text = ResourceStrings.StringTable.GetString(10526)
                    tabSMSapplication.SelectedTab = tbSendSMS
                Else
                    SharedState.ShowMessageDialog(_lastApiResult, False, False, ImageResources.BitmapResource39(), Color.Blue)
                End If
            Case ResourceStrings.StringTable.GetString(10526)
                ResetToDisconnected()
        End Select
    End Sub

    Private Sub ShowConnectionPanel(ByVal e As Object, ByVal m As System.EventArgs) Handles ModemSms.Click
        ' Provider string 9216 is the one value that ShowPanel maps to the modem caption 8442.
        Call ShowPanel(True, False, ConnectGroup, ResourceStrings.StringTable.GetString(9216))
    End Sub
    Private Sub ShowBulkSmsDefaults(ByVal e As Object, ByVal m As System.EventArgs) Handles bulksms.Click
        ' Fills the fields with defaults every time the panel opens, replacing anything typed
        ' earlier. CodSendTx.Text = 1 depends on implicit Integer-to-String conversion.
        Call ShowPanel(True, False, Gropbulksms, ResourceStrings.StringTable.GetString(11000))

        CompanySmsTx.Text = ResourceStrings.StringTable.GetString(11278)
        CodSendCb.Checked = True
        CodSendTx.Text = 1
        UrlSendSmsTx.Text = ResourceStrings.StringTable.GetString(11298)
        JsonCb.Checked = True
        StrContintTx.Text = ResourceStrings.StringTable.GetString(11372)
        encodTx.Text = ""
    End Sub
    Private Sub ShowManualSmsPanel(ByVal e As Object, ByVal m As System.EventArgs) Handles PrvBtn.Click
        ' Hides the status group and shows PnlShow with ContentGroup. The empty provider clears
        ' SmsProvider, and ShowPanel's else branch sets the caption to 5990.
        Call ShowPanel(False, True, ContentGroup, "")
    End Sub
    Private Sub UpdatePreviewButtonVisibility(ByVal e As Object, ByVal m As System.EventArgs) Handles BDisc.TextChanged
        ' The preview button is visible only while the caption is one of the two not-connected
        ' captions. The connected caption 10526 hides it.
        If BDisc.Text = ResourceStrings.StringTable.GetString(8442) Or BDisc.Text = ResourceStrings.StringTable.GetString(5990) Then
            PrvBtn.Visible = True
        Else
            PrvBtn.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' e and m set the visibility of the status group and PnlShow, o is the group to reveal, and s
    ''' is the provider. Both connection groups are hidden before o is shown, so only o of those two
    ''' stays visible; ContentGroup is never hidden here. s equal to 9216 gives the modem caption,
    ''' and any other value gives the gateway caption.
    ''' </summary>
    Private Sub ShowPanel(ByVal e As Boolean, ByVal m As Boolean, ByVal o As GroupBox, ByVal s As String)
        Try
            GropConnStatus.Visible = e
            PnlShow.Visible = m
            ConnectGroup.Visible = False
            Gropbulksms.Visible = False
            o.Visible = True
            _lastStatus = s
            SharedState.SmsProvider = s
            If s = ResourceStrings.StringTable.GetString(9216) Then
                BDisc.Text = ResourceStrings.StringTable.GetString(8442)
            Else
                BDisc.Text = ResourceStrings.StringTable.GetString(5990)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, Text)
        End Try
    End Sub

    Private Sub OnLinkOpenClicked(ByVal e As Object, ByVal m As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Hands the label's text to the shell, which opens it with its default handler.
        System.Diagnostics.Process.Start(LinkLabel2.Text)
    End Sub
End Class
