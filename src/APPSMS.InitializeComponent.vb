Partial Class APPSMS
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Me.btnSendSMS = New System.Windows.Forms.Button()
        Me.tabSMSapplication = New System.Windows.Forms.TabControl()
        Me.tbPortSettings = New System.Windows.Forms.TabPage()
        Me.Gropbulksms = New System.Windows.Forms.GroupBox()
        Me.MobilTx = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TblTx = New System.Windows.Forms.TableLayoutPanel()
        Me.StrContintTx = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.UrlSendSmsTx = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Pnl1 = New System.Windows.Forms.Panel()
        Me.FirstLabel = New System.Windows.Forms.Label()
        Me.SixthLabel = New System.Windows.Forms.Label()
        Me.SecondLabel = New System.Windows.Forms.Label()
        Me.FifthLabel = New System.Windows.Forms.Label()
        Me.ThirdLabel = New System.Windows.Forms.Label()
        Me.FourthLabel = New System.Windows.Forms.Label()
        Me.CompanySmsTx = New System.Windows.Forms.TextBox()
        Me.CodSendCb = New System.Windows.Forms.CheckBox()
        Me.JsonCb = New System.Windows.Forms.CheckBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.encodTx = New System.Windows.Forms.TextBox()
        Me.CodSendTx = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.PassSmsTx = New System.Windows.Forms.TextBox()
        Me.SenderSmsTx = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.UserSmsTx = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.PrvBtn = New System.Windows.Forms.Button()
        Me.ConnectGroup = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.EncodingTx = New System.Windows.Forms.TextBox()
        Me.WriteTimeOutTx = New System.Windows.Forms.TextBox()
        Me.ReadTimeOutTx = New System.Windows.Forms.TextBox()
        Me.cboParityBits = New System.Windows.Forms.ComboBox()
        Me.StopBitsCb = New System.Windows.Forms.ComboBox()
        Me.DataBitsCb = New System.Windows.Forms.ComboBox()
        Me.BaudRateCb = New System.Windows.Forms.ComboBox()
        Me.PortNameCb = New System.Windows.Forms.ComboBox()
        Me.label7 = New System.Windows.Forms.Label()
        Me.label6 = New System.Windows.Forms.Label()
        Me.label5 = New System.Windows.Forms.Label()
        Me.label4 = New System.Windows.Forms.Label()
        Me.label3 = New System.Windows.Forms.Label()
        Me.label2 = New System.Windows.Forms.Label()
        Me.label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.tbSendSMS = New System.Windows.Forms.TabPage()
        Me.gboSendSMS = New System.Windows.Forms.GroupBox()
        Me.ImportFile = New System.Windows.Forms.Button()
        Me.ButGrop = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.label8 = New System.Windows.Forms.Label()
        Me.label9 = New System.Windows.Forms.Label()
        Me.txtSIM = New System.Windows.Forms.TextBox()
        Me.txtMessage = New System.Windows.Forms.TextBox()
        Me.TbContinSms = New System.Windows.Forms.TabPage()
        Me.Butcopy = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.LstColm = New System.Windows.Forms.ListBox()
        Me.Butsav = New System.Windows.Forms.Button()
        Me.SmsContinTx = New System.Windows.Forms.TextBox()
        Me.TbContinSmsAkd = New System.Windows.Forms.TabPage()
        Me.ButcopyAkd = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.LstColmAkd = New System.Windows.Forms.ListBox()
        Me.ButsavAkd = New System.Windows.Forms.Button()
        Me.SmsContinAkdTx = New System.Windows.Forms.TextBox()
        Me.GropConnStatus = New System.Windows.Forms.GroupBox()
        Me.BDisc = New System.Windows.Forms.Button()
        Me.lblConnectionStatus = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.MsgErr = New System.Windows.Forms.ToolStripStatusLabel()
        Me.SetPollTimer(New System.Windows.Forms.Timer(Me._components))
        Me.SetTimeoutTimer(New System.Windows.Forms.Timer(Me._components))
        Me.SetSmsContextMenu(New System.Windows.Forms.ContextMenuStrip(Me._components))
        Me.TCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BCancl = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetRetryTimer(New System.Windows.Forms.Timer(Me._components))
        Me.PnlShow = New System.Windows.Forms.Panel()
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.bulksms = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.MopilyWs = New System.Windows.Forms.Button()
        Me.ModemSms = New System.Windows.Forms.Button()
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel()
        Me.tabSMSapplication.SuspendLayout()
        Me.tbPortSettings.SuspendLayout()
        Me.Gropbulksms.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TblTx.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Pnl1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.ConnectGroup.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbSendSMS.SuspendLayout()
        Me.gboSendSMS.SuspendLayout()
        Me.TbContinSms.SuspendLayout()
        Me.TbContinSmsAkd.SuspendLayout()
        Me.GropConnStatus.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.GetSmsContextMenu().SuspendLayout()
        Me.PnlShow.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnSendSMS
        '
        Me.btnSendSMS.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnSendSMS.BackColor = System.Drawing.SystemColors.HotTrack
        Me.btnSendSMS.Font = New System.Drawing.Font(My.Resources.FontEjarOne, 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnSendSMS.ForeColor = System.Drawing.Color.White
        Me.btnSendSMS.Location = New System.Drawing.Point(281, 360)
        Me.btnSendSMS.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.btnSendSMS.Name = "btnSendSMS"
        Me.btnSendSMS.Size = New System.Drawing.Size(123, 42)
        Me.btnSendSMS.TabIndex = 15
        Me.btnSendSMS.Text = "Send SMS"
        Me.btnSendSMS.UseVisualStyleBackColor = False
        '
        'tabSMSapplication
        '
        Me.tabSMSapplication.Controls.Add(Me.tbPortSettings)
        Me.tabSMSapplication.Controls.Add(Me.tbSendSMS)
        Me.tabSMSapplication.Controls.Add(Me.TbContinSms)
        Me.tabSMSapplication.Controls.Add(Me.TbContinSmsAkd)
        Me.tabSMSapplication.Location = New System.Drawing.Point(15, 14)
        Me.tabSMSapplication.Margin = New System.Windows.Forms.Padding(4)
        Me.tabSMSapplication.Name = "tabSMSapplication"
        Me.tabSMSapplication.RightToLeftLayout = True
        Me.tabSMSapplication.SelectedIndex = 0
        Me.tabSMSapplication.Size = New System.Drawing.Size(699, 464)
        Me.tabSMSapplication.TabIndex = 2
        '
        'tbPortSettings
        '
        Me.tbPortSettings.Controls.Add(Me.Gropbulksms)
        Me.tbPortSettings.Controls.Add(Me.PrvBtn)
        Me.tbPortSettings.Controls.Add(Me.ConnectGroup)
        Me.tbPortSettings.Location = New System.Drawing.Point(4, 27)
        Me.tbPortSettings.Margin = New System.Windows.Forms.Padding(4)
        Me.tbPortSettings.Name = "tbPortSettings"
        Me.tbPortSettings.Padding = New System.Windows.Forms.Padding(4)
        Me.tbPortSettings.Size = New System.Drawing.Size(691, 433)
        Me.tbPortSettings.TabIndex = 0
        Me.tbPortSettings.Text = ":"
        Me.tbPortSettings.UseVisualStyleBackColor = True
        '
        'Gropbulksms
        '
        Me.Gropbulksms.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Gropbulksms.Controls.Add(Me.MobilTx)
        Me.Gropbulksms.Controls.Add(Me.GroupBox1)
        Me.Gropbulksms.Controls.Add(Me.GroupBox2)
        Me.Gropbulksms.Controls.Add(Me.Label26)
        Me.Gropbulksms.Location = New System.Drawing.Point(29, 24)
        Me.Gropbulksms.Margin = New System.Windows.Forms.Padding(4)
        Me.Gropbulksms.Name = "Gropbulksms"
        Me.Gropbulksms.Padding = New System.Windows.Forms.Padding(4)
        Me.Gropbulksms.Size = New System.Drawing.Size(631, 404)
        Me.Gropbulksms.TabIndex = 38
        Me.Gropbulksms.TabStop = False
        Me.Gropbulksms.Text = "Bulk SMS Settings"
        Me.Gropbulksms.Visible = False
        '
        'MobilTx
        '
        Me.MobilTx.BackColor = System.Drawing.Color.White
        Me.MobilTx.Font = New System.Drawing.Font(My.Resources.FontEjarOne, 10.0!)
        Me.MobilTx.Location = New System.Drawing.Point(8, 360)
        Me.MobilTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MobilTx.MaxLength = 30
        Me.MobilTx.Name = "MobilTx"
        Me.MobilTx.Size = New System.Drawing.Size(205, 26)
        Me.MobilTx.TabIndex = 167
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupBox1.Controls.Add(Me.CompanySmsTx)
        Me.GroupBox1.Controls.Add(Me.CodSendCb)
        Me.GroupBox1.Controls.Add(Me.JsonCb)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.encodTx)
        Me.GroupBox1.Controls.Add(Me.CodSendTx)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 27)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox1.Size = New System.Drawing.Size(617, 232)
        Me.GroupBox1.TabIndex = 24
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Gateway Configuration"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TblTx, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Pnl1, 0, 2)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(5, 70)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(605, 126)
        Me.TableLayoutPanel1.TabIndex = 26
        '
        'TblTx
        '
        Me.TblTx.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TblTx.ColumnCount = 2
        Me.TblTx.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.20661!))
        Me.TblTx.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 84.79339!))
        Me.TblTx.Controls.Add(Me.StrContintTx, 1, 0)
        Me.TblTx.Controls.Add(Me.Label16, 0, 0)
        Me.TblTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TblTx.Location = New System.Drawing.Point(0, 30)
        Me.TblTx.Margin = New System.Windows.Forms.Padding(0)
        Me.TblTx.Name = "TblTx"
        Me.TblTx.RowCount = 1
        Me.TblTx.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TblTx.Size = New System.Drawing.Size(605, 68)
        Me.TblTx.TabIndex = 25
        Me.TblTx.Visible = False
        '
        'StrContintTx
        '
        Me.StrContintTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StrContintTx.Font = New System.Drawing.Font(My.Resources.FontEjarOne, 12.0!)
        Me.StrContintTx.Location = New System.Drawing.Point(2, 2)
        Me.StrContintTx.Margin = New System.Windows.Forms.Padding(2)
        Me.StrContintTx.Multiline = True
        Me.StrContintTx.Name = "StrContintTx"
        Me.StrContintTx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StrContintTx.Size = New System.Drawing.Size(510, 64)
        Me.StrContintTx.TabIndex = 25
        '
        'Label16
        '
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label16.Location = New System.Drawing.Point(516, 2)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(87, 64)
        Me.Label16.TabIndex = 18
        Me.Label16.Text = "Sending method Continuous"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.3719!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 84.6281!))
        Me.TableLayoutPanel2.Controls.Add(Me.UrlSendSmsTx, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label25, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(605, 30)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'UrlSendSmsTx
        '
        Me.UrlSendSmsTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UrlSendSmsTx.Font = New System.Drawing.Font(My.Resources.FontEjarOne, 12.0!)
        Me.UrlSendSmsTx.Location = New System.Drawing.Point(2, 2)
        Me.UrlSendSmsTx.Margin = New System.Windows.Forms.Padding(2)
        Me.UrlSendSmsTx.Multiline = True
        Me.UrlSendSmsTx.Name = "UrlSendSmsTx"
        Me.UrlSendSmsTx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UrlSendSmsTx.Size = New System.Drawing.Size(509, 26)
        Me.UrlSendSmsTx.TabIndex = 25
        '
        'Label25
        '
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label25.Location = New System.Drawing.Point(515, 2)
        Me.Label25.Margin = New System.Windows.Forms.Padding(2)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(88, 26)
        Me.Label25.TabIndex = 18
        Me.Label25.Text = "Send SMS URL"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pnl1
        '
        Me.Pnl1.AutoSize = True
        Me.Pnl1.Controls.Add(Me.FirstLabel)
        Me.Pnl1.Controls.Add(Me.SixthLabel)
        Me.Pnl1.Controls.Add(Me.SecondLabel)
        Me.Pnl1.Controls.Add(Me.FifthLabel)
        Me.Pnl1.Controls.Add(Me.ThirdLabel)
        Me.Pnl1.Controls.Add(Me.FourthLabel)
        Me.Pnl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pnl1.Location = New System.Drawing.Point(0, 98)
        Me.Pnl1.Margin = New System.Windows.Forms.Padding(0)
        Me.Pnl1.Name = "Pnl1"
        Me.Pnl1.Size = New System.Drawing.Size(605, 28)
        Me.Pnl1.TabIndex = 1
        '
        'FirstLabel
        '
        Me.FirstLabel.AutoSize = True
        Me.FirstLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FirstLabel.Font = New System.Drawing.Font(My.Resources.FontEjarOne, 10.0!, System.Drawing.FontStyle.Underline)
        Me.FirstLabel.ForeColor = System.Drawing.Color.Red
        Me.FirstLabel.Location = New System.Drawing.Point(2, 4)
        Me.FirstLabel.Name = "Lb1"
        Me.FirstLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FirstLabel.Size = New System.Drawing.Size(51, 19)
        Me.FirstLabel.TabIndex = 24
        Me.FirstLabel.Text = "Cancel"
        '
        'SixthLabel
        '
        Me.SixthLabel.AutoSize = True
        Me.SixthLabel.ForeColor = System.Drawing.Color.Blue
        Me.SixthLabel.Location = New System.Drawing.Point(338, 4)
        Me.SixthLabel.Name = "Lb6"
        Me.SixthLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SixthLabel.Size = New System.Drawing.Size(198, 19)
        Me.SixthLabel.TabIndex = 25
        Me.SixthLabel.Text = "Last Sending Method Interval SMS"
        '
        'SecondLabel
        '
        Me.SecondLabel.AutoSize = True
        Me.SecondLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SecondLabel.Font = New System.Drawing.Font(My.Resources.FontEjarOne, 10.0!, System.Drawing.FontStyle.Underline)
        Me.SecondLabel.ForeColor = System.Drawing.Color.Red
        Me.SecondLabel.Location = New System.Drawing.Point(57, 4)
        Me.SecondLabel.Name = "Lb2"
        Me.SecondLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SecondLabel.Size = New System.Drawing.Size(53, 19)
        Me.SecondLabel.TabIndex = 24
        Me.SecondLabel.Text = "Delete"
        '
        'FifthLabel
        '
        Me.FifthLabel.AutoSize = True
        Me.FifthLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FifthLabel.Font = New System.Drawing.Font(My.Resources.FontEjarOne, 10.0!, System.Drawing.FontStyle.Underline)
        Me.FifthLabel.ForeColor = System.Drawing.Color.Red
        Me.FifthLabel.Location = New System.Drawing.Point(252, 4)
        Me.FifthLabel.Name = "Lb5"
        Me.FifthLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FifthLabel.Size = New System.Drawing.Size(80, 19)
        Me.FifthLabel.TabIndex = 24
        Me.FifthLabel.Text = "Edit Msg SMS"
        '
        'ThirdLabel
        '
        Me.ThirdLabel.AutoSize = True
        Me.ThirdLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ThirdLabel.Font = New System.Drawing.Font(My.Resources.FontEjarOne, 10.0!, System.Drawing.FontStyle.Underline)
        Me.ThirdLabel.ForeColor = System.Drawing.Color.Red
        Me.ThirdLabel.Location = New System.Drawing.Point(115, 4)
        Me.ThirdLabel.Name = "Lb3"
        Me.ThirdLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ThirdLabel.Size = New System.Drawing.Size(67, 19)
        Me.ThirdLabel.TabIndex = 24
        Me.ThirdLabel.Text = "Credit PiC"
        '
        'FourthLabel
        '
        Me.FourthLabel.AutoSize = True
        Me.FourthLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FourthLabel.Font = New System.Drawing.Font(My.Resources.FontEjarOne, 10.0!, System.Drawing.FontStyle.Underline)
        Me.FourthLabel.ForeColor = System.Drawing.Color.Red
        Me.FourthLabel.Location = New System.Drawing.Point(185, 4)
        Me.FourthLabel.Name = "Lb4"
        Me.FourthLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FourthLabel.Size = New System.Drawing.Size(64, 19)
        Me.FourthLabel.TabIndex = 24
        Me.FourthLabel.Text = "Report Au"
        '
        'CompanySmsTx
        '
        Me.CompanySmsTx.Font = New System.Drawing.Font(My.Resources.FontEjarOne, 24.0!, System.Drawing.FontStyle.Bold)
        Me.CompanySmsTx.Location = New System.Drawing.Point(5, 20)
        Me.CompanySmsTx.Margin = New System.Windows.Forms.Padding(4)
        Me.CompanySmsTx.Name = "CompanySmsTx"
        Me.CompanySmsTx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CompanySmsTx.Size = New System.Drawing.Size(511, 47)
        Me.CompanySmsTx.TabIndex = 23
        Me.CompanySmsTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CodSendCb
        '
        Me.CodSendCb.AutoSize = True
        Me.CodSendCb.Checked = True
        Me.CodSendCb.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CodSendCb.Location = New System.Drawing.Point(393, 202)
        Me.CodSendCb.Name = "CodSendCb"
        Me.CodSendCb.Size = New System.Drawing.Size(142, 23)
        Me.CodSendCb.TabIndex = 22
        Me.CodSendCb.Text = "Configure Code SMS"
        Me.CodSendCb.UseVisualStyleBackColor = True
        '
        'JsonCb
        '
        Me.JsonCb.AutoSize = True
        Me.JsonCb.Location = New System.Drawing.Point(4, 202)
        Me.JsonCb.Name = "JsonCb"
        Me.JsonCb.Size = New System.Drawing.Size(131, 23)
        Me.JsonCb.TabIndex = 22
        Me.JsonCb.Text = "Send To URL Json"
        Me.JsonCb.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.Location = New System.Drawing.Point(515, 20)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(90, 47)
        Me.Label15.TabIndex = 18
        Me.Label15.Text = "Company Name"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'encodTx
        '
        Me.encodTx.Font = New System.Drawing.Font(My.Resources.FontEjarOne, 12.0!)
        Me.encodTx.Location = New System.Drawing.Point(138, 199)
        Me.encodTx.Margin = New System.Windows.Forms.Padding(4)
        Me.encodTx.Name = "encodTx"
        Me.encodTx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.encodTx.Size = New System.Drawing.Size(96, 27)
        Me.encodTx.TabIndex = 19
        Me.encodTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CodSendTx
        '
        Me.CodSendTx.Font = New System.Drawing.Font(My.Resources.FontEjarOne, 12.0!)
        Me.CodSendTx.Location = New System.Drawing.Point(287, 200)
        Me.CodSendTx.Margin = New System.Windows.Forms.Padding(4)
        Me.CodSendTx.Name = "CodSendTx"
        Me.CodSendTx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CodSendTx.Size = New System.Drawing.Size(103, 27)
        Me.CodSendTx.TabIndex = 19
        Me.CodSendTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label20.Location = New System.Drawing.Point(232, 204)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(53, 19)
        Me.Label20.TabIndex = 18
        Me.Label20.Text = "Code :"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.PassSmsTx)
        Me.GroupBox2.Controls.Add(Me.SenderSmsTx)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.UserSmsTx)
        Me.GroupBox2.Location = New System.Drawing.Point(227, 267)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox2.Size = New System.Drawing.Size(396, 125)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "SMS Gateway Configuration"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label17.Location = New System.Drawing.Point(270, 60)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(76, 19)
        Me.Label17.TabIndex = 20
        Me.Label17.Text = "Password :"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label19.Location = New System.Drawing.Point(270, 89)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(89, 19)
        Me.Label19.TabIndex = 20
        Me.Label19.Text = "Sender Code:"
        '
        'PassSmsTx
        '
        Me.PassSmsTx.Font = New System.Drawing.Font(My.Resources.FontEjarOne, 12.0!)
        Me.PassSmsTx.Location = New System.Drawing.Point(15, 55)
        Me.PassSmsTx.Margin = New System.Windows.Forms.Padding(4)
        Me.PassSmsTx.Name = "PassSmsTx"
        Me.PassSmsTx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PassSmsTx.Size = New System.Drawing.Size(252, 27)
        Me.PassSmsTx.TabIndex = 21
        Me.PassSmsTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PassSmsTx.UseSystemPasswordChar = True
        '
        'SenderSmsTx
        '
        Me.SenderSmsTx.Font = New System.Drawing.Font(My.Resources.FontEjarOne, 12.0!)
        Me.SenderSmsTx.Location = New System.Drawing.Point(15, 85)
        Me.SenderSmsTx.Margin = New System.Windows.Forms.Padding(4)
        Me.SenderSmsTx.Name = "SenderSmsTx"
        Me.SenderSmsTx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SenderSmsTx.Size = New System.Drawing.Size(252, 27)
        Me.SenderSmsTx.TabIndex = 21
        Me.SenderSmsTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.Location = New System.Drawing.Point(270, 29)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(105, 19)
        Me.Label18.TabIndex = 18
        Me.Label18.Text = "User Site Name :"
        '
        'UserSmsTx
        '
        Me.UserSmsTx.Font = New System.Drawing.Font(My.Resources.FontEjarOne, 12.0!)
        Me.UserSmsTx.Location = New System.Drawing.Point(15, 24)
        Me.UserSmsTx.Margin = New System.Windows.Forms.Padding(4)
        Me.UserSmsTx.Name = "UserSmsTx"
        Me.UserSmsTx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UserSmsTx.Size = New System.Drawing.Size(252, 27)
        Me.UserSmsTx.TabIndex = 19
        Me.UserSmsTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font(My.Resources.FontEjarOne, 9.0!)
        Me.Label26.Location = New System.Drawing.Point(2, 339)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(218, 17)
        Me.Label26.TabIndex = 168
        Me.Label26.Text = "Enter phone number for test (+201000000000)"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PrvBtn
        '
        Me.PrvBtn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PrvBtn.BackColor = System.Drawing.SystemColors.HotTrack
        Me.PrvBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PrvBtn.Font = New System.Drawing.Font(My.Resources.FontEjarOne, 10.0!, System.Drawing.FontStyle.Bold)
        Me.PrvBtn.ForeColor = System.Drawing.Color.White
        Me.PrvBtn.Image = Global.App.ImageAssets.ImageResources.BitmapResource58()
        Me.PrvBtn.Location = New System.Drawing.Point(652, -2)
        Me.PrvBtn.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.PrvBtn.Name = "PrvBtn"
        Me.PrvBtn.Size = New System.Drawing.Size(38, 23)
        Me.PrvBtn.TabIndex = 37
        Me.PrvBtn.UseVisualStyleBackColor = False
        '
        'ConnectGroup
        '
        Me.ConnectGroup.Controls.Add(Me.Label13)
        Me.ConnectGroup.Controls.Add(Me.EncodingTx)
        Me.ConnectGroup.Controls.Add(Me.WriteTimeOutTx)
        Me.ConnectGroup.Controls.Add(Me.ReadTimeOutTx)
        Me.ConnectGroup.Controls.Add(Me.cboParityBits)
        Me.ConnectGroup.Controls.Add(Me.StopBitsCb)
        Me.ConnectGroup.Controls.Add(Me.DataBitsCb)
        Me.ConnectGroup.Controls.Add(Me.BaudRateCb)
        Me.ConnectGroup.Controls.Add(Me.PortNameCb)
        Me.ConnectGroup.Controls.Add(Me.label7)
        Me.ConnectGroup.Controls.Add(Me.label6)
        Me.ConnectGroup.Controls.Add(Me.label5)
        Me.ConnectGroup.Controls.Add(Me.label4)
        Me.ConnectGroup.Controls.Add(Me.label3)
        Me.ConnectGroup.Controls.Add(Me.label2)
        Me.ConnectGroup.Controls.Add(Me.label1)
        Me.ConnectGroup.Controls.Add(Me.PictureBox1)
        Me.ConnectGroup.Location = New System.Drawing.Point(29, 21)
        Me.ConnectGroup.Margin = New System.Windows.Forms.Padding(4)
        Me.ConnectGroup.Name = "ConnectGroup"
        Me.ConnectGroup.Padding = New System.Windows.Forms.Padding(4)
        Me.ConnectGroup.Size = New System.Drawing.Size(625, 404)
        Me.ConnectGroup.TabIndex = 1
        Me.ConnectGroup.TabStop = False
        Me.ConnectGroup.Text = "Port Settings"
        Me.ConnectGroup.Visible = False
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Enabled = False
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(15, 320)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label13.Size = New System.Drawing.Size(80, 19)
        Me.Label13.TabIndex = 63
        Me.Label13.Text = "Encoding :"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EncodingTx
        '
        Me.EncodingTx.Location = New System.Drawing.Point(136, 314)
        Me.EncodingTx.Margin = New System.Windows.Forms.Padding(4)
        Me.EncodingTx.MaxLength = 50
        Me.EncodingTx.Name = "EncodingTx"
        Me.EncodingTx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EncodingTx.Size = New System.Drawing.Size(380, 26)
        Me.EncodingTx.TabIndex = 9
        '
        'WriteTimeOutTx
        '
        Me.WriteTimeOutTx.Location = New System.Drawing.Point(136, 280)
        Me.WriteTimeOutTx.Margin = New System.Windows.Forms.Padding(4)
        Me.WriteTimeOutTx.MaxLength = 5
        Me.WriteTimeOutTx.Name = "WriteTimeOutTx"
        Me.WriteTimeOutTx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WriteTimeOutTx.Size = New System.Drawing.Size(380, 26)
        Me.WriteTimeOutTx.TabIndex = 8
        Me.WriteTimeOutTx.Text = "300"
        '
        'ReadTimeOutTx
        '
        Me.ReadTimeOutTx.Location = New System.Drawing.Point(136, 244)
        Me.ReadTimeOutTx.Margin = New System.Windows.Forms.Padding(4)
        Me.ReadTimeOutTx.MaxLength = 5
        Me.ReadTimeOutTx.Name = "ReadTimeOutTx"
        Me.ReadTimeOutTx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ReadTimeOutTx.Size = New System.Drawing.Size(380, 26)
        Me.ReadTimeOutTx.TabIndex = 7
        Me.ReadTimeOutTx.Text = "300"
        '
        'cboParityBits
        '
        Me.cboParityBits.FormattingEnabled = True
        Me.cboParityBits.Items.AddRange(New Object() {"Mark", "None", "Odd"})
        Me.cboParityBits.Location = New System.Drawing.Point(136, 206)
        Me.cboParityBits.Margin = New System.Windows.Forms.Padding(4)
        Me.cboParityBits.Name = "cboParityBits"
        Me.cboParityBits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboParityBits.Size = New System.Drawing.Size(380, 26)
        Me.cboParityBits.TabIndex = 6
        Me.cboParityBits.Text = "Odd"
        '
        'StopBitsCb
        '
        Me.StopBitsCb.FormattingEnabled = True
        Me.StopBitsCb.Items.AddRange(New Object() {"One", "OnePointFive", "Two"})
        Me.StopBitsCb.Location = New System.Drawing.Point(136, 169)
        Me.StopBitsCb.Margin = New System.Windows.Forms.Padding(4)
        Me.StopBitsCb.Name = "StopBitsCb"
        Me.StopBitsCb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StopBitsCb.Size = New System.Drawing.Size(380, 26)
        Me.StopBitsCb.TabIndex = 5
        Me.StopBitsCb.Text = "One"
        '
        'DataBitsCb
        '
        Me.DataBitsCb.FormattingEnabled = True
        Me.DataBitsCb.Items.AddRange(New Object() {"6", "7", "8", "9"})
        Me.DataBitsCb.Location = New System.Drawing.Point(136, 132)
        Me.DataBitsCb.Margin = New System.Windows.Forms.Padding(4)
        Me.DataBitsCb.Name = "DataBitsCb"
        Me.DataBitsCb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DataBitsCb.Size = New System.Drawing.Size(380, 26)
        Me.DataBitsCb.TabIndex = 4
        Me.DataBitsCb.Text = "9"
        '
        'BaudRateCb
        '
        Me.BaudRateCb.FormattingEnabled = True
        Me.BaudRateCb.Items.AddRange(New Object() {"110", "300", "600", "1200", "2400", "4800", "9600", "14400", "19200", "28800", "38400", "56000", "57600"})
        Me.BaudRateCb.Location = New System.Drawing.Point(136, 93)
        Me.BaudRateCb.Margin = New System.Windows.Forms.Padding(4)
        Me.BaudRateCb.Name = "BaudRateCb"
        Me.BaudRateCb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BaudRateCb.Size = New System.Drawing.Size(380, 26)
        Me.BaudRateCb.TabIndex = 3
        Me.BaudRateCb.Text = "4800"
        '
        'PortNameCb
        '
        Me.PortNameCb.FormattingEnabled = True
        Me.PortNameCb.Location = New System.Drawing.Point(136, 55)
        Me.PortNameCb.Margin = New System.Windows.Forms.Padding(4)
        Me.PortNameCb.Name = "PortNameCb"
        Me.PortNameCb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PortNameCb.Size = New System.Drawing.Size(380, 26)
        Me.PortNameCb.TabIndex = 2
        Me.PortNameCb.Text = "COM4"
        '
        'label7
        '
        Me.label7.AutoSize = True
        Me.label7.Location = New System.Drawing.Point(15, 284)
        Me.label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(97, 19)
        Me.label7.TabIndex = 6
        Me.label7.Text = "Write Timeout :"
        '
        'label6
        '
        Me.label6.AutoSize = True
        Me.label6.Location = New System.Drawing.Point(15, 248)
        Me.label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(98, 19)
        Me.label6.TabIndex = 5
        Me.label6.Text = "Read Timeout :"
        '
        'label5
        '
        Me.label5.AutoSize = True
        Me.label5.Location = New System.Drawing.Point(15, 210)
        Me.label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(72, 19)
        Me.label5.TabIndex = 4
        Me.label5.Text = "Parity Bits :"
        '
        'label4
        '
        Me.label4.AutoSize = True
        Me.label4.Location = New System.Drawing.Point(15, 173)
        Me.label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(65, 19)
        Me.label4.TabIndex = 3
        Me.label4.Text = "Stop Bits :"
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Location = New System.Drawing.Point(13, 136)
        Me.label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(66, 19)
        Me.label3.TabIndex = 2
        Me.label3.Text = "Data Bits :"
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.Location = New System.Drawing.Point(15, 97)
        Me.label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(76, 19)
        Me.label2.TabIndex = 1
        Me.label2.Text = "Baud Rate :"
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Location = New System.Drawing.Point(15, 61)
        Me.label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(76, 19)
        Me.label1.TabIndex = 0
        Me.label1.Text = "Port Name :"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = Global.App.ImageAssets.ImageResources.BitmapResource18()
        Me.PictureBox1.Location = New System.Drawing.Point(523, 50)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 300)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 10
        Me.PictureBox1.TabStop = False
        '
        'tbSendSMS
        '
        Me.tbSendSMS.BackColor = System.Drawing.Color.White
        Me.tbSendSMS.Controls.Add(Me.gboSendSMS)
        Me.tbSendSMS.Location = New System.Drawing.Point(4, 27)
        Me.tbSendSMS.Margin = New System.Windows.Forms.Padding(4)
        Me.tbSendSMS.Name = "tbSendSMS"
        Me.tbSendSMS.Padding = New System.Windows.Forms.Padding(4)
        Me.tbSendSMS.Size = New System.Drawing.Size(691, 433)
        Me.tbSendSMS.TabIndex = 1
        Me.tbSendSMS.Text = "Send SMS"
        '
        'gboSendSMS
        '
        Me.gboSendSMS.Controls.Add(Me.ImportFile)
        Me.gboSendSMS.Controls.Add(Me.ButGrop)
        Me.gboSendSMS.Controls.Add(Me.btnSendSMS)
        Me.gboSendSMS.Controls.Add(Me.Label11)
        Me.gboSendSMS.Controls.Add(Me.label8)
        Me.gboSendSMS.Controls.Add(Me.label9)
        Me.gboSendSMS.Controls.Add(Me.txtSIM)
        Me.gboSendSMS.Controls.Add(Me.txtMessage)
        Me.gboSendSMS.Location = New System.Drawing.Point(27, 8)
        Me.gboSendSMS.Margin = New System.Windows.Forms.Padding(4)
        Me.gboSendSMS.Name = "gboSendSMS"
        Me.gboSendSMS.Padding = New System.Windows.Forms.Padding(4)
        Me.gboSendSMS.Size = New System.Drawing.Size(639, 403)
        Me.gboSendSMS.TabIndex = 12
        Me.gboSendSMS.TabStop = False
        Me.gboSendSMS.Text = "Send SMS"
        '
        'ImportFile
        '
        Me.ImportFile.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ImportFile.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ImportFile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ImportFile.Font = New System.Drawing.Font(My.Resources.FontEjarOne, 10.0!, System.Drawing.FontStyle.Bold)
        Me.ImportFile.ForeColor = System.Drawing.Color.White
        Me.ImportFile.Location = New System.Drawing.Point(3, -3)
        Me.ImportFile.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.ImportFile.Name = "ImportFile"
        Me.ImportFile.Size = New System.Drawing.Size(192, 32)
        Me.ImportFile.TabIndex = 47
        Me.ImportFile.Text = "Import Excel File"
        Me.ImportFile.UseVisualStyleBackColor = False
        Me.ImportFile.Visible = False
        '
        'ButGrop
        '
        Me.ButGrop.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ButGrop.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ButGrop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButGrop.Font = New System.Drawing.Font(My.Resources.FontEjarOne, 10.0!, System.Drawing.FontStyle.Bold)
        Me.ButGrop.ForeColor = System.Drawing.Color.White
        Me.ButGrop.Location = New System.Drawing.Point(195, -3)
        Me.ButGrop.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.ButGrop.Name = "ButGrop"
        Me.ButGrop.Size = New System.Drawing.Size(153, 32)
        Me.ButGrop.TabIndex = 46
        Me.ButGrop.Text = "Import Group"
        Me.ButGrop.UseVisualStyleBackColor = False
        Me.ButGrop.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(25, 366)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(13, 19)
        Me.Label11.TabIndex = 44
        Me.Label11.Text = ":"
        '
        'label8
        '
        Me.label8.AutoSize = True
        Me.label8.Location = New System.Drawing.Point(532, 132)
        Me.label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label8.Name = "label8"
        Me.label8.Size = New System.Drawing.Size(82, 19)
        Me.label8.TabIndex = 43
        Me.label8.Text = "Message:"
        '
        'label9
        '
        Me.label9.AutoSize = True
        Me.label9.Location = New System.Drawing.Point(537, 30)
        Me.label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label9.Name = "label9"
        Me.label9.Size = New System.Drawing.Size(77, 19)
        Me.label9.TabIndex = 42
        Me.label9.Text = "Reciever:"
        Me.label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSIM
        '
        Me.txtSIM.BackColor = System.Drawing.Color.SkyBlue
        Me.txtSIM.Location = New System.Drawing.Point(20, 53)
        Me.txtSIM.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSIM.Multiline = True
        Me.txtSIM.Name = "txtSIM"
        Me.txtSIM.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtSIM.Size = New System.Drawing.Size(597, 75)
        Me.txtSIM.TabIndex = 13
        '
        'txtMessage
        '
        Me.txtMessage.BackColor = System.Drawing.Color.SkyBlue
        Me.txtMessage.Location = New System.Drawing.Point(20, 155)
        Me.txtMessage.Margin = New System.Windows.Forms.Padding(4)
        Me.txtMessage.MaxLength = 2048
        Me.txtMessage.Multiline = True
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMessage.Size = New System.Drawing.Size(597, 200)
        Me.txtMessage.TabIndex = 14
        '
        'TbContinSms
        '
        Me.TbContinSms.Controls.Add(Me.Butcopy)
        Me.TbContinSms.Controls.Add(Me.Label12)
        Me.TbContinSms.Controls.Add(Me.Label10)
        Me.TbContinSms.Controls.Add(Me.LstColm)
        Me.TbContinSms.Controls.Add(Me.Butsav)
        Me.TbContinSms.Controls.Add(Me.SmsContinTx)
        Me.TbContinSms.Location = New System.Drawing.Point(4, 27)
        Me.TbContinSms.Margin = New System.Windows.Forms.Padding(4)
        Me.TbContinSms.Name = "TbContinSms"
        Me.TbContinSms.Padding = New System.Windows.Forms.Padding(4)
        Me.TbContinSms.Size = New System.Drawing.Size(691, 433)
        Me.TbContinSms.TabIndex = 2
        Me.TbContinSms.Text = "SMS Continuous"
        Me.TbContinSms.UseVisualStyleBackColor = True
        '
        'Butcopy
        '
        Me.Butcopy.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Butcopy.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Butcopy.Font = New System.Drawing.Font(My.Resources.FontEjarOne, 10.0!, System.Drawing.FontStyle.Bold)
        Me.Butcopy.ForeColor = System.Drawing.Color.White
        Me.Butcopy.Location = New System.Drawing.Point(49, 334)
        Me.Butcopy.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.Butcopy.Name = "Butcopy"
        Me.Butcopy.Size = New System.Drawing.Size(160, 42)
        Me.Butcopy.TabIndex = 46
        Me.Butcopy.Text = "Copy to clipboard"
        Me.Butcopy.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(141, 42)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(62, 19)
        Me.Label12.TabIndex = 45
        Me.Label12.Text = "Status :"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(553, 42)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 19)
        Me.Label10.TabIndex = 44
        Me.Label10.Text = "Message :"
        '
        'LstColm
        '
        Me.LstColm.Font = New System.Drawing.Font(My.Resources.FontEjarOne, 10.0!, System.Drawing.FontStyle.Bold)
        Me.LstColm.FormattingEnabled = True
        Me.LstColm.ItemHeight = 18
        Me.LstColm.Items.AddRange(New Object() {"Ejar Blue - آجر أزرق", "Bulk SMS - رسائل نصية جماعية", "App Push tone", "CyveLix", "Madares Qualalio", "JALLATO"})
        Me.LstColm.Location = New System.Drawing.Point(24, 65)
        Me.LstColm.Margin = New System.Windows.Forms.Padding(4)
        Me.LstColm.Name = "LstColm"
        Me.LstColm.Size = New System.Drawing.Size(185, 256)
        Me.LstColm.TabIndex = 19
        '
        'Butsav
        '
        Me.Butsav.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Butsav.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Butsav.Font = New System.Drawing.Font(My.Resources.FontEjarOne, 10.0!, System.Drawing.FontStyle.Bold)
        Me.Butsav.ForeColor = System.Drawing.Color.White
        Me.Butsav.Location = New System.Drawing.Point(514, 334)
        Me.Butsav.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.Butsav.Name = "Butsav"
        Me.Butsav.Size = New System.Drawing.Size(96, 42)
        Me.Butsav.TabIndex = 17
        Me.Butsav.Text = "Save Sms"
        Me.Butsav.UseVisualStyleBackColor = False
        '
        'SmsContinTx
        '
        Me.SmsContinTx.BackColor = System.Drawing.Color.SkyBlue
        Me.SmsContinTx.Font = New System.Drawing.Font(My.Resources.FontEjarOne, 10.0!)
        Me.SmsContinTx.Location = New System.Drawing.Point(227, 65)
        Me.SmsContinTx.Margin = New System.Windows.Forms.Padding(4)
        Me.SmsContinTx.MaxLength = 2048
        Me.SmsContinTx.Multiline = True
        Me.SmsContinTx.Name = "SmsContinTx"
        Me.SmsContinTx.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SmsContinTx.Size = New System.Drawing.Size(440, 256)
        Me.SmsContinTx.TabIndex = 16
        '
        'TbContinSmsAkd
        '
        Me.TbContinSmsAkd.Controls.Add(Me.ButcopyAkd)
        Me.TbContinSmsAkd.Controls.Add(Me.Label21)
        Me.TbContinSmsAkd.Controls.Add(Me.Label22)
        Me.TbContinSmsAkd.Controls.Add(Me.LstColmAkd)
        Me.TbContinSmsAkd.Controls.Add(Me.ButsavAkd)
        Me.TbContinSmsAkd.Controls.Add(Me.SmsContinAkdTx)
        Me.TbContinSmsAkd.Location = New System.Drawing.Point(4, 27)
        Me.TbContinSmsAkd.Margin = New System.Windows.Forms.Padding(4)
        Me.TbContinSmsAkd.Name = "TbContinSmsAkd"
        Me.TbContinSmsAkd.Padding = New System.Windows.Forms.Padding(4)
        Me.TbContinSmsAkd.Size = New System.Drawing.Size(691, 433)
        Me.TbContinSmsAkd.TabIndex = 3
        Me.TbContinSmsAkd.Text = "SMS Continuous Two"
        Me.TbContinSmsAkd.UseVisualStyleBackColor = True
        '
        'ButcopyAkd
        '
        Me.ButcopyAkd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ButcopyAkd.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ButcopyAkd.Font = New System.Drawing.Font(My.Resources.FontEjarOne, 10.0!, System.Drawing.FontStyle.Bold)
        Me.ButcopyAkd.ForeColor = System.Drawing.Color.White
        Me.ButcopyAkd.Location = New System.Drawing.Point(48, 330)
        Me.ButcopyAkd.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.ButcopyAkd.Name = "ButcopyAkd"
        Me.ButcopyAkd.Size = New System.Drawing.Size(160, 42)
        Me.ButcopyAkd.TabIndex = 52
        Me.ButcopyAkd.Text = "Copy to clipboard"
        Me.ButcopyAkd.UseVisualStyleBackColor = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(140, 40)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(62, 19)
        Me.Label21.TabIndex = 51
        Me.Label21.Text = "Status :"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(552, 40)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(100, 19)
        Me.Label22.TabIndex = 50
        Me.Label22.Text = "Message :"
        '
        'LstColmAkd
        '
        Me.LstColmAkd.Font = New System.Drawing.Font(My.Resources.FontEjarOne, 10.0!, System.Drawing.FontStyle.Bold)
        Me.LstColmAkd.FormattingEnabled = True
        Me.LstColmAkd.ItemHeight = 18
        Me.LstColmAkd.Items.AddRange(New Object() {"Ejar Blue - آجر أزرق", "Bulk SMS - رسائل نصية جماعية", "App Push tone", "Medical care Code", "Drarovan Company", "Dar QuameRa"})
        Me.LstColmAkd.Location = New System.Drawing.Point(23, 64)
        Me.LstColmAkd.Margin = New System.Windows.Forms.Padding(4)
        Me.LstColmAkd.Name = "LstColmAkd"
        Me.LstColmAkd.Size = New System.Drawing.Size(185, 256)
        Me.LstColmAkd.TabIndex = 49
        '
        'ButsavAkd
        '
        Me.ButsavAkd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ButsavAkd.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ButsavAkd.Font = New System.Drawing.Font(My.Resources.FontEjarOne, 10.0!, System.Drawing.FontStyle.Bold)
        Me.ButsavAkd.ForeColor = System.Drawing.Color.White
        Me.ButsavAkd.Location = New System.Drawing.Point(511, 330)
        Me.ButsavAkd.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.ButsavAkd.Name = "ButsavAkd"
        Me.ButsavAkd.Size = New System.Drawing.Size(96, 42)
        Me.ButsavAkd.TabIndex = 48
        Me.ButsavAkd.Text = "Save Sms"
        Me.ButsavAkd.UseVisualStyleBackColor = False
        '
        'SmsContinAkdTx
        '
        Me.SmsContinAkdTx.BackColor = System.Drawing.Color.SkyBlue
        Me.SmsContinAkdTx.Font = New System.Drawing.Font(My.Resources.FontEjarOne, 10.0!)
        Me.SmsContinAkdTx.Location = New System.Drawing.Point(225, 64)
        Me.SmsContinAkdTx.Margin = New System.Windows.Forms.Padding(4)
        Me.SmsContinAkdTx.MaxLength = 2048
        Me.SmsContinAkdTx.Multiline = True
        Me.SmsContinAkdTx.Name = "SmsContinAkdTx"
        Me.SmsContinAkdTx.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SmsContinAkdTx.Size = New System.Drawing.Size(440, 256)
        Me.SmsContinAkdTx.TabIndex = 47
        '
        'GropConnStatus
        '
        Me.GropConnStatus.BackColor = System.Drawing.Color.Transparent
        Me.GropConnStatus.Controls.Add(Me.BDisc)
        Me.GropConnStatus.Controls.Add(Me.lblConnectionStatus)
        Me.GropConnStatus.Location = New System.Drawing.Point(15, 481)
        Me.GropConnStatus.Margin = New System.Windows.Forms.Padding(4)
        Me.GropConnStatus.Name = "GropConnStatus"
        Me.GropConnStatus.Padding = New System.Windows.Forms.Padding(4)
        Me.GropConnStatus.Size = New System.Drawing.Size(699, 78)
        Me.GropConnStatus.TabIndex = 16
        Me.GropConnStatus.TabStop = False
        Me.GropConnStatus.Text = "Status"
        '
        'BDisc
        '
        Me.BDisc.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BDisc.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BDisc.Font = New System.Drawing.Font("Times New Roman", 14.0!)
        Me.BDisc.ForeColor = System.Drawing.Color.White
        Me.BDisc.Location = New System.Drawing.Point(35, 17)
        Me.BDisc.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.BDisc.Name = "BDisc"
        Me.BDisc.Size = New System.Drawing.Size(188, 51)
        Me.BDisc.TabIndex = 16
        Me.BDisc.Text = "Disconnect"
        Me.BDisc.UseVisualStyleBackColor = False
        '
        'lblConnectionStatus
        '
        Me.lblConnectionStatus.ForeColor = System.Drawing.Color.Red
        Me.lblConnectionStatus.Location = New System.Drawing.Point(221, 21)
        Me.lblConnectionStatus.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblConnectionStatus.Name = "lblConnectionStatus"
        Me.lblConnectionStatus.Size = New System.Drawing.Size(469, 51)
        Me.lblConnectionStatus.TabIndex = 36
        Me.lblConnectionStatus.Text = "Not Connected"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MsgErr})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 580)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(19, 0, 1, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(727, 22)
        Me.StatusStrip1.TabIndex = 43
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'MsgErr
        '
        Me.MsgErr.BackColor = System.Drawing.Color.Transparent
        Me.MsgErr.Font = New System.Drawing.Font(My.Resources.FontEjarOne, 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MsgErr.ForeColor = System.Drawing.Color.Blue
        Me.MsgErr.Name = "MsgErr"
        Me.MsgErr.Size = New System.Drawing.Size(19, 17)
        Me.MsgErr.Text = "   "
        '
        'Menu1
        '
        Me.GetSmsContextMenu().Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TCopy, Me.ToolStripMenuItem1, Me.BCancl})
        Me.GetSmsContextMenu().Name = "Menu1"
        Me.GetSmsContextMenu().RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GetSmsContextMenu().Size = New System.Drawing.Size(155, 54)
        '
        'TCopy
        '
        Me.TCopy.Name = "TCopy"
        Me.TCopy.Size = New System.Drawing.Size(154, 22)
        Me.TCopy.Text = "Copy to clipboard"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(151, 6)
        '
        'BCancl
        '
        Me.BCancl.Name = "BCancl"
        Me.BCancl.Size = New System.Drawing.Size(154, 22)
        Me.BCancl.Text = "إلغاء الامر"
        '
        'PnlShow
        '
        Me.PnlShow.BackColor = System.Drawing.Color.Transparent
        Me.PnlShow.Controls.Add(Me.LinkLabel5)
        Me.PnlShow.Controls.Add(Me.Button4)
        Me.PnlShow.Controls.Add(Me.Label14)
        Me.PnlShow.Controls.Add(Me.LinkLabel7)
        Me.PnlShow.Controls.Add(Me.Button1)
        Me.PnlShow.Controls.Add(Me.LinkLabel4)
        Me.PnlShow.Controls.Add(Me.LinkLabel3)
        Me.PnlShow.Controls.Add(Me.LinkLabel2)
        Me.PnlShow.Controls.Add(Me.bulksms)
        Me.PnlShow.Controls.Add(Me.Button2)
        Me.PnlShow.Controls.Add(Me.Button3)
        Me.PnlShow.Controls.Add(Me.MopilyWs)
        Me.PnlShow.Controls.Add(Me.ModemSms)
        Me.PnlShow.Location = New System.Drawing.Point(13, 7)
        Me.PnlShow.Margin = New System.Windows.Forms.Padding(4)
        Me.PnlShow.Name = "PnlShow"
        Me.PnlShow.Size = New System.Drawing.Size(700, 556)
        Me.PnlShow.TabIndex = 3
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.Location = New System.Drawing.Point(284, 213)
        Me.LinkLabel5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(136, 19)
        Me.LinkLabel5.TabIndex = 27
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "Bulk SMS - رسائل نصية"
        '
        'Button4
        '
        Me.Button4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button4.BackColor = System.Drawing.Color.White
        Me.Button4.Font = New System.Drawing.Font(My.Resources.FontEjarOne, 14.0!, System.Drawing.FontStyle.Bold)
        Me.Button4.ForeColor = System.Drawing.Color.Transparent
        Me.Button4.Image = Global.App.ImageAssets.ImageResources.BitmapResource50()
        Me.Button4.Location = New System.Drawing.Point(249, 141)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(205, 69)
        Me.Button4.TabIndex = 26
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Times New Roman", 16.0!)
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(40, 10)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(617, 32)
        Me.Label14.TabIndex = 19
        Me.Label14.Text = "Electronic marketing campaigns and mobile messaging CMS - Production Modem"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LinkLabel7
        '
        Me.LinkLabel7.AutoSize = True
        Me.LinkLabel7.Location = New System.Drawing.Point(284, 306)
        Me.LinkLabel7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(133, 19)
        Me.LinkLabel7.TabIndex = 25
        Me.LinkLabel7.TabStop = True
        Me.LinkLabel7.Text = "رسائل  SMS - الطبول"
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button1.BackColor = System.Drawing.Color.Black
        Me.Button1.Font = New System.Drawing.Font(My.Resources.FontEjarOne, 14.0!, System.Drawing.FontStyle.Bold)
        Me.Button1.ForeColor = System.Drawing.Color.Transparent
        Me.Button1.Image = Global.App.ImageAssets.ImageResources.BitmapResource69()
        Me.Button1.Location = New System.Drawing.Point(249, 235)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(205, 69)
        Me.Button1.TabIndex = 24
        Me.Button1.UseVisualStyleBackColor = False
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.Location = New System.Drawing.Point(80, 213)
        Me.LinkLabel4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(129, 19)
        Me.LinkLabel4.TabIndex = 22
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "مصنع مودم أوندا 4G"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(498, 306)
        Me.LinkLabel3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(116, 19)
        Me.LinkLabel3.TabIndex = 22
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "موبلي ويب mivobex"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(496, 212)
        Me.LinkLabel2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(121, 19)
        Me.LinkLabel2.TabIndex = 22
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "كيف استخدم الطابعة"
        '
        'bulksms
        '
        Me.bulksms.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.bulksms.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bulksms.Font = New System.Drawing.Font(My.Resources.FontEjarOne, 14.0!, System.Drawing.FontStyle.Bold)
        Me.bulksms.ForeColor = System.Drawing.Color.Transparent
        Me.bulksms.Image = Global.App.ImageAssets.ImageResources.BitmapResource11()
        Me.bulksms.Location = New System.Drawing.Point(458, 141)
        Me.bulksms.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.bulksms.Name = "bulksms"
        Me.bulksms.Size = New System.Drawing.Size(204, 69)
        Me.bulksms.TabIndex = 21
        Me.bulksms.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.Font = New System.Drawing.Font(My.Resources.FontEjarOne, 14.0!, System.Drawing.FontStyle.Bold)
        Me.Button2.ForeColor = System.Drawing.Color.Transparent
        Me.Button2.Image = Global.App.ImageAssets.ImageResources.BitmapResource54()
        Me.Button2.Location = New System.Drawing.Point(458, 235)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(205, 69)
        Me.Button2.TabIndex = 18
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button3.BackColor = System.Drawing.Color.White
        Me.Button3.Font = New System.Drawing.Font(My.Resources.FontEjarOne, 26.0!, System.Drawing.FontStyle.Bold)
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Location = New System.Drawing.Point(40, 235)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(205, 69)
        Me.Button3.TabIndex = 18
        Me.Button3.Text = "Busy "
        Me.Button3.UseVisualStyleBackColor = False
        '
        'MopilyWs
        '
        Me.MopilyWs.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MopilyWs.BackColor = System.Drawing.Color.White
        Me.MopilyWs.Font = New System.Drawing.Font(My.Resources.FontEjarOne, 14.0!, System.Drawing.FontStyle.Bold)
        Me.MopilyWs.ForeColor = System.Drawing.Color.Transparent
        Me.MopilyWs.Image = Global.App.ImageAssets.ImageResources.BitmapResource68()
        Me.MopilyWs.Location = New System.Drawing.Point(40, 141)
        Me.MopilyWs.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.MopilyWs.Name = "MopilyWs"
        Me.MopilyWs.Size = New System.Drawing.Size(205, 69)
        Me.MopilyWs.TabIndex = 18
        Me.MopilyWs.UseVisualStyleBackColor = False
        '
        'ModemSms
        '
        Me.ModemSms.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ModemSms.BackColor = System.Drawing.Color.Gainsboro
        Me.ModemSms.Font = New System.Drawing.Font(My.Resources.FontEjarOne, 14.0!, System.Drawing.FontStyle.Bold)
        Me.ModemSms.ForeColor = System.Drawing.Color.Blue
        Me.ModemSms.Image = Global.App.ImageAssets.ImageResources.BitmapResource53()
        Me.ModemSms.Location = New System.Drawing.Point(40, 46)
        Me.ModemSms.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.ModemSms.Name = "ModemSms"
        Me.ModemSms.Size = New System.Drawing.Size(621, 76)
        Me.ModemSms.TabIndex = 17
        Me.ModemSms.UseVisualStyleBackColor = False
        '
        'LinkLabel6
        '
        Me.LinkLabel6.AutoSize = True
        Me.LinkLabel6.Font = New System.Drawing.Font(My.Resources.FontEjarOne, 10.0!)
        Me.LinkLabel6.Location = New System.Drawing.Point(658, 582)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(46, 19)
        Me.LinkLabel6.TabIndex = 44
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = "English"
        '
        'APPSMS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(727, 602)
        Me.Controls.Add(Me.PnlShow)
        Me.Controls.Add(Me.LinkLabel6)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.GropConnStatus)
        Me.Controls.Add(Me.tabSMSapplication)
        Me.Font = New System.Drawing.Font(My.Resources.FontEjarOne, 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "APPSMS"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "SMS Application"
        Me.tabSMSapplication.ResumeLayout(False)
        Me.tbPortSettings.ResumeLayout(False)
        Me.Gropbulksms.ResumeLayout(False)
        Me.Gropbulksms.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TblTx.ResumeLayout(False)
        Me.TblTx.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.Pnl1.ResumeLayout(False)
        Me.Pnl1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ConnectGroup.ResumeLayout(False)
        Me.ConnectGroup.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbSendSMS.ResumeLayout(False)
        Me.gboSendSMS.ResumeLayout(False)
        Me.gboSendSMS.PerformLayout()
        Me.TbContinSms.ResumeLayout(False)
        Me.TbContinSms.PerformLayout()
        Me.TbContinSmsAkd.ResumeLayout(False)
        Me.TbContinSmsAkd.PerformLayout()
        Me.GropConnStatus.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.GetSmsContextMenu().ResumeLayout(False)
        Me.PnlShow.ResumeLayout(False)
        Me.PnlShow.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
