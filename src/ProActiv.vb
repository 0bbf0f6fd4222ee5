Imports App.ImageAssets
Imports App.Persistence

Public Class ProActiv
    ReadOnly DBClass As New ClssQyery_Net
    Private Sub ProActiv_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The business name is kept under the "OldVer" key, the same key the send button
            ' writes it to.
            ComNamATx.Text = SharedState.LocalIni.GetString("User DashBourd", "OldVer", "")
            MobilTx.Text = SharedState.LocalIni.GetString("User DashBourd", "Mobile", "")
            EmilTx.Text = SharedState.LocalIni.GetString("User DashBourd", "Email", "")
            AdresTx.Text = SharedState.LocalIni.GetString("User DashBourd", "Adres", "")
            ProgSerilTx.Text = SharedState.LocalIni.GetString("Activatin", "Key", "")
            ' Each box shows the same SharedState value that is sent with the request and matched
            ' by the duplicate lookup.
            MotherboardCom.Text = SharedState.ReceiptPrefix
            MotherboardNam.Text = SharedState.ActivationPartB
            MotherboardNo.Text = SharedState.ActivationPartA
            ProcessorNam.Text = SharedState.ActivationPartD
            ProcessorCom.Text = SharedState.ReportTitle
            ProcessorTyp.Text = SharedState.ReportFooter
            ProcessorNo.Text = SharedState.ActivationPartC
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Doubles single quotes so the value can sit inside a quoted SQL literal, e.g. O'Hara becomes
    ''' O''Hara.
    ''' </summary>
    Private Shared Function SqlText(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function

    ''' <summary>
    ''' Set by SendActivationRequest while the wait form runs; the click handler reads it after the
    ''' dialog closes. "OK" means the request was filed, and any other text is shown as the error.
    ''' </summary>
    Dim ResultMsg As String
    Private Sub SendActivationRequest()
        Try
            Dim EmilTxE As String
            ' A result below 1 counts as no existing row for this exact set of seven hardware
            ' values; otherwise a second request for the same machine is refused.
            Dim q As Integer = DBClass.RunScalarInt("Select * from com_inf_tbl Where " &
                                       "pcntrew='" & SqlText(SharedState.ReceiptPrefix) & "'  AND " &
                                       "driver='" & SqlText(SharedState.ActivationPartB) & "' AND " &
                                       "memmoryid='" & SqlText(SharedState.ActivationPartA) & "' AND " &
                                       "cpu='" & SqlText(SharedState.ActivationPartD) & "' AND " &
                                       "cpuid='" & SqlText(SharedState.ReportTitle) & "' AND " &
                                 "cputyp='" & SqlText(SharedState.ReportFooter) & "' AND " &
                                    "bios='" & SqlText(SharedState.ActivationPartC) & "'", True)
            If q < 1 Then

                EmilTxE = Replace(SharedState.ActivationPartA & SharedState.ActivationPartC & SharedState.ActivationPartB & SharedState.ActivationPartD, "", "")
                ' The new id is one above the largest id_cr among rows with Activ='0'.
                Dim n As Integer = DBClass.RunScalarInt("Select max(id_cr) from com_inf_tbl Where Activ='0'", True) + 1
                ResultMsg = DBClass.RunDml("Insert into com_inf_tbl values('" & SharedState.ToLongSafe(n, 0) & "', " &
                    "'" & SqlText(MobilTx.Text) & "','" & SqlText(ComNamATx.Text) & "','EEPRO-" & SqlText(MobilTx.Text) & "','" & SqlText(EmilTx.Text) & "','" &
                     SqlText(EmilTxE) & "','" & SqlText(SharedState.ReceiptPrefix) & "','" & SqlText(SharedState.ActivationPartB) & "','" & SqlText(SharedState.ActivationPartA) & "','" & SqlText(SharedState.ActivationPartD) & "','" &
                     SqlText(SharedState.ReportTitle) & "','" & SqlText(SharedState.ReportFooter) & "','" & SqlText(SharedState.ActivationPartC) & "') ",
                     True)
                ' The mobile number is stored locally even when the insert does not return "OK".
                SharedState.LocalIni.WriteString("User DashBourd", "Mobile", MobilTx.Text)
                If ResultMsg <> "OK" Then
                    Exit Sub
                End If

            Else
                ResultMsg = "كود الاجهزة موجود مسبقا"
                Exit Sub
            End If

        Catch ex As Exception
            ResultMsg = ex.Message
        End Try
    End Sub

    Private Sub But_Send_Server_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_Send_Server.Click
        Try
            ' After trimming, the name needs at least 4 characters and the phone at least 9; the
            ' e-mail is only checked for an "@".
            If Trim(ComNamATx.Text).Length < 4 Then
                SharedState.ShowMessageDialog("ادخل اسم العمل", False, False, ImageResources.BitmapResource39(), Color.Blue)
                ComNamATx.Focus()
                Exit Sub
            End If

            If Trim(MobilTx.Text).Length < 9 Then
                SharedState.ShowMessageDialog("أدخل رقم الهاتف", False, False, ImageResources.BitmapResource39(), Color.Blue)
                MobilTx.Focus()
                Exit Sub
            End If

            If Not Trim(EmilTx.Text).Contains("@") Then
                SharedState.ShowMessageDialog("البريد الالكتروني به مشكلة", False, False, ImageResources.BitmapResource39(), Color.Blue)
                EmilTx.Focus()
                Exit Sub
            End If

            ' Saved before sending so the entered details come back on the next load even if the
            ' request fails.
            SharedState.LocalIni.WriteString("User DashBourd", "OldVer", ComNamATx.Text)
            SharedState.LocalIni.WriteString("User DashBourd", "Mobile", MobilTx.Text)
            SharedState.LocalIni.WriteString("User DashBourd", "Email", EmilTx.Text)
            SharedState.LocalIni.WriteString("User DashBourd", "Adres", AdresTx.Text)

            ' Start wait form
            Using wat As New WaitForm(AddressOf SendActivationRequest)
                wat.ShowDialog(Me)
            End Using
            ' End wait form

            If ResultMsg = "OK" Then
                SharedState.ShowMessageDialog("تم تقديم الطلب بنجاح", False, False, ImageResources.BitmapResource24(), Color.Green)
            Else
                SharedState.ShowMessageDialog(ResultMsg, False, False, ImageResources.BitmapResource39(), Color.Blue)
                Exit Sub
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    Private Sub ImagMsg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImagMsg.Click
        Try
            ' Keys shorter than 25 trimmed characters are rejected without calling
            ' ValidateActivation.
            If Trim(ProgSerilTx.Text).Length < 25 Then
                SharedState.ShowMessageDialog("الرقم المعطي غير صحيح", False, False, ImageResources.BitmapResource39(), Color.Red)
                Exit Sub
            End If

            ' Blank lines are dropped and the cleaned text is written back, so only non-empty
            ' lines reach ValidateActivation.
            Dim TANSxQ As New List(Of String)
            For Each Line As String In ProgSerilTx.Lines
                If Line.Trim() <> "" Then
                    TANSxQ.Add(Line)
                End If
            Next
            ProgSerilTx.Lines = TANSxQ.ToArray()

            If SharedState.ValidateActivation(ProgSerilTx.Text) Then
                MainAqr.Activ_Lb.Text = "نسخة برو"
                MainAqr.Activ_Lb.BackColor = Color.Green
                SharedState.ShowMessageDialog("تم تفعيل البرنامج", False, False, ImageResources.BitmapResource24(), Color.Green)
            Else
                SharedState.ShowMessageDialog("مفتاح التفعيل غير صحيح", False, False, ImageResources.BitmapResource22(), Color.Red)
                ' A rejected key clears both the stored Key and CodConfig.
                SharedState.LocalIni.WriteString("Activatin", "Key", "")
                SharedState.LocalIni.WriteString("Activatin", "CodConfig", "")
            End If

        Catch ex As Exception
            Beep()
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            If Not TblCod.Visible Then
                TblCod.Visible = True
                ' Adds 90 pixels of height (390 to 480) to make room for the key panel.
                Me.ClientSize = New Size(525, 480)
            Else
                TblCod.Visible = False
                Me.ClientSize = New Size(525, 390)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    Private Sub ProActiv_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Alt+F2 opens Ptchsiting; if it returns OK the main window is closed.
        If e.KeyCode = Keys.F2 AndAlso e.Modifiers = Keys.Alt Then
            Dim pb As New Ptchsiting
            If pb.ShowDialog() = DialogResult.OK Then
                SharedState.ShowMessageDialog("تم تفعيل البرنامج بنجاح ستقوم بغلق البرنامج", False, False, ImageResources.BitmapResource39(), Color.Green)
                MainAqr.Close()
            End If
        End If
    End Sub

End Class
