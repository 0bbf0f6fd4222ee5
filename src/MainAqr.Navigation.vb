' Hosts the navigation of the main window: the side-menu buttons open child forms, either embedded
' in the content panel through FormPnlFill or shown as modal dialogs. MainForm_Load runs the
' startup sequence: it captures the expanded menu width that the toggle and drop-down code compare
' against, may demand a key dialog, opens the configured start page, then calls EsharViow.
' EsharViow shows the alert panel from two database counts, each taken on a date offset from
' today. RunBackupCheck copies a data file into a backup folder when enough time has passed since
' the last stored backup date.
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports Microsoft.Reporting.WinForms
Imports System.IO
Imports System.Data.OleDb
Imports System.Drawing.Drawing2D
Imports App.Persistence

Partial Public Class MainAqr
    Inherits System.Windows.Forms.Form

#Region "Variable"

#End Region
#Region "Event"
    Private Sub ToggleMenuWidth(sender As Object, e As EventArgs) Handles btn_menu.Click
        ' Any width other than the one captured at load counts as collapsed, so a click toggles
        ' between that width and 48 pixels.
        If Pnl_menu.Width = _expandedMenuWidth Then
            Pnl_menu.Width = 48
        Else
            Pnl_menu.Width = _expandedMenuWidth
        End If
    End Sub

    Private Sub OpenAkdEgarForm(sender As Object, e As EventArgs) Handles AcceptButton.Click
        FormPnlFill(Of AkdEgar)()
    End Sub
    Private Sub OpenAqaratForm(sender As Object, e As EventArgs) Handles ButReport.Click
        FormPnlFill(Of Aqarat)()
    End Sub

    ''' <summary>
    ''' These reset handlers put the darkened button colour back to HotTrack when a drop-down
    ''' closes.
    ''' </summary>
    Private Sub ResetReportButtonColor(sender As Object, e As ToolStripDropDownClosedEventArgs)
        ButReport.BackColor = SystemColors.HotTrack
    End Sub
    Private Sub ResetStockButtonColor(sender As Object, e As ToolStripDropDownClosedEventArgs)
        BSand.BackColor = SystemColors.HotTrack
    End Sub

    ''' <summary>
    ''' The query text is two resource strings around a report-formatted date ExpiryDays from now,
    ''' with e appended. Any exception returns 0, which callers treat the same as having nothing to
    ''' show.
    ''' </summary>
    Private Function GetDofatCount(e As String) As Integer
        Try
            Return _queryRunner.GetInt(ResourceStrings.StringTable.GetString(69638) & SharedState.FormatDateForReport(CStr(Now.AddDays(SharedState.ExpiryDays))) & ResourceStrings.StringTable.GetString(41536) & e, False)
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Same pattern as GetDofatCount, but the date is ReminderDays from now.
    ''' </summary>
    Private Function GetAkdCount(e As String) As Integer
        Try
            Return _queryRunner.GetInt(ResourceStrings.StringTable.GetString(82534) & SharedState.FormatDateForReport(CStr(Now.AddDays(SharedState.ReminderDays))) & ResourceStrings.StringTable.GetString(41536) & e, False)
        Catch ex As Exception
            Return 0
        End Try
    End Function
    Public Sub EsharViow(Optional sond As Boolean = True)
        Try
            Dim Akd As Integer = GetAkdCount("")
            Dim Dof As Integer = GetDofatCount("")
            ' For Integer values, Nothing compares as zero, so the two-column layout (129-wide
            ' title, second date at x 142) applies only when both counts are nonzero. Otherwise
            ' the wide 268 layout is used.
            If Akd <> Nothing And Dof <> Nothing Then
                TitlAkd.Size = New Size(129, 37)
                DofDate.Location = New Point(142, 25)
            Else
                TitlAkd.Size = New Size(268, 37)
                DofDate.Location = New Point(5, 25)
            End If
            ' A count below one hides that section's date, title and panel. Each section's date
            ' label shows the same offset date that its count query used.
            If Akd < 1 Then
                AkdDateLabel.Visible = False
                TitlAkd.Visible = False
                AkdPanel.Visible = False
            Else
                AkdDateLabel.Visible = True
                TitlAkd.Visible = True
                AkdPanel.Visible = True
                AkdDateLabel.Text = ResourceStrings.StringTable.GetString(82656) & Now.AddDays(SharedState.ReminderDays).ToString(SharedState.ShortDateFormat)
                TitlAkd.Text = ResourceStrings.StringTable.GetString(82668) & Akd
                PnlEsharShow.Visible = True
            End If
            If Dof < 1 Then
                DofDate.Visible = False
                TitlDof.Visible = False
                DofPanel.Visible = False
            Else
                DofDate.Visible = True
                TitlDof.Visible = True
                DofPanel.Visible = True
                DofDate.Text = ResourceStrings.StringTable.GetString(82656) & Now.AddDays(SharedState.ExpiryDays).ToString(SharedState.ShortDateFormat)
                TitlDof.Text = ResourceStrings.StringTable.GetString(82704) & Dof
                PnlEsharShow.Visible = True
            End If
            ' This reads the panel's current visibility, which this method only ever turns on. The
            ' sound file path is the application folder joined with a resource string.
            If PnlEsharShow.Visible Then My.Computer.Audio.Play(My.Application.Info.DirectoryPath & ResourceStrings.StringTable.GetString(82742))
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, Me.Text)
        End Try
    End Sub
    '''<summary>Alert Demo</summary>
    Public Sub Alert(msg As String, Dat As String, type As AlertDof.enmType)
        Dim frm As New AlertDof
        frm.showAlert(msg, Dat, type)
    End Sub


#End Region

    Private Sub MainForm_Load(sender As Object, e As EventArgs)
        Try

            ' An INI value equal to the expected resource string marks the activation label green.
            If SharedState.LocalIni.GetString(ResourceStrings.StringTable.GetString(82766), ResourceStrings.StringTable.GetString(13268), "") = ResourceStrings.StringTable.GetString(82786) Then
                Activ_Lb.Text = ResourceStrings.StringTable.GetString(82796)
                Activ_Lb.BackColor = Color.Green
            End If
            Me.Text = Me.Text & ResourceStrings.StringTable.GetString(82832) & My.Application.Info.Version.ToString
            ' Must run before any menu toggle or drop-down, since both compare against this
            ' captured width.
            _expandedMenuWidth = Pnl_menu.Width
            My.Forms.StartForm.ShowDialog()
            ' When the query text matches, the Key dialog must return OK or the main form closes
            ' and loading stops.
            If _queryRunner.GetText(ResourceStrings.StringTable.GetString(82862), False) = ResourceStrings.StringTable.GetString(82976) Then
                If My.Forms.Key.ShowDialog() <> Windows.Forms.DialogResult.OK Then Me.Close() : Exit Sub
            End If
            ' A value of 0 opens the dashboard and 1 (also the default) opens home. Any other
            ' value clicks neither button.
            Select Case SharedState.LocalIni.GetInteger(ResourceStrings.StringTable.GetString(58362), ResourceStrings.StringTable.GetString(70272), 1)
                Case 0
                    ButDashbord.PerformClick()
                Case 1
                    ButHome.PerformClick()
            End Select
            EsharViow()
            ContextMenu.Renderer = New ToolStripProfessionalRenderer(New HotTrackCls)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, Me.Text)
            Me.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Keeps at most one embedded instance of each form type in PnlContenr. On Error Resume Next
    ''' skips any statement that throws rather than stopping the method.
    ''' </summary>
    Public Sub FormPnlFill(Of Forms As {Form, New})(Optional sortt As String = "")
        On Error Resume Next
        Dim Frm2 As Form = PnlContenr.Controls.OfType(Of Forms)().FirstOrDefault()
        If Frm2 Is Nothing Then
            Dim frm As Forms = New Forms()
            frm.TopLevel = False
            Frm2 = frm
            ' Centres the new form in the panel, e.g. a panel 800 wide and a form 500 wide gives x
            ' = 150. The Double result is converted to Integer for the Point.
            Frm2.Location = New Point((PnlContenr.Width - Frm2.Width) / 2, (PnlContenr.Height - Frm2.Height) / 2)
            Frm2.Anchor = Nothing
            Me.PnlContenr.Controls.Add(Frm2)
            ' The panel's Tag tracks the most recently created form. The form's Tag carries sortt,
            ' which is only applied on creation, not when an existing instance is reused.
            PnlContenr.Tag = Frm2
            Frm2.Tag = sortt
            Frm2.Show()
            Frm2.BringToFront()
        Else
            ' An existing instance is raised and restored from minimized instead of being
            ' recreated.
            Frm2.BringToFront()
            If Frm2.WindowState = FormWindowState.Minimized Then
                Frm2.WindowState = FormWindowState.Normal
            End If
        End If
    End Sub

    Private Sub OpenDofatForm(sender As Object, e As EventArgs) Handles ButDofat.Click
        FormPnlFill(Of DofatEgr)()
    End Sub
    Private Sub ResetDofatButtonColor(sender As Object, e As ToolStripDropDownClosedEventArgs)
        ButDofat.BackColor = SystemColors.HotTrack
    End Sub
    Private Sub ActivateOpenedForm(sender As Object, e As EventArgs)
        _openedForm.BringToFront()
        If _openedForm.WindowState = FormWindowState.Minimized Then
            _openedForm.WindowState = FormWindowState.Normal
        End If
    End Sub

    Private Sub HideAlertPanel(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles Clos2.LinkClicked
        PnlEsharShow.Visible = False
    End Sub
    Private Sub OpenDofatFromLink(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles TitlDof.LinkClicked
        ButDofat.PerformClick()
    End Sub

    Private Sub ShowOptionsDialog(sender As Object, e As EventArgs) Handles ButSting.Click
        My.Forms.OptionSys.ShowDialog()
    End Sub

    Private Sub OpenTelephoneLink(sender As Object, e As EventArgs) Handles TelephoneLabel.Click
        Process.Start(ResourceStrings.StringTable.GetString(82982))
    End Sub

    Private Sub OpenSupportPage(sender As Object, e As EventArgs) Handles Logo.Click
        Process.Start(ResourceStrings.StringTable.GetString(83038))
    End Sub

    Private Sub ShowProActivDialog(sender As Object, e As EventArgs) Handles ButKey.Click, Activ_Lb.Click
        Try
            My.Forms.ProActiv.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, Me.Text)
        End Try
    End Sub

#Region " Bab Sand"
    Private Sub ShowMenuDropdown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BSand.Click
        Try
            BSand.BackColor = SystemColors.ControlDarkDark
            If Pnl_menu.Width = _expandedMenuWidth Then
                ' When the menu is collapsed, the popup is shifted 132 pixels right of the menu's
                ' origin.
                ContextMenu.Show(BSand, Pnl_menu.Location)
            Else
                ContextMenu.Show(BSand, Pnl_menu.Location.X + 132, Pnl_menu.Location.Y)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, Me.Text)
        End Try
    End Sub

    Private Sub ShowSalesDialog(sender As Object, e As EventArgs) Handles SndKNew.Click
        Try
            Dim Frm As New RentalContractForm
            Frm.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, Me.Text)
        End Try
    End Sub
    Private Sub OpenSalesReportForm(sender As Object, e As EventArgs) Handles SndKFind.Click
        Try
            FormPnlFill(Of ContractsForm)()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, Me.Text)
        End Try
    End Sub

    Private Sub ShowStockDialog(sender As Object, e As EventArgs) Handles SndSNew.Click
        Try
            Dim Frm As New VoucherEntryForm
            Frm.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, Me.Text)
        End Try
    End Sub

    Private Sub OpenVoucherListForm(sender As Object, e As EventArgs) Handles SndSFind.Click
        Try
            FormPnlFill(Of MainForm)()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, Me.Text)
        End Try
    End Sub
#End Region

    Private Sub OpenStatementForm(sender As Object, e As EventArgs) Handles BStatMnt.Click
        Try
            FormPnlFill(Of StatMent)()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, Me.Text)
        End Try
    End Sub

    Private Sub OpenCustomerReportForm(sender As Object, e As EventArgs) Handles BCust.Click
        Try
            FormPnlFill(Of CustR)()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Maps the settings codes 0..3 to 1, 3, 7 and 30. Any other value is returned unchanged.
    ''' </summary>
    Private Function ToLicenseDays(e As Integer) As Integer
        Select Case e
            Case 0 : Return 1
            Case 1 : Return 3
            Case 2 : Return 7
            Case 3 : Return 30
        End Select
        Return e
    End Function

    Private Sub RunBackupCheck()
        Try
            Dim ShmalBakop As Integer = ToLicenseDays(SharedState.LocalIni.GetInteger(ResourceStrings.StringTable.GetString(83106), ResourceStrings.StringTable.GetString(83126), 0))
            ' A mapped value of 1 becomes 0, so setting code 0 makes the check due on every run,
            ' since any DateDiff result is at least 0 for a past date. For example, code 2 gives
            ' 7, and the copy happens once DateDiff reaches 7.
            If ShmalBakop = 1 Then ShmalBakop = 0
            ' If no last-backup date is stored, the default is 35 days before now.
            Dim LasBack As String = SharedState.LocalIni.GetString(ResourceStrings.StringTable.GetString(83106), ResourceStrings.StringTable.GetString(83140), Now.AddDays(-35).ToString(SharedState.ShortDateFormat))
            Dim SoursBac As String = SharedState.LocalIni.GetString(ResourceStrings.StringTable.GetString(83106), ResourceStrings.StringTable.GetString(83160), "")
            Dim DirectoryBac As String = SharedState.LocalIni.GetString(ResourceStrings.StringTable.GetString(58362), ResourceStrings.StringTable.GetString(83174), SharedState.AccessDbPath)
            ' The backup folder is used only when its path is longer than five characters. A
            ' missing folder is created first.
            If SoursBac.Length > 5 Then
                If Not Directory.Exists(SoursBac) Then
                    Directory.CreateDirectory(SoursBac)
                End If
                If DateDiff(ResourceStrings.StringTable.GetString(39290), CDate(LasBack), Now, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) >= ShmalBakop Then
                    ' The source file path is built by replacing one resource string inside the
                    ' configured directory setting with a name that includes the trimmed NoApp
                    ' setting.
                    Dim File1 As String = Replace(DirectoryBac, ResourceStrings.StringTable.GetString(83200), ResourceStrings.StringTable.GetString(83224) & Trim(My.Settings.NoApp) & ResourceStrings.StringTable.GetString(83240), 1, -1)
                    ' The destination name includes NoApp and a timestamp, and an existing file
                    ' with that name is overwritten.
                    System.IO.File.Copy(File1, SoursBac & ResourceStrings.StringTable.GetString(83252) & Trim(My.Settings.NoApp) & ResourceStrings.StringTable.GetString(5170) & Now.ToString(ResourceStrings.StringTable.GetString(83264)) & ResourceStrings.StringTable.GetString(83302), True)
                    ' The new date is written only after the copy succeeds. A failed copy jumps to
                    ' Catch and leaves the old date, so the backup stays due.
                    SharedState.LocalIni.WriteString(ResourceStrings.StringTable.GetString(83106), ResourceStrings.StringTable.GetString(83140), Now.ToString(SharedState.ShortDateFormat))
                End If
            End If
            ' On success _errorMessage is set to a resource string. On failure it holds the
            ' exception message instead.
            _errorMessage = ResourceStrings.StringTable.GetString(3558)
        Catch ex As Exception
            _errorMessage = ex.Message
        End Try
    End Sub
End Class
