' Backs the options form with four jobs: saving report page-setup choices, converting images to
' and from byte arrays, turning Enter into Tab, and drawing a QR code from two text boxes. Print
' settings go through the PagSetup dialog and are stored in LocalIni only when that dialog returns
' OK. The QR image is rebuilt on every text change of either box, and the bitmap it replaces is
' disposed.
Imports System.IO
Imports App.Persistence
Imports QRCoder

Partial Public Class OptionSys
    Inherits System.Windows.Forms.Form

    Private Sub SavePrintSettings(ByVal sender As Object, ByVal e As EventArgs) Handles ButPrinterReports.Click
        Try
            ' The literal "Default" selects the machine's default printer rather than a printer
            ' with that name.
            If PrintReportCB.Text = "Default" Then
                PagSetup.PrntNam_setup = SharedState.GetDefaultPrinterName()
            Else
                PagSetup.PrntNam_setup = PrintReportCB.Text
            End If
            ' PrintrTyp is the INI section for every write below, so these settings land under
            ' "Report" and readers must use the same key spellings.
            PagSetup.PrintrTyp = "Report"
            ' GroupBox4 is disabled only while the dialog is open for this caller and is
            ' re-enabled once it closes.
            PagSetup.GroupBox4.Enabled = False
            If PagSetup.ShowDialog() = Windows.Forms.DialogResult.OK Then
                SharedState.LocalIni.WriteString(
                                   PagSetup.PrintrTyp,
                                   "TopND",
                                   PagSetup.TopND.Value)

                SharedState.LocalIni.WriteString(
                                   PagSetup.PrintrTyp,
                                   "LeftND",
                                   PagSetup.LeftND.Value)

                SharedState.LocalIni.WriteString(
                                   PagSetup.PrintrTyp,
                                   "ReghtND",
                                   PagSetup.ReghtND.Value)

                SharedState.LocalIni.WriteString(
                                   PagSetup.PrintrTyp,
                                   "ButonND",
                                   PagSetup.ButonND.Value)

                ' CInt of a Boolean gives -1 for checked and 0 for unchecked, so this key stores
                ' -1 rather than 1 when checked.
                SharedState.LocalIni.WriteInteger(
                                   PagSetup.PrintrTyp,
                                   "HrozintlPag",
                                   CInt(PagSetup.HrozintlPag.Checked))

                SharedState.LocalIni.WriteInteger(
                                   PagSetup.PrintrTyp,
                                   "CopyAddND",
                                   PagSetup.CopyAddND.Value)

                ' The selected value is read as a string and converted with 0 given as the
                ' fallback argument before it is stored as an integer.
                SharedState.LocalIni.WriteInteger(
                                   PagSetup.PrintrTyp,
                                   "All_Papersurc_Setup",
                                   CInt(SharedState.ToLongSafe(CStr(PagSetup.PaperSourc.SelectedValue), 0)))

                SharedState.LocalIni.WriteInteger(
                                   PagSetup.PrintrTyp,
                                   "All_Papersiz_Setup",
                                   CInt(SharedState.ToLongSafe(CStr(PagSetup.PaperSizCB.SelectedValue), 0)))

                ' Both the paper source and size are stored as a value and as a list index, so
                ' either one can be used to restore the selection.
                SharedState.LocalIni.WriteInteger(
                                   PagSetup.PrintrTyp,
                                   "All_PaperSourcIndex",
                                   CInt(SharedState.ToLongSafe(CStr(PagSetup.PaperSourc.SelectedIndex), 0)))

                SharedState.LocalIni.WriteInteger(
                                   PagSetup.PrintrTyp,
                                   "PaperSizCBindex",
                                   CInt(SharedState.ToLongSafe(CStr(PagSetup.PaperSizCB.SelectedIndex), 0)))

                SharedState.LocalIni.WriteInteger(
                                   PagSetup.PrintrTyp,
                                   "All_PageSetup",
                                   CInt(CBool(PagSetup.PaperSizDeflt.Checked)))
            End If

            PagSetup.GroupBox4.Enabled = True

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Returns Nothing when the argument is not a Byte array or is not valid image data.
    ''' </summary>
    Private Function BytesToImage(ByVal e As Object) As Image
        Try
            Dim ImagArry() As Byte = CType(e, Byte())
            Using ms As New MemoryStream(ImagArry)
                Using img As Image = Image.FromStream(ms)
                    ' Copying into a new Bitmap frees the result from the stream, which GDI+ would
                    ' otherwise need kept open for the image's lifetime.
                    Return New Bitmap(img)
                End Using
            End Using
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Private Function ImageToBytes(ByVal e As Image) As Byte()
        Try
            Dim CellPoImagCnvr As ImageConverter = New ImageConverter()
            ' ImageConverter encodes the image into a byte array, which BytesToImage can read
            ' back; any failure yields Nothing.
            Dim AguPotImag() As Byte = CType(CellPoImagCnvr.ConvertTo(e, GetType(Byte())), Byte())
            Return AguPotImag
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Private Sub HandleFormKeyDown(ByVal e As Object, ByVal m As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        On Error Resume Next

        Select Case m.KeyCode

            Case Keys.Enter

                ' CurCbox keeps Enter for itself; every other control moves focus.
                If Not Me.ActiveControl.Name = CurCbox.Name Then

                    m.SuppressKeyPress = True
                    ' Suppressing the key press stops the Enter reaching the control, and the sent
                    ' Tab moves focus to the next control in tab order.
                    SendKeys.Send("{TAB}")

                End If

        End Select


        ' The equality test matches only when Alt is the sole modifier, so Ctrl+Alt+F1 does not
        ' show NoApptx.
        If (m.KeyCode = Keys.F1) AndAlso (m.Modifiers = Keys.Alt) Then

            NoApptx.Visible = True

        End If
    End Sub
    Private Sub GenerateQrCode(ByVal e As Object,
ByVal m As System.EventArgs
                          ) Handles QR_Tx.TextChanged, ComNamATx.TextChanged
        Try
            Dim qrtxtlbl As String = ""
            Dim ComLbltxt As String = ""
            Dim QRLblTxt As String = ""

            ' With both boxes filled, the label-prefixed parts are joined by a newline, for
            ' example ComNamAlb.Text & "X" & newline & QR_lb.Text & "Y"; with one filled, only
            ' that labelled part is used.
            If Trim(ComNamATx.Text).Length > 0 And Trim(QR_Tx.Text).Length > 0 Then
                qrtxtlbl = ComNamAlb.Text & Trim(ComNamATx.Text) & vbNewLine & QR_lb.Text & Trim(QR_Tx.Text)
            Else
                If Trim(ComNamATx.Text).Length > 0 Then
                    ComLbltxt = ComNamAlb.Text & Trim(ComNamATx.Text)
                End If
                If Trim(QR_Tx.Text).Length > 0 Then
                    QRLblTxt = QR_lb.Text & Trim(QR_Tx.Text)
                End If
                qrtxtlbl = ComLbltxt & QRLblTxt
            End If
            ' When both boxes are blank the text stays empty, and the else branch clears the
            ' picture instead of encoding an empty payload.
            If Trim(qrtxtlbl).Length > 0 Then
                Using qrGenerator As QRCodeGenerator = New QRCodeGenerator()
                    ' Error-correction level Q lets about a quarter of the symbol be damaged and
                    ' still decode.
                    Using qrCodeData As QRCodeData = qrGenerator.CreateQrCode(qrtxtlbl, QRCodeGenerator.ECCLevel.Q)
                        Using qrCode As QRCode = New QRCode(qrCodeData)
                            ' 20 is the pixel size of each QR module; the bitmap outlives the
                            ' Using blocks because the picture box now owns it.
                            Dim qrCodeImage As Bitmap = qrCode.GetGraphic(20)
                            Dim oldImage As Image = QR_Img.Image
                            QR_Img.Image = qrCodeImage
                            ' The old image is disposed only after the new one is assigned, so the
                            ' control never holds a disposed image.
                            If oldImage IsNot Nothing Then oldImage.Dispose()
                        End Using
                    End Using
                End Using
            Else
                Dim oldImage As Image = QR_Img.Image
                QR_Img.Image = Nothing
                If oldImage IsNot Nothing Then oldImage.Dispose()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub

End Class
