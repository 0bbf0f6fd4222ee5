Imports System.Net.Mail
Imports App.ImageAssets
Imports App.Persistence
Public Class Key
    Private ReadOnly QUyObj As ClssQyery = New ClssQyery
    ''' <summary>
    ''' Holds the recovery address read in RestPassBt_LinkClicked. SendPasswords reads it, so it
    ''' must be set before the wait form starts.
    ''' </summary>
    Private PCEmail As String
    ''' <summary>
    ''' Holds the decrypted text that SendPasswords mails as the message body.
    ''' </summary>
    Private SB1 As String
    ''' <summary>
    ''' Carries the outcome text from SendPasswords, which runs inside WaitForm, back to
    ''' RestPassBt_LinkClicked. That handler shows it once the wait dialog has closed.
    ''' </summary>
    Private MailID As String

#Region "Method(s)"
    'Sndmail
    Private Function sndmail(ByVal PCEmE As String, ByVal Subj As String, ByVal SB As String, ByVal Bd As String) As Boolean
        ' Wraps Bd in a right-to-left HTML page with a single-cell table and sends it over SSL. It
        ' returns True only when Send completes, and False on any exception, so callers see
        ' success or failure and never an error.
        Try
            Dim Body As String = "<br /><html dir=rtl ><head><meta http-equiv=Content-Type content=""text/html; charset=utf-8""></head>"
            Body &= "<body dir='rtl' style=font-size:10.0Pt; font-family:'Segoe UI'>"
            Body &= "تفاصيل الرساله:<br/><center><table dir='rtl' cellpadding='3' border='1' cellspacing='1' style='font-size:7.5Pt; font-family:'Segoe UI'>"
            Body &= "<tbody>"
            Body &= "<tr><td>"
            Body &= "{0}"
            Body &= "</td></tr>"
            Body &= "</tbody></table></center><br/>"
            Body &= "<center>بريد الكتروني خاص بشركة تقنية المعلومات -نظام ايجار برو- 0512345678</center><br/>"
            Body &= "</body></html>"

            Body = Replace(Body, "كود اللـKey", SB)
            ' Bd goes into the table cell as raw HTML, so markup in it is rendered. Replace is
            ' used rather than String.Format, so other braces in the template would not matter.
            Body = Replace(Body, "{0}", Bd)

            Using NetSsl As New SmtpClient(Trim("smtp.mail.yahoo.com"), CInt(Trim("25"))) With {.Credentials = New System.Net.NetworkCredential(Trim("sender@mail.example"), Trim("SMTP_PASSWORD"))}
                Using gMail As New MailMessage With {.From = New MailAddress(Trim("sender@mail.example"), "EjarProInfo")}
                    gMail.To.Add(PCEmE)
                    gMail.Subject = Trim(Subj)
                    gMail.Body = Trim(Body)
                    ' Code page 65001 is UTF-8, matching the meta charset above, so the Arabic
                    ' subject and body text arrive intact.
                    gMail.BodyEncoding = System.Text.Encoding.GetEncoding(65001)
                    gMail.SubjectEncoding = System.Text.Encoding.GetEncoding(65001)
                    gMail.Priority = MailPriority.Normal
                    gMail.IsBodyHtml = True
                    NetSsl.EnableSsl = True
                    NetSsl.Send(gMail)
                    Return True
                End Using
            End Using
        Catch ex As Exception
            ' A bad address in PCEmE, an authentication error or a network error all end here as
            ' False.
            Return False
        End Try
    End Function
    'SendPasswords
    Private Sub SendPasswords()
        Try
            ' The query string has PCEmail spliced into it, and the result is passed through
            ' SharedState.DecryptText before it is mailed.
            SB1 = SharedState.DecryptText(QUyObj.GetText("-+%&8916#@-+/-#@%-+/-" & PCEmail & "-+/-#@%-+/--+/-71)-@%-%#7-:-%*--7+8-#/#+(6)-@-%#@@717#-+/-#@%-+/-#@%-+/--+/-&8-+%9-+-1-:-+%-071:+@@@+-+/-#@%-+/--+/-+@-/*804-+/%-.81-*8@-*%/4+919-909708-+/-80#@%-%#7-:-%*--7+8-#/#+(6)-+-%#@@717#)-+/-&8-+%98%@+--8*&-+/-%%&##+/--+/-/%-7)-8&+9)@-%11---+-//%+9&%)-)90())+0#1%8#/-+1-+7/7)-8/90%9&+)09+) *+-0+8%&)/-51)*))49...29-+/-8%-/))0&-@8@.", False), "")
            If sndmail(PCEmail, "كلمات السر", PCEmail, SB1) Then
                MailID = "تم ارسال الإيميل بنجاح" & vbCrLf & "برجاء فتح الإيميل وكتابة كلمات السر" & vbCrLf & " لتتمكن من فتح شاشة إدارة النسخ" & Mid(PCEmail, 1, 3) & "***@******" & Mid(PCEmail, PCEmail.IndexOf("@") + 1)
            Else
                MailID = "فشل ارسال الإيميل ......."
            End If
        Catch ex As Exception
            ' Errors from the query or from decryption put their message into MailID, so the
            ' caller still has something to show.
            Beep()
            MailID = ex.Message
        End Try
    End Sub
#End Region

    Private Sub NO_Button_Click(sender As Object, e As EventArgs) Handles NO_Button.Click
        ' Closes MainAqr, not just this dialog.
        MainAqr.Close()
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        ' CPw is the stored value as returned, not decrypted. The check below therefore encrypts
        ' the typed text and compares the two encrypted forms.
        Dim CPw As String = QUyObj.GetText("-+%&8916#@-+/-#@%-+/-01$:-3506-+/-#@%-+/--+/-71)-@%-%#7-:-%*--7+8-#/#+(6)-@-%#@@717#-+/-#@%-+/-#@%-+/--+/-&8-+%9-+-1-:-+%-071:+@@@+-+/-#@%-+/--+/-+@-/*804-+/%-.81-*8@-*%/4+919-909708-+/-80#@%-%#7-:-%*--7+8-#/#+(6)-+-%#@@717#)-+/-&8-+%98%@+--8*&-+/-%%&##+/--+/-/%-7)-8&+9)@-%11---+-//%+9&%)-)90())+0#1%8#/-+1-+7/7)-8/90%9&+)09+) *+-0+8%&)/-51)*))49...29-+/-8%-/))0&-@8@.", False)
        Dim OldPw As String = ""
        OldPw = SharedState.EncryptText(Me.PassWrdTx.Text, "")
        ' This is an exact string comparison. On a mismatch the dialog stays open and focus
        ' returns to the password box so the user can retry.
        If OldPw = CPw Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Else
            SharedState.ShowMessageDialog("كلمه السر غير صحيحه", False, False, ImageResources.BitmapResource39(), Drawing.Color.Blue)
            Me.PassWrdTx.Focus()
        End If
    End Sub

    Private Sub PassWrdTx_KeyDown(sender As Object, e As KeyEventArgs) Handles PassWrdTx.KeyDown
        Try
            Select Case e.KeyCode
                Case Keys.Enter
                    ' Pressing Enter runs the same check as clicking OK.
                    Me.OK_Button.PerformClick()
            End Select
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    Private Sub RestPassBt_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles RestPassBt.LinkClicked
        Try
            ' Clearing both fields stops a previous attempt's address or result from being reused
            ' if the lookup fails.
            MailID = ""
            PCEmail = ""
            PCEmail = QUyObj.GetText("-+%&8916#@-+/-#@%-+/-/))51-)+&8---&@)1/0%&+#+9-:/%*)-&*-5-:-)5/*+7)-@)--/)//%@-@-#/+&&*@+#70#-%@+-+*)0*)-*%@)%-##-%*+%#%%(-917..*8%7/+.).8.%-%@-7+@)--(-+81++8#%-#@+*-/-8!-!8)0-+//+*.+..**&--71./9+99)-#*%#--+*-8!116.529/7+ *)--%*-55*)7-.%++@1%-%/ )-+-#+%-+&/ )@%//%+7@.+%40@@*814+&7-5+89/9-3#--9#)88/949+/&#5#++*817##-@#-%*/)492-*%*851+ *)8606.%1@-1!&*# ..-+&.+)@%-099&9)%)+-88-+%91+  &*))-04-%#)+.%960)8295-.#.0**+*6)+5 ..-!.@5.)#6*)1---+#+)+/-.%*)-8*0++@@%+985&801%@#-*.@-* &&*)//+7#*/@--.@-*+8-5-*.+ *./)&9401@*+&8*5-11##0-75-%*%* +-!0-)./-&9-#->5967", False)
            ' If the stored value has no '@', the handler does nothing and shows no message.
            If PCEmail.Contains("@") Then
                SharedState.ShowMessageDialog("هل تريد إرسال كلمات السر الحاليه والافتراضيه للإيميل : " & Mid(PCEmail, 1, 3) & "***@******" & Mid(PCEmail, PCEmail.IndexOf("@") + 1), False, True, ImageResources.BitmapResource39(), Drawing.Color.Blue)
                ' The user's answer is read from DialogMsg.DialogResult after ShowMessageDialog
                ' returns.
                If DialogMsg.DialogResult = Windows.Forms.DialogResult.OK Then
                    Using wait As WaitForm = New WaitForm(AddressOf SendPasswords)
                        ' SendPasswords runs while this wait form is shown modally. MailID is only
                        ' read after ShowDialog returns.
                        wait.ShowDialog(Me)
                    End Using
                    SharedState.ShowMessageDialog(MailID, False, False, ImageResources.BitmapResource24(), Drawing.Color.Blue)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub
End Class
