Partial Public Class MainAqr
    Inherits System.Windows.Forms.Form

    'Creates every control and component that MainAqr.vb, MainAqr.Timers.vb and MainAqr.Designer.vb declare.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Me.ToolTip1 = New ToolTip(Me._components)
        Me.show_menu = New Timer(Me._components)
        Me.close_menu = New Timer(Me._components)
        Me.SalesFTimr = New Timer(Me._components)
        Me.Timer1 = New Timer(Me._components)
        Me.Timer3 = New Timer(Me._components)
        Me.RefreshTimer = New Timer(Me._components)
        Me.PollTimer = New Timer(Me._components)
        Me.ClockTimer = New Timer(Me._components)
        Me.StatusTimer = New Timer(Me._components)
        Me.SandCX = New ContextMenuStrip(Me._components)
        Me.ToolStripMenuItem5 = New ToolStripMenuItem()
        Me.SndKNew = New ToolStripMenuItem()
        Me.SndKFind = New ToolStripMenuItem()
        Me.ToolStripSeparator5 = New ToolStripSeparator()
        Me.ToolStripMenuItem31 = New ToolStripMenuItem()
        Me.SndSNew = New ToolStripMenuItem()
        Me.SndSFind = New ToolStripMenuItem()
        Me.ToolStripSeparator2 = New ToolStripSeparator()
        Me.Hrka = New ToolStripMenuItem()
        Me.StatusStrip1 = New StatusStrip()
        Me.Activ_Lb = New ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New ToolStripStatusLabel()
        Me.ModmCon = New ToolStripStatusLabel()
        Me.ButKey = New ToolStripStatusLabel()
        Me.ToolStripStatusLabel6 = New ToolStripStatusLabel()
        Me.ToolStripDropDownButton1 = New ToolStripDropDownButton()
        Me.editPass = New ToolStripMenuItem()
        Me.ToolStripSeparator1 = New ToolStripSeparator()
        Me.closPass = New ToolStripMenuItem()
        Me.ToolStripStatusLabel1 = New ToolStripStatusLabel()
        Me.TelephoneLabel = New ToolStripStatusLabel()
        Me.ButSms = New ToolStripStatusLabel()
        Me.Compact = New ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New ToolStripStatusLabel()
        Me.Pnl_menu = New Panel()
        Me.Panel2 = New Panel()
        Me.btn_menu = New PictureBox()
        Me.Logo = New PictureBox()
        Me.Panel1 = New Panel()
        Me.ButHome = New Button()
        Me.Panel11 = New Panel()
        Me.ButDashbord = New Button()
        Me.Panel4 = New Panel()
        Me.AcceptButton = New Button()
        Me.Panel5 = New Panel()
        Me.ButDofat = New Button()
        Me.Panel6 = New Panel()
        Me.ButReport = New Button()
        Me.Panel3 = New Panel()
        Me.BSand = New Button()
        Me.Panel9 = New Panel()
        Me.BStatMnt = New Button()
        Me.Panel10 = New Panel()
        Me.BCust = New Button()
        Me.Panel7 = New Panel()
        Me.ButSting = New Button()
        Me.Panel8 = New Panel()
        Me.Label1 = New Label()
        Me.emilLb = New LinkLabel()
        Me.TlWeb = New LinkLabel()
        Me.PnlContenr = New Panel()
        Me.PnlEsharShow = New Panel()
        Me.ViewPanel = New Panel()
        Me.Clos2 = New LinkLabel()
        Me.AkdDateLabel = New Label()
        Me.DofDate = New Label()
        Me.TitlAkd = New LinkLabel()
        Me.TitlDof = New LinkLabel()
        Me.TableLayoutPanel2 = New TableLayoutPanel()
        Me.AkdPanel = New TableLayoutPanel()
        Me.AkdSms = New Button()
        Me.AkdEmil = New Button()
        Me.DofPanel = New TableLayoutPanel()
        Me.DofSms = New Button()
        Me.DofEmil = New Button()
        Me.PnlSend = New Panel()
        Me.TableLayoutPanel1 = New TableLayoutPanel()
        Me.WaitSend = New PictureBox()
        Me.SendReslt = New Label()
        Me.SendSucesTx = New LinkLabel()
        Me.SendErrTx = New LinkLabel()
        Me.MessageLabel = New Label()
        Me.PictureBox2 = New PictureBox()
        Me.Clos1 = New LinkLabel()
        Me.Data = New LeaseDataSet()
        Me.FormTA = New OleDb.OleDbDataAdapter()
        Me.OleDbCommand17 = New OleDb.OleDbCommand()
        Me.OleDbCommand18 = New OleDb.OleDbCommand()
        Me.OleDbCommand19 = New OleDb.OleDbCommand()
        Me.OleDbCommand20 = New OleDb.OleDbCommand()
        Me.FormDataAdapter = New OleDb.OleDbDataAdapter()
        Me.Command17 = New OleDb.OleDbCommand()
        Me.Command18 = New OleDb.OleDbCommand()
        Me.Command19 = New OleDb.OleDbCommand()
        Me.Command20 = New OleDb.OleDbCommand()
        Me.SuspendLayout()
        '
        'SandCX: the receipts drop-down that BSand opens; the code shows it as ContextMenu
        '
        Me.SandCX.Items.AddRange(New ToolStripItem() {Me.ToolStripMenuItem5, Me.SndKNew, Me.SndKFind, Me.ToolStripSeparator5, Me.ToolStripMenuItem31, Me.SndSNew, Me.SndSFind, Me.ToolStripSeparator2, Me.Hrka})
        Me.SandCX.Name = "SandCX"
        Me.ContextMenu = Me.SandCX
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Text = "ToolStripMenuItem5"
        Me.SndKNew.Name = "SndKNew"
        Me.SndKNew.Text = "SndKNew"
        Me.SndKFind.Name = "SndKFind"
        Me.SndKFind.Text = "SndKFind"
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripMenuItem31.Name = "ToolStripMenuItem31"
        Me.ToolStripMenuItem31.Text = "ToolStripMenuItem31"
        Me.SndSNew.Name = "SndSNew"
        Me.SndSNew.Text = "SndSNew"
        Me.SndSFind.Name = "SndSFind"
        Me.SndSFind.Text = "SndSFind"
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.Hrka.Name = "Hrka"
        Me.Hrka.Text = "Hrka"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New ToolStripItem() {Me.Activ_Lb, Me.ToolStripStatusLabel5, Me.ToolStripStatusLabel2, Me.ModmCon, Me.ButKey, Me.ToolStripStatusLabel6, Me.ToolStripDropDownButton1, Me.ToolStripStatusLabel1, Me.TelephoneLabel, Me.ButSms, Me.Compact, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel4})
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.Activ_Lb.Name = "Activ_Lb"
        Me.Activ_Lb.Text = "Activ_Lb"
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ModmCon.Name = "ModmCon"
        Me.ModmCon.Text = "ModmCon"
        Me.ButKey.Name = "ButKey"
        Me.ButKey.Text = "ButKey"
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New ToolStripItem() {Me.editPass, Me.ToolStripSeparator1, Me.closPass})
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Text = "ToolStripDropDownButton1"
        Me.editPass.Name = "editPass"
        Me.editPass.Text = "editPass"
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.closPass.Name = "closPass"
        Me.closPass.Text = "closPass"
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.TelephoneLabel.Name = "TelephoneLabel"
        Me.TelephoneLabel.Text = "TelephoneLabel"
        Me.ButSms.Name = "ButSms"
        Me.ButSms.Text = "ButSms"
        Me.Compact.Name = "Compact"
        Me.Compact.Text = "Compact"
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        '
        'Pnl_menu: the side menu, a header (Panel2) and one panel per button, top to bottom
        '
        Me.Pnl_menu.Controls.AddRange(New Control() {Me.Panel8, Me.Panel7, Me.Panel10, Me.Panel9, Me.Panel3, Me.Panel6, Me.Panel5, Me.Panel4, Me.Panel11, Me.Panel1, Me.Panel2})
        Me.Pnl_menu.Dock = DockStyle.Left
        Me.Pnl_menu.Name = "Pnl_menu"
        Me.Pnl_menu.Width = 180
        Me.Panel2.Controls.Add(Me.Logo)
        Me.Panel2.Controls.Add(Me.btn_menu)
        Me.Panel2.Dock = DockStyle.Top
        Me.Panel2.Height = 60
        Me.Panel2.Name = "Panel2"
        Me.btn_menu.Dock = DockStyle.Left
        Me.btn_menu.Name = "btn_menu"
        Me.btn_menu.Width = 48
        Me.Logo.Dock = DockStyle.Fill
        Me.Logo.Name = "Logo"
        Me.Panel1.Controls.Add(Me.ButHome)
        Me.Panel1.Dock = DockStyle.Top
        Me.Panel1.Height = 40
        Me.Panel1.Name = "Panel1"
        Me.ButHome.Dock = DockStyle.Fill
        Me.ButHome.Name = "ButHome"
        Me.ButHome.Text = "ButHome"
        Me.ToolTip1.SetToolTip(Me.ButHome, "ButHome")
        Me.Panel11.Controls.Add(Me.ButDashbord)
        Me.Panel11.Dock = DockStyle.Top
        Me.Panel11.Height = 40
        Me.Panel11.Name = "Panel11"
        Me.ButDashbord.Dock = DockStyle.Fill
        Me.ButDashbord.Name = "ButDashbord"
        Me.ButDashbord.Text = "ButDashbord"
        Me.ToolTip1.SetToolTip(Me.ButDashbord, "ButDashbord")
        Me.Panel4.Controls.Add(Me.AcceptButton)
        Me.Panel4.Dock = DockStyle.Top
        Me.Panel4.Height = 40
        Me.Panel4.Name = "Panel4"
        Me.AcceptButton.Dock = DockStyle.Fill
        Me.AcceptButton.Name = "ButAkd"
        Me.AcceptButton.Text = "ButAkd"
        Me.ToolTip1.SetToolTip(Me.AcceptButton, "ButAkd")
        Me.Panel5.Controls.Add(Me.ButDofat)
        Me.Panel5.Dock = DockStyle.Top
        Me.Panel5.Height = 40
        Me.Panel5.Name = "Panel5"
        Me.ButDofat.Dock = DockStyle.Fill
        Me.ButDofat.Name = "ButDofat"
        Me.ButDofat.Text = "ButDofat"
        Me.ToolTip1.SetToolTip(Me.ButDofat, "ButDofat")
        Me.Panel6.Controls.Add(Me.ButReport)
        Me.Panel6.Dock = DockStyle.Top
        Me.Panel6.Height = 40
        Me.Panel6.Name = "Panel6"
        Me.ButReport.Dock = DockStyle.Fill
        Me.ButReport.Name = "ButReport"
        Me.ButReport.Text = "ButReport"
        Me.ToolTip1.SetToolTip(Me.ButReport, "ButReport")
        Me.Panel3.Controls.Add(Me.BSand)
        Me.Panel3.Dock = DockStyle.Top
        Me.Panel3.Height = 40
        Me.Panel3.Name = "Panel3"
        Me.BSand.Dock = DockStyle.Fill
        Me.BSand.Name = "BSand"
        Me.BSand.Text = "BSand"
        Me.ToolTip1.SetToolTip(Me.BSand, "BSand")
        Me.Panel9.Controls.Add(Me.BStatMnt)
        Me.Panel9.Dock = DockStyle.Top
        Me.Panel9.Height = 40
        Me.Panel9.Name = "Panel9"
        Me.BStatMnt.Dock = DockStyle.Fill
        Me.BStatMnt.Name = "BStatMnt"
        Me.BStatMnt.Text = "BStatMnt"
        Me.ToolTip1.SetToolTip(Me.BStatMnt, "BStatMnt")
        Me.Panel10.Controls.Add(Me.BCust)
        Me.Panel10.Dock = DockStyle.Top
        Me.Panel10.Height = 40
        Me.Panel10.Name = "Panel10"
        Me.BCust.Dock = DockStyle.Fill
        Me.BCust.Name = "BCust"
        Me.BCust.Text = "BCust"
        Me.ToolTip1.SetToolTip(Me.BCust, "BCust")
        Me.Panel7.Controls.Add(Me.ButSting)
        Me.Panel7.Dock = DockStyle.Top
        Me.Panel7.Height = 40
        Me.Panel7.Name = "Panel7"
        Me.ButSting.Dock = DockStyle.Fill
        Me.ButSting.Name = "ButSting"
        Me.ButSting.Text = "ButSting"
        Me.ToolTip1.SetToolTip(Me.ButSting, "ButSting")
        Me.Panel8.Controls.AddRange(New Control() {Me.TlWeb, Me.emilLb, Me.Label1})
        Me.Panel8.Dock = DockStyle.Bottom
        Me.Panel8.Height = 70
        Me.Panel8.Name = "Panel8"
        Me.Label1.Dock = DockStyle.Top
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Label1"
        Me.emilLb.Dock = DockStyle.Top
        Me.emilLb.Name = "emilLb"
        Me.emilLb.Text = "emilLb"
        Me.TlWeb.Dock = DockStyle.Top
        Me.TlWeb.Name = "TlWeb"
        Me.TlWeb.Text = "TlWeb"
        '
        'PnlContenr: FormPnlFill embeds the screens here
        '
        Me.PnlContenr.Dock = DockStyle.Fill
        Me.PnlContenr.Name = "PnlContenr"
        '
        'PnlEsharShow: the alert panel, shown by EsharViow over the bottom right corner
        '
        Me.PnlEsharShow.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        Me.PnlEsharShow.BorderStyle = BorderStyle.FixedSingle
        Me.PnlEsharShow.Controls.Add(Me.ViewPanel)
        Me.PnlEsharShow.Controls.Add(Me.PnlSend)
        Me.PnlEsharShow.Location = New Point(1010, 535)
        Me.PnlEsharShow.Name = "PnlEsharShow"
        Me.PnlEsharShow.Size = New Size(280, 125)
        Me.PnlEsharShow.Visible = False
        Me.ViewPanel.Controls.AddRange(New Control() {Me.Clos2, Me.AkdDateLabel, Me.DofDate, Me.TitlAkd, Me.TitlDof, Me.TableLayoutPanel2})
        Me.ViewPanel.Dock = DockStyle.Fill
        Me.ViewPanel.Name = "ViewPanel"
        Me.Clos2.AutoSize = True
        Me.Clos2.Location = New Point(235, 3)
        Me.Clos2.Name = "Clos2"
        Me.Clos2.Text = "Clos2"
        Me.AkdDateLabel.AutoSize = True
        Me.AkdDateLabel.Location = New Point(5, 25)
        Me.AkdDateLabel.Name = "AkdDateLabel"
        Me.DofDate.AutoSize = True
        Me.DofDate.Location = New Point(142, 25)
        Me.DofDate.Name = "DofDate"
        Me.TitlAkd.Location = New Point(5, 45)
        Me.TitlAkd.Name = "TitlAkd"
        Me.TitlAkd.Size = New Size(129, 37)
        Me.TitlDof.Location = New Point(142, 45)
        Me.TitlDof.Name = "TitlDof"
        Me.TitlDof.Size = New Size(129, 37)
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.AkdPanel, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.DofPanel, 1, 0)
        Me.TableLayoutPanel2.Dock = DockStyle.Bottom
        Me.TableLayoutPanel2.Height = 35
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.AkdPanel.ColumnCount = 2
        Me.AkdPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50.0!))
        Me.AkdPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50.0!))
        Me.AkdPanel.Controls.Add(Me.AkdSms, 0, 0)
        Me.AkdPanel.Controls.Add(Me.AkdEmil, 1, 0)
        Me.AkdPanel.Dock = DockStyle.Fill
        Me.AkdPanel.Name = "AkdPanel"
        Me.AkdSms.Dock = DockStyle.Fill
        Me.AkdSms.Name = "AkdSms"
        Me.AkdSms.Tag = ResourceStrings.StringTable.GetString(1202)
        Me.AkdSms.Text = "AkdSms"
        Me.AkdEmil.Dock = DockStyle.Fill
        Me.AkdEmil.Name = "AkdEmil"
        Me.AkdEmil.Tag = ResourceStrings.StringTable.GetString(1316)
        Me.AkdEmil.Text = "AkdEmil"
        Me.DofPanel.ColumnCount = 2
        Me.DofPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50.0!))
        Me.DofPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50.0!))
        Me.DofPanel.Controls.Add(Me.DofSms, 0, 0)
        Me.DofPanel.Controls.Add(Me.DofEmil, 1, 0)
        Me.DofPanel.Dock = DockStyle.Fill
        Me.DofPanel.Name = "DofPanel"
        Me.DofSms.Dock = DockStyle.Fill
        Me.DofSms.Name = "DofSms"
        Me.DofSms.Tag = "CustID"
        Me.DofSms.Text = "DofSms"
        Me.DofEmil.Dock = DockStyle.Fill
        Me.DofEmil.Name = "DofEmil"
        Me.DofEmil.Tag = "Cnamee"
        Me.DofEmil.Text = "DofEmil"
        Me.PnlSend.Controls.Add(Me.TableLayoutPanel1)
        Me.PnlSend.Dock = DockStyle.Fill
        Me.PnlSend.Name = "PnlSend"
        Me.PnlSend.Visible = False
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.AddRange(New Control() {Me.WaitSend, Me.SendReslt, Me.SendSucesTx, Me.SendErrTx, Me.MessageLabel, Me.PictureBox2, Me.Clos1})
        Me.TableLayoutPanel1.Dock = DockStyle.Fill
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.WaitSend.Name = "WaitSend"
        Me.WaitSend.Size = New Size(24, 24)
        Me.SendReslt.AutoSize = True
        Me.SendReslt.Name = "SendReslt"
        Me.SendSucesTx.AutoSize = True
        Me.SendSucesTx.Name = "SendSucesTx"
        Me.SendErrTx.AutoSize = True
        Me.SendErrTx.Name = "SendErrTx"
        Me.MessageLabel.AutoSize = True
        Me.MessageLabel.Name = "MessageLabel"
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New Size(24, 24)
        Me.Clos1.AutoSize = True
        Me.Clos1.Name = "Clos1"
        Me.Clos1.Text = "Clos1"
        '
        'FormTA and FormDataAdapter with their commands
        '
        Me.FormTA.DeleteCommand = Me.OleDbCommand17
        Me.FormTA.InsertCommand = Me.OleDbCommand18
        Me.FormTA.SelectCommand = Me.OleDbCommand19
        Me.FormTA.UpdateCommand = Me.OleDbCommand20
        Me.FormDataAdapter.DeleteCommand = Me.Command17
        Me.FormDataAdapter.InsertCommand = Me.Command18
        Me.FormDataAdapter.SelectCommand = Me.Command19
        Me.FormDataAdapter.UpdateCommand = Me.Command20
        '
        'MainAqr
        '
        Me.ClientSize = New Size(1300, 700)
        Me.Controls.Add(Me.PnlEsharShow)
        Me.Controls.Add(Me.PnlContenr)
        Me.Controls.Add(Me.Pnl_menu)
        Me.Controls.Add(Me.StatusStrip1)
        Me.KeyPreview = True
        Me.Name = "MainAqr"
        Me.Text = "MainAqr"
        AddHandler Me.Load, AddressOf Me.MainForm_Load
        AddHandler Me.FormClosing, AddressOf Me.HandleFormClosing
        AddHandler Me.KeyDown, AddressOf Me.OnHelpShortcutKeyDown
        AddHandler Me.RefreshTimer.Tick, AddressOf Me.RefreshSendStatus
        AddHandler Me.SandCX.Closed, AddressOf Me.ResetStockButtonColor
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Private Function GetRefreshTimer() As Timer
        Return RefreshTimer
    End Function
End Class
