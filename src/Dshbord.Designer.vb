Partial Class Dshbord
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim ChartArea5 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend5 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea6 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend6 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series6 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series7 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dshbord))
        Dim ChartArea7 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend7 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series8 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series9 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.MenuItemMain1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItemWindow1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItemDate1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetContextMenuA(New System.Windows.Forms.ContextMenuStrip(Me._components))
        Me.MenuItemDate15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItemMain3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItemMain6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItemYear1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.KeyboardLabel = New System.Windows.Forms.Label()
        Me.Totl_SL = New System.Windows.Forms.Label()
        Me.SurfaceLabel = New System.Windows.Forms.Label()
        Me.Retrn_SL = New System.Windows.Forms.Label()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuItemYy = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItemPmm = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItemMm = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItemPw = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItemWindow = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem30 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItemP1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem0 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetSecondContextMenu(New System.Windows.Forms.ContextMenuStrip(Me._components))
        Me.ResultDataLabel = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.ChartDof = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.SetBindingSource(New System.Windows.Forms.BindingSource(Me._components))
        Me.AqrData = New LeaseDataSet()
        Me.ChartHrka = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.SetBindingSource2(New System.Windows.Forms.BindingSource(Me._components))
        Me.ThsilEjar = New System.Windows.Forms.LinkLabel()
        Me.S_HrakaLB = New System.Windows.Forms.LinkLabel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Titl_S = New System.Windows.Forms.Label()
        Me.titlForm = New System.Windows.Forms.Label()
        Me.Titl_B = New System.Windows.Forms.Label()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.panl6 = New System.Windows.Forms.Panel()
        Me.barTitl = New System.Windows.Forms.TableLayoutPanel()
        Me.BFind = New System.Windows.Forms.Button()
        Me.DatTpMn = New System.Windows.Forms.DateTimePicker()
        Me.DatTpTo = New System.Windows.Forms.DateTimePicker()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ButClose = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel()
        Me.S_HrakaB = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Safy_SL = New System.Windows.Forms.Label()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Kbd_N = New System.Windows.Forms.Label()
        Me.Kbd_B = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Srf_N = New System.Windows.Forms.Label()
        Me.Srf_B = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Rsd_N = New System.Windows.Forms.Label()
        Me.Rsd_B = New System.Windows.Forms.Label()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.EjarLb = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.BeaLb = New System.Windows.Forms.Label()
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.EjarMLb = New System.Windows.Forms.Label()
        Me.EjarNLb = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.BeaMLb = New System.Windows.Forms.Label()
        Me.BeaNLb = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.NkdyCPB = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.BnkCPB = New System.Windows.Forms.Label()
        Me.ChartAmel = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.SetBindingSource3(New System.Windows.Forms.BindingSource(Me._components))
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.TlpHom = New System.Windows.Forms.TableLayoutPanel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GetContextMenuA().SuspendLayout()
        Me.GetSecondContextMenu().SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.ChartDof, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetBindingSource(), System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AqrData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartHrka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetBindingSource2(), System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.barTitl.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.TableLayoutPanel13.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        CType(Me.ChartAmel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetBindingSource3(), System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TlpHom.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuItemMain1
        '
        Me.MenuItemMain1.ForeColor = System.Drawing.Color.White
        Me.MenuItemMain1.Name = "TSMm1"
        Me.MenuItemMain1.Size = New System.Drawing.Size(102, 24)
        Me.MenuItemMain1.Text = "شهر سابق"
        '
        'MenuItemWindow1
        '
        Me.MenuItemWindow1.ForeColor = System.Drawing.Color.White
        Me.MenuItemWindow1.Name = "TSMw1"
        Me.MenuItemWindow1.Size = New System.Drawing.Size(102, 24)
        Me.MenuItemWindow1.Text = "اسبوع سابق"
        '
        'MenuItemDate1
        '
        Me.MenuItemDate1.ForeColor = System.Drawing.Color.White
        Me.MenuItemDate1.Name = "TSMd1"
        Me.MenuItemDate1.Size = New System.Drawing.Size(102, 24)
        Me.MenuItemDate1.Text = "يوم سابق"
        '
        'ContextMenuA
        '
        Me.GetContextMenuA().BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.GetContextMenuA().Font = New System.Drawing.Font("Changa ExtraLight", 10.0!)
        Me.GetContextMenuA().ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.GetContextMenuA().Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItemDate1, Me.MenuItemWindow1, Me.MenuItemDate15, Me.MenuItemMain1, Me.MenuItemMain3, Me.MenuItemMain6, Me.MenuItemYear1, Me.ToolStripSeparator4, Me.ToolStripMenuItem1})
        Me.GetContextMenuA().Name = "FiltDt"
        Me.GetContextMenuA().RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GetContextMenuA().ShowImageMargin = False
        Me.GetContextMenuA().Size = New System.Drawing.Size(103, 202)
        '
        'MenuItemDate15
        '
        Me.MenuItemDate15.ForeColor = System.Drawing.Color.White
        Me.MenuItemDate15.Name = "TSMd15"
        Me.MenuItemDate15.Size = New System.Drawing.Size(102, 24)
        Me.MenuItemDate15.Text = "15 يوم سابق"
        '
        'MenuItemMain3
        '
        Me.MenuItemMain3.ForeColor = System.Drawing.Color.White
        Me.MenuItemMain3.Name = "TSMm3"
        Me.MenuItemMain3.Size = New System.Drawing.Size(102, 24)
        Me.MenuItemMain3.Text = "3 شهور سابق"
        '
        'MenuItemMain6
        '
        Me.MenuItemMain6.ForeColor = System.Drawing.Color.White
        Me.MenuItemMain6.Name = "TSMm6"
        Me.MenuItemMain6.Size = New System.Drawing.Size(102, 24)
        Me.MenuItemMain6.Text = "6 شهور سابق"
        '
        'MenuItemYear1
        '
        Me.MenuItemYear1.ForeColor = System.Drawing.Color.White
        Me.MenuItemYear1.Name = "TSMy1"
        Me.MenuItemYear1.Size = New System.Drawing.Size(102, 24)
        Me.MenuItemYear1.Text = "سنة سابق"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(99, 6)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(102, 24)
        Me.ToolStripMenuItem1.Text = "مخصص"
        '
        'KeyboardLabel
        '
        Me.KeyboardLabel.BackColor = System.Drawing.Color.White
        Me.KeyboardLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KeyboardLabel.Font = New System.Drawing.Font("Changa ExtraLight", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardLabel.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.KeyboardLabel.Location = New System.Drawing.Point(396, 23)
        Me.KeyboardLabel.Margin = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.KeyboardLabel.Name = "Kbd_T"
        Me.KeyboardLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.KeyboardLabel.Size = New System.Drawing.Size(189, 30)
        Me.KeyboardLabel.TabIndex = 0
        Me.KeyboardLabel.Text = "0.0"
        Me.KeyboardLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Totl_SL
        '
        Me.Totl_SL.BackColor = System.Drawing.Color.White
        Me.Totl_SL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Totl_SL.Font = New System.Drawing.Font("Changa ExtraLight", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Totl_SL.ForeColor = System.Drawing.Color.DimGray
        Me.Totl_SL.Location = New System.Drawing.Point(396, 0)
        Me.Totl_SL.Margin = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.Totl_SL.Name = "Totl_SL"
        Me.Totl_SL.Size = New System.Drawing.Size(189, 23)
        Me.Totl_SL.TabIndex = 0
        Me.Totl_SL.Text = "الضريبة المحصلة"
        Me.Totl_SL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SurfaceLabel
        '
        Me.SurfaceLabel.BackColor = System.Drawing.Color.White
        Me.SurfaceLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SurfaceLabel.Font = New System.Drawing.Font("Changa ExtraLight", 18.0!, System.Drawing.FontStyle.Bold)
        Me.SurfaceLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SurfaceLabel.Location = New System.Drawing.Point(202, 23)
        Me.SurfaceLabel.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.SurfaceLabel.Name = "Srf_T"
        Me.SurfaceLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SurfaceLabel.Size = New System.Drawing.Size(184, 30)
        Me.SurfaceLabel.TabIndex = 0
        Me.SurfaceLabel.Text = "0.0"
        Me.SurfaceLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Retrn_SL
        '
        Me.Retrn_SL.BackColor = System.Drawing.Color.White
        Me.Retrn_SL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Retrn_SL.Font = New System.Drawing.Font("Changa ExtraLight", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Retrn_SL.ForeColor = System.Drawing.Color.DimGray
        Me.Retrn_SL.Location = New System.Drawing.Point(202, 0)
        Me.Retrn_SL.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Retrn_SL.Name = "Retrn_SL"
        Me.Retrn_SL.Size = New System.Drawing.Size(184, 23)
        Me.Retrn_SL.TabIndex = 0
        Me.Retrn_SL.Text = "الرصيد المسترد"
        Me.Retrn_SL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(280, 24)
        Me.ToolStripMenuItem4.Text = "مخصص"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(277, 6)
        '
        'MenuItemYy
        '
        Me.MenuItemYy.ForeColor = System.Drawing.Color.White
        Me.MenuItemYy.Name = "TSMyy"
        Me.MenuItemYy.Size = New System.Drawing.Size(280, 24)
        Me.MenuItemYy.Text = "عام حالي"
        '
        'MenuItemPmm
        '
        Me.MenuItemPmm.ForeColor = System.Drawing.Color.White
        Me.MenuItemPmm.Name = "TSMPmm"
        Me.MenuItemPmm.Size = New System.Drawing.Size(280, 24)
        Me.MenuItemPmm.Text = "شهر كامل سابق"
        '
        'MenuItemMm
        '
        Me.MenuItemMm.ForeColor = System.Drawing.Color.White
        Me.MenuItemMm.Name = "TSMmm"
        Me.MenuItemMm.Size = New System.Drawing.Size(280, 24)
        Me.MenuItemMm.Text = "شهر حالي"
        '
        'MenuItemPw
        '
        Me.MenuItemPw.ForeColor = System.Drawing.Color.White
        Me.MenuItemPw.Name = "TSMPw"
        Me.MenuItemPw.Size = New System.Drawing.Size(280, 24)
        Me.MenuItemPw.Text = "اسبوع كامل سابق"
        '
        'MenuItemWindow
        '
        Me.MenuItemWindow.ForeColor = System.Drawing.Color.White
        Me.MenuItemWindow.Name = "TSMw"
        Me.MenuItemWindow.Size = New System.Drawing.Size(280, 24)
        Me.MenuItemWindow.Text = "اسبوع سابق"
        '
        'MenuItem30
        '
        Me.MenuItem30.ForeColor = System.Drawing.Color.White
        Me.MenuItem30.Name = "TSM30"
        Me.MenuItem30.Size = New System.Drawing.Size(280, 24)
        Me.MenuItem30.Text = "30 يوم سابق"
        '
        'MenuItem14
        '
        Me.MenuItem14.ForeColor = System.Drawing.Color.White
        Me.MenuItem14.Name = "TSM14"
        Me.MenuItem14.Size = New System.Drawing.Size(280, 24)
        Me.MenuItem14.Text = "14 يوم سابق"
        '
        'MenuItem7
        '
        Me.MenuItem7.ForeColor = System.Drawing.Color.White
        Me.MenuItem7.Name = "TSM7"
        Me.MenuItem7.Size = New System.Drawing.Size(280, 24)
        Me.MenuItem7.Text = "7 ايام سابق"
        '
        'MenuItemP1
        '
        Me.MenuItemP1.ForeColor = System.Drawing.Color.White
        Me.MenuItemP1.Name = "TSMP1"
        Me.MenuItemP1.Size = New System.Drawing.Size(280, 24)
        Me.MenuItemP1.Text = "اليوم السابق"
        '
        'MenuItem0
        '
        Me.MenuItem0.ForeColor = System.Drawing.Color.White
        Me.MenuItem0.Name = "TSM0"
        Me.MenuItem0.Size = New System.Drawing.Size(280, 24)
        Me.MenuItem0.Text = "اليوم"
        '
        'SecondContextMenu
        '
        Me.GetSecondContextMenu().BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.GetSecondContextMenu().Font = New System.Drawing.Font("Changa ExtraLight", 10.0!)
        Me.GetSecondContextMenu().ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.GetSecondContextMenu().Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItem0, Me.MenuItemP1, Me.MenuItem7, Me.MenuItem14, Me.MenuItem30, Me.MenuItemWindow, Me.MenuItemPw, Me.MenuItemMm, Me.MenuItemPmm, Me.MenuItemYy, Me.ToolStripSeparator1, Me.ToolStripMenuItem4})
        Me.GetSecondContextMenu().Name = "FiltDt"
        Me.GetSecondContextMenu().RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GetSecondContextMenu().ShowImageMargin = False
        Me.GetSecondContextMenu().Size = New System.Drawing.Size(281, 274)
        '
        'ResultDataLabel
        '
        Me.ResultDataLabel.BackColor = System.Drawing.Color.White
        Me.ResultDataLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ResultDataLabel.Font = New System.Drawing.Font("Changa ExtraLight", 18.0!, System.Drawing.FontStyle.Bold)
        Me.ResultDataLabel.ForeColor = System.Drawing.Color.Teal
        Me.ResultDataLabel.Location = New System.Drawing.Point(5, 23)
        Me.ResultDataLabel.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.ResultDataLabel.Name = "Rsd_T"
        Me.ResultDataLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ResultDataLabel.Size = New System.Drawing.Size(187, 30)
        Me.ResultDataLabel.TabIndex = 0
        Me.ResultDataLabel.Text = "0.0"
        Me.ResultDataLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 66.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 34.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.ChartDof, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ChartHrka, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 187)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1103, 264)
        Me.TableLayoutPanel2.TabIndex = 2
        '
        'ChartDof
        '
        ChartArea5.AxisX.IsLabelAutoFit = False
        ChartArea5.AxisX.LabelStyle.Font = New System.Drawing.Font("Bahnschrift Condensed", 8.0!, System.Drawing.FontStyle.Bold)
        ChartArea5.AxisX.LabelStyle.Format = ""
        ChartArea5.AxisX.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea5.AxisX.MajorTickMark.LineColor = System.Drawing.Color.Gainsboro
        ChartArea5.AxisX.MinorTickMark.LineColor = System.Drawing.Color.Gainsboro
        ChartArea5.AxisY.LabelStyle.Format = "F0"
        ChartArea5.AxisY.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea5.Name = "ChartArea1"
        Me.ChartDof.ChartAreas.Add(ChartArea5)
        Me.ChartDof.DataSource = Me.GetBindingSource()
        Me.ChartDof.Dock = System.Windows.Forms.DockStyle.Fill
        Legend5.Name = "Legend1"
        Me.ChartDof.Legends.Add(Legend5)
        Me.ChartDof.Location = New System.Drawing.Point(7, 6)
        Me.ChartDof.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.ChartDof.Name = "ChartDof"
        Me.ChartDof.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Series5.ChartArea = "ChartArea1"
        Series5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pie
        Series5.Color = System.Drawing.Color.Teal
        Series5.IsValueShownAsLabel = True
        Series5.LabelBackColor = System.Drawing.Color.White
        Series5.LabelFormat = "F0"
        Series5.Legend = "Legend1"
        Series5.Name = "Series1"
        Series5.XValueMember = "bix_paymentdate"
        Series5.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.[Date]
        Series5.YValueMembers = "total"
        Series5.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Double
        Me.ChartDof.Series.Add(Series5)
        Me.ChartDof.Size = New System.Drawing.Size(362, 252)
        Me.ChartDof.TabIndex = 1
        Me.ChartDof.Text = "Chart2"
        '
        'BindingSource
        '
        Me.GetBindingSource().DataMember = "BI_DissclosedCash"
        Me.GetBindingSource().DataSource = Me.AqrData
        '
        'AqrData
        '
        Me.AqrData.DataSetName = "AQR_DS"
        Me.AqrData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ChartHrka
        '
        Me.ChartHrka.BorderSkin.BackColor = System.Drawing.Color.Empty
        Me.ChartHrka.BorderSkin.BorderColor = System.Drawing.Color.White
        ChartArea6.AxisX.IsLabelAutoFit = False
        ChartArea6.AxisX.LabelStyle.Font = New System.Drawing.Font("Bahnschrift Condensed", 8.0!, System.Drawing.FontStyle.Bold)
        ChartArea6.AxisX.LabelStyle.Format = "d-MM"
        ChartArea6.AxisX.MajorGrid.Enabled = False
        ChartArea6.AxisY.LabelStyle.Format = "F0"
        ChartArea6.AxisY.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea6.Name = "ChartArea1"
        Me.ChartHrka.ChartAreas.Add(ChartArea6)
        Me.ChartHrka.DataSource = Me.GetBindingSource2()
        Me.ChartHrka.Dock = System.Windows.Forms.DockStyle.Fill
        Legend6.Alignment = System.Drawing.StringAlignment.Far
        Legend6.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        Legend6.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend6.Font = New System.Drawing.Font("Changa ExtraLight", 10.0!)
        Legend6.IsDockedInsideChartArea = False
        Legend6.IsTextAutoFit = False
        Legend6.Name = "Legend1"
        Me.ChartHrka.Legends.Add(Legend6)
        Me.ChartHrka.Location = New System.Drawing.Point(379, 3)
        Me.ChartHrka.Name = "ChartHrka"
        Me.ChartHrka.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Series6.ChartArea = "ChartArea1"
        Series6.Color = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(65, Byte), Integer))
        Series6.IsValueShownAsLabel = True
        Series6.LabelFormat = "F0"
        Series6.Legend = "Legend1"
        Series6.Name = "COLLECTED"
        Series6.XValueMember = "bix_paymentdate"
        Series6.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.[Date]
        Series6.YValueMembers = "total"
        Series6.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Double
        Series7.ChartArea = "ChartArea1"
        Series7.Font = New System.Drawing.Font("Changa ExtraLight", 9.75!)
        Series7.IsValueShownAsLabel = True
        Series7.LabelFormat = "F0"
        Series7.Legend = "Legend1"
        Series7.Name = "ENDED"
        Series7.XValueMember = "bix_paymentdate"
        Series7.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.[Date]
        Series7.YValueMembers = "rentale"
        Series7.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Double
        Me.ChartHrka.Series.Add(Series6)
        Me.ChartHrka.Series.Add(Series7)
        Me.ChartHrka.Size = New System.Drawing.Size(721, 258)
        Me.ChartHrka.TabIndex = 2
        Me.ChartHrka.Text = "Chart2"
        '
        'BindingSource2
        '
        Me.GetBindingSource2().DataMember = "BI_Rentrtns"
        Me.GetBindingSource2().DataSource = Me.AqrData
        '
        'ThsilEjar
        '
        Me.ThsilEjar.BackColor = System.Drawing.Color.White
        Me.ThsilEjar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ThsilEjar.Font = New System.Drawing.Font("Changa ExtraLight", 9.0!)
        Me.ThsilEjar.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.ThsilEjar.Location = New System.Drawing.Point(1, 1)
        Me.ThsilEjar.Margin = New System.Windows.Forms.Padding(1)
        Me.ThsilEjar.Name = "ThsilEjar"
        Me.ThsilEjar.Size = New System.Drawing.Size(350, 24)
        Me.ThsilEjar.TabIndex = 3
        Me.ThsilEjar.TabStop = True
        Me.ThsilEjar.Text = "عدد عقود إيجار اصدرت بنجاح"
        Me.ThsilEjar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S_HrakaLB
        '
        Me.S_HrakaLB.BackColor = System.Drawing.Color.White
        Me.S_HrakaLB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.S_HrakaLB.Font = New System.Drawing.Font("Changa ExtraLight", 10.0!)
        Me.S_HrakaLB.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.S_HrakaLB.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.S_HrakaLB.LinkColor = System.Drawing.Color.Blue
        Me.S_HrakaLB.Location = New System.Drawing.Point(380, 1)
        Me.S_HrakaLB.Margin = New System.Windows.Forms.Padding(1, 1, 3, 1)
        Me.S_HrakaLB.Name = "S_HrakaLB"
        Me.S_HrakaLB.Size = New System.Drawing.Size(697, 24)
        Me.S_HrakaLB.TabIndex = 3
        Me.S_HrakaLB.TabStop = True
        Me.S_HrakaLB.Text = "سجل حركات (319)"
        Me.S_HrakaLB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button3
        '
        Me.Button3.AutoSize = True
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(279, 6)
        Me.Button3.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(6, 14)
        Me.Button3.TabIndex = 103
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Titl_S
        '
        Me.Titl_S.BackColor = System.Drawing.Color.White
        Me.Titl_S.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Titl_S.Font = New System.Drawing.Font("Changa ExtraLight", 9.0!)
        Me.Titl_S.ForeColor = System.Drawing.Color.Black
        Me.Titl_S.Location = New System.Drawing.Point(520, 0)
        Me.Titl_S.Margin = New System.Windows.Forms.Padding(0, 0, 8, 0)
        Me.Titl_S.Name = "Titl_S"
        Me.Titl_S.Size = New System.Drawing.Size(558, 26)
        Me.Titl_S.TabIndex = 104
        Me.Titl_S.Text = "Vous pouvez selectionner un mois ou agence pour resultas precis , en Cliquant sur " &
    "l'icone"
        Me.Titl_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'titlForm
        '
        Me.titlForm.Font = New System.Drawing.Font("Changa ExtraLight", 12.0!, System.Drawing.FontStyle.Bold)
        Me.titlForm.Location = New System.Drawing.Point(879, 0)
        Me.titlForm.Name = "titlForm"
        Me.titlForm.Size = New System.Drawing.Size(200, 33)
        Me.titlForm.TabIndex = 0
        Me.titlForm.Text = "لوحة القيادة"
        Me.titlForm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Titl_B
        '
        Me.Titl_B.Font = New System.Drawing.Font("Changa ExtraLight", 10.0!)
        Me.Titl_B.ForeColor = System.Drawing.Color.Black
        Me.Titl_B.Location = New System.Drawing.Point(3, 0)
        Me.Titl_B.Name = "Titl_B"
        Me.Titl_B.Size = New System.Drawing.Size(261, 26)
        Me.Titl_B.TabIndex = 105
        Me.Titl_B.Text = "انقر مرتين لتغيير الفلتر"
        Me.Titl_B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel3.ColumnCount = 6
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 68.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 32.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Titl_S, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Button4, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Titl_B, 5, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label25, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Button3, 4, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label26, 3, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 2)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(1103, 26)
        Me.TableLayoutPanel3.TabIndex = 106
        '
        'Button4
        '
        Me.Button4.AutoSize = True
        Me.Button4.BackColor = System.Drawing.Color.White
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.Location = New System.Drawing.Point(1078, 0)
        Me.Button4.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(22, 26)
        Me.Button4.TabIndex = 102
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.White
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label25.Font = New System.Drawing.Font("Changa ExtraLight", 10.0!)
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(405, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(104, 26)
        Me.Label25.TabIndex = 105
        Me.Label25.Text = "إىل تاريخ :"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.White
        Me.Label26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label26.Font = New System.Drawing.Font("Changa ExtraLight", 10.0!)
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(295, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(104, 26)
        Me.Label26.TabIndex = 105
        Me.Label26.Text = "من تاريخ :"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'panl6
        '
        Me.panl6.Dock = System.Windows.Forms.DockStyle.Right
        Me.panl6.Location = New System.Drawing.Point(1109, 33)
        Me.panl6.Margin = New System.Windows.Forms.Padding(0)
        Me.panl6.Name = "panl6"
        Me.panl6.Size = New System.Drawing.Size(5, 567)
        Me.panl6.TabIndex = 102
        '
        'barTitl
        '
        Me.barTitl.BackColor = System.Drawing.SystemColors.HotTrack
        Me.barTitl.ColumnCount = 9
        Me.barTitl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.barTitl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.barTitl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.barTitl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.barTitl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.barTitl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.barTitl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.barTitl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.barTitl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.barTitl.Controls.Add(Me.BFind, 4, 0)
        Me.barTitl.Controls.Add(Me.DatTpMn, 2, 0)
        Me.barTitl.Controls.Add(Me.DatTpTo, 3, 0)
        Me.barTitl.Controls.Add(Me.PictureBox1, 0, 0)
        Me.barTitl.Controls.Add(Me.titlForm, 1, 0)
        Me.barTitl.Controls.Add(Me.ButClose, 8, 0)
        Me.barTitl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.barTitl.ForeColor = System.Drawing.Color.White
        Me.barTitl.Location = New System.Drawing.Point(0, 0)
        Me.barTitl.Margin = New System.Windows.Forms.Padding(0)
        Me.barTitl.Name = "barTitl"
        Me.barTitl.RowCount = 1
        Me.barTitl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.barTitl.Size = New System.Drawing.Size(1114, 33)
        Me.barTitl.TabIndex = 1
        '
        'BFind
        '
        Me.BFind.AutoSize = True
        Me.BFind.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BFind.FlatAppearance.BorderSize = 0
        Me.BFind.Font = New System.Drawing.Font("Changa ExtraLight", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BFind.ForeColor = System.Drawing.Color.Black
        Me.BFind.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BFind.Location = New System.Drawing.Point(615, 3)
        Me.BFind.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.BFind.Name = "BFind"
        Me.BFind.Size = New System.Drawing.Size(50, 27)
        Me.BFind.TabIndex = 106
        Me.BFind.Tag = "516"
        Me.BFind.Text = ">"
        Me.BFind.UseVisualStyleBackColor = True
        '
        'DatTpMn
        '
        Me.DatTpMn.CustomFormat = "yyyy-MM-dd"
        Me.DatTpMn.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DatTpMn.Location = New System.Drawing.Point(773, 3)
        Me.DatTpMn.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.DatTpMn.Name = "DatTpMn"
        Me.DatTpMn.RightToLeftLayout = True
        Me.DatTpMn.Size = New System.Drawing.Size(103, 26)
        Me.DatTpMn.TabIndex = 4
        '
        'DatTpTo
        '
        Me.DatTpTo.CustomFormat = "yyyy-MM-dd"
        Me.DatTpTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DatTpTo.Location = New System.Drawing.Point(668, 3)
        Me.DatTpTo.Name = "DatTpTo"
        Me.DatTpTo.RightToLeftLayout = True
        Me.DatTpTo.Size = New System.Drawing.Size(102, 26)
        Me.DatTpTo.TabIndex = 5
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(1082, 0)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 33)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'ButClose
        '
        Me.ButClose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButClose.FlatAppearance.BorderSize = 0
        Me.ButClose.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ButClose.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ButClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButClose.Image = CType(Global.App.ImageAssets.ImageResources.BitmapResource23(), System.Drawing.Image)
        Me.ButClose.Location = New System.Drawing.Point(0, 0)
        Me.ButClose.Margin = New System.Windows.Forms.Padding(0)
        Me.ButClose.Name = "ButClose"
        Me.ButClose.Size = New System.Drawing.Size(20, 33)
        Me.ButClose.TabIndex = 4
        Me.ButClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButClose.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Controls.Add(Me.TableLayoutPanel7)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Font = New System.Drawing.Font("Changa ExtraLight", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Panel1.Location = New System.Drawing.Point(5, 33)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1109, 567)
        Me.Panel1.TabIndex = 104
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 1
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.TableLayoutPanel13, 0, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.TableLayoutPanel3, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.TableLayoutPanel8, 0, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.TableLayoutPanel2, 0, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.ChartAmel, 0, 5)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 6
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 105.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 114.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(1109, 567)
        Me.TableLayoutPanel7.TabIndex = 7
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel13.ColumnCount = 4
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 66.6!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.4!))
        Me.TableLayoutPanel13.Controls.Add(Me.ThsilEjar, 3, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.S_HrakaLB, 1, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.S_HrakaB, 0, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.Label3, 2, 0)
        Me.TableLayoutPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(3, 157)
        Me.TableLayoutPanel13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 1
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(1103, 26)
        Me.TableLayoutPanel13.TabIndex = 107
        '
        'S_HrakaB
        '
        Me.S_HrakaB.AutoSize = True
        Me.S_HrakaB.BackColor = System.Drawing.Color.White
        Me.S_HrakaB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.S_HrakaB.FlatAppearance.BorderSize = 0
        Me.S_HrakaB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.S_HrakaB.ForeColor = System.Drawing.Color.White
        Me.S_HrakaB.Image = CType(resources.GetObject("S_HrakaB.Image"), System.Drawing.Image)
        Me.S_HrakaB.Location = New System.Drawing.Point(1079, 1)
        Me.S_HrakaB.Margin = New System.Windows.Forms.Padding(1)
        Me.S_HrakaB.Name = "S_HrakaB"
        Me.S_HrakaB.Size = New System.Drawing.Size(23, 24)
        Me.S_HrakaB.TabIndex = 102
        Me.S_HrakaB.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Location = New System.Drawing.Point(353, 1)
        Me.Label3.Margin = New System.Windows.Forms.Padding(8, 1, 1, 1)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(16, 24)
        Me.Label3.TabIndex = 103
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel8.ColumnCount = 4
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 67.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.TableLayoutPanel1, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.TableLayoutPanel9, 3, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Panel8, 1, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Panel9, 2, 0)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(3, 32)
        Me.TableLayoutPanel8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 1
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(1103, 101)
        Me.TableLayoutPanel8.TabIndex = 106
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.2851!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.2851!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.2851!))
        Me.TableLayoutPanel1.Controls.Add(Me.ResultDataLabel, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.KeyboardLabel, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Totl_SL, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Retrn_SL, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.SurfaceLabel, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Safy_SL, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel4, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel5, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel4, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel6, 2, 2)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(515, 2)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(585, 97)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Safy_SL
        '
        Me.Safy_SL.BackColor = System.Drawing.Color.White
        Me.Safy_SL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Safy_SL.Font = New System.Drawing.Font("Changa ExtraLight", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Safy_SL.ForeColor = System.Drawing.Color.DimGray
        Me.Safy_SL.Location = New System.Drawing.Point(5, 0)
        Me.Safy_SL.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Safy_SL.Name = "Safy_SL"
        Me.Safy_SL.Size = New System.Drawing.Size(187, 23)
        Me.Safy_SL.TabIndex = 0
        Me.Safy_SL.Text = "كا فى نهاية الشهر"
        Me.Safy_SL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label2, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Kbd_N, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Kbd_B, 1, 1)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(396, 53)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 2
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(189, 40)
        Me.TableLayoutPanel4.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Changa ExtraLight", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(95, 0)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "العدد/%"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Changa ExtraLight", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.Gray
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 20)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "المبلغ"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Kbd_N
        '
        Me.Kbd_N.BackColor = System.Drawing.Color.White
        Me.Kbd_N.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Kbd_N.Font = New System.Drawing.Font("Changa ExtraLight", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Kbd_N.ForeColor = System.Drawing.Color.Black
        Me.Kbd_N.Location = New System.Drawing.Point(95, 20)
        Me.Kbd_N.Margin = New System.Windows.Forms.Padding(0)
        Me.Kbd_N.Name = "Kbd_N"
        Me.Kbd_N.Size = New System.Drawing.Size(94, 20)
        Me.Kbd_N.TabIndex = 1
        Me.Kbd_N.Text = "0.0"
        Me.Kbd_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Kbd_B
        '
        Me.Kbd_B.BackColor = System.Drawing.Color.White
        Me.Kbd_B.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Kbd_B.Font = New System.Drawing.Font("Changa ExtraLight", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Kbd_B.ForeColor = System.Drawing.Color.Black
        Me.Kbd_B.Location = New System.Drawing.Point(0, 20)
        Me.Kbd_B.Margin = New System.Windows.Forms.Padding(0)
        Me.Kbd_B.Name = "Kbd_B"
        Me.Kbd_B.Size = New System.Drawing.Size(95, 20)
        Me.Kbd_B.TabIndex = 1
        Me.Kbd_B.Text = "0.0"
        Me.Kbd_B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(396, 93)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(189, 5)
        Me.Panel2.TabIndex = 1
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(202, 93)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(184, 5)
        Me.Panel3.TabIndex = 1
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 2
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.Label5, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label6, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Srf_N, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Srf_B, 1, 1)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(202, 53)
        Me.TableLayoutPanel5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 2
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(184, 40)
        Me.TableLayoutPanel5.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("Changa ExtraLight", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.Gray
        Me.Label5.Location = New System.Drawing.Point(92, 0)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(92, 20)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "العدد/%"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("Changa ExtraLight", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.Gray
        Me.Label6.Location = New System.Drawing.Point(0, 0)
        Me.Label6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(92, 20)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "المبلغ"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Srf_N
        '
        Me.Srf_N.BackColor = System.Drawing.Color.White
        Me.Srf_N.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Srf_N.Font = New System.Drawing.Font("Changa ExtraLight", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Srf_N.ForeColor = System.Drawing.Color.Black
        Me.Srf_N.Location = New System.Drawing.Point(92, 20)
        Me.Srf_N.Margin = New System.Windows.Forms.Padding(0)
        Me.Srf_N.Name = "Srf_N"
        Me.Srf_N.Size = New System.Drawing.Size(92, 20)
        Me.Srf_N.TabIndex = 1
        Me.Srf_N.Text = "0.0"
        Me.Srf_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Srf_B
        '
        Me.Srf_B.BackColor = System.Drawing.Color.White
        Me.Srf_B.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Srf_B.Font = New System.Drawing.Font("Changa ExtraLight", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Srf_B.ForeColor = System.Drawing.Color.Black
        Me.Srf_B.Location = New System.Drawing.Point(0, 20)
        Me.Srf_B.Margin = New System.Windows.Forms.Padding(0)
        Me.Srf_B.Name = "Srf_B"
        Me.Srf_B.Size = New System.Drawing.Size(92, 20)
        Me.Srf_B.TabIndex = 1
        Me.Srf_B.Text = "0.0"
        Me.Srf_B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Teal
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(5, 93)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(187, 5)
        Me.Panel4.TabIndex = 1
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 2
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.Label9, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label10, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Rsd_N, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.Rsd_B, 1, 1)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(5, 53)
        Me.TableLayoutPanel6.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 2
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(187, 40)
        Me.TableLayoutPanel6.TabIndex = 2
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Font = New System.Drawing.Font("Changa ExtraLight", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.Gray
        Me.Label9.Location = New System.Drawing.Point(94, 0)
        Me.Label9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(93, 20)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "العدد/%"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("Changa ExtraLight", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.Gray
        Me.Label10.Location = New System.Drawing.Point(0, 0)
        Me.Label10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(94, 20)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "المبلغ"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Rsd_N
        '
        Me.Rsd_N.BackColor = System.Drawing.Color.White
        Me.Rsd_N.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Rsd_N.Font = New System.Drawing.Font("Changa ExtraLight", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Rsd_N.ForeColor = System.Drawing.Color.Black
        Me.Rsd_N.Location = New System.Drawing.Point(94, 20)
        Me.Rsd_N.Margin = New System.Windows.Forms.Padding(0)
        Me.Rsd_N.Name = "Rsd_N"
        Me.Rsd_N.Size = New System.Drawing.Size(93, 20)
        Me.Rsd_N.TabIndex = 1
        Me.Rsd_N.Text = "0.0"
        Me.Rsd_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Rsd_B
        '
        Me.Rsd_B.BackColor = System.Drawing.Color.White
        Me.Rsd_B.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Rsd_B.Font = New System.Drawing.Font("Changa ExtraLight", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Rsd_B.ForeColor = System.Drawing.Color.Black
        Me.Rsd_B.Location = New System.Drawing.Point(0, 20)
        Me.Rsd_B.Margin = New System.Windows.Forms.Padding(0)
        Me.Rsd_B.Name = "Rsd_B"
        Me.Rsd_B.Size = New System.Drawing.Size(94, 20)
        Me.Rsd_B.TabIndex = 1
        Me.Rsd_B.Text = "0.0"
        Me.Rsd_B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.ColumnCount = 2
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.2851!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.2851!))
        Me.TableLayoutPanel9.Controls.Add(Me.EjarLb, 0, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.Label7, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.Label8, 1, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.BeaLb, 1, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.TableLayoutPanel10, 0, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.Panel5, 0, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.Panel7, 1, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.TableLayoutPanel11, 1, 2)
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(3, 2)
        Me.TableLayoutPanel9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 4
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(286, 97)
        Me.TableLayoutPanel9.TabIndex = 0
        '
        'EjarLb
        '
        Me.EjarLb.BackColor = System.Drawing.Color.White
        Me.EjarLb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EjarLb.Font = New System.Drawing.Font("Changa ExtraLight", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EjarLb.ForeColor = System.Drawing.Color.Purple
        Me.EjarLb.Location = New System.Drawing.Point(148, 23)
        Me.EjarLb.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.EjarLb.Name = "EjarLb"
        Me.EjarLb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EjarLb.Size = New System.Drawing.Size(133, 30)
        Me.EjarLb.TabIndex = 0
        Me.EjarLb.Text = "0.0"
        Me.EjarLb.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("Changa ExtraLight", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.Location = New System.Drawing.Point(148, 0)
        Me.Label7.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(133, 23)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "الإصدار"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("Changa ExtraLight", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.Location = New System.Drawing.Point(5, 0)
        Me.Label8.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(133, 23)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "اليومية"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BeaLb
        '
        Me.BeaLb.BackColor = System.Drawing.Color.White
        Me.BeaLb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BeaLb.Font = New System.Drawing.Font("Changa ExtraLight", 18.0!, System.Drawing.FontStyle.Bold)
        Me.BeaLb.ForeColor = System.Drawing.Color.DarkOrange
        Me.BeaLb.Location = New System.Drawing.Point(5, 23)
        Me.BeaLb.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.BeaLb.Name = "BeaLb"
        Me.BeaLb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BeaLb.Size = New System.Drawing.Size(133, 30)
        Me.BeaLb.TabIndex = 0
        Me.BeaLb.Text = "0.0"
        Me.BeaLb.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.ColumnCount = 2
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.Label13, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Label14, 1, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.EjarMLb, 0, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.EjarNLb, 1, 1)
        Me.TableLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(148, 53)
        Me.TableLayoutPanel10.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 2
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(133, 40)
        Me.TableLayoutPanel10.TabIndex = 2
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Font = New System.Drawing.Font("Changa ExtraLight", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label13.ForeColor = System.Drawing.Color.Gray
        Me.Label13.Location = New System.Drawing.Point(67, 0)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(66, 20)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "العدد"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Font = New System.Drawing.Font("Changa ExtraLight", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.Gray
        Me.Label14.Location = New System.Drawing.Point(0, 0)
        Me.Label14.Margin = New System.Windows.Forms.Padding(0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(67, 20)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "المبلغ"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EjarMLb
        '
        Me.EjarMLb.BackColor = System.Drawing.Color.White
        Me.EjarMLb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EjarMLb.Font = New System.Drawing.Font("Changa ExtraLight", 12.0!, System.Drawing.FontStyle.Bold)
        Me.EjarMLb.ForeColor = System.Drawing.Color.Black
        Me.EjarMLb.Location = New System.Drawing.Point(67, 20)
        Me.EjarMLb.Margin = New System.Windows.Forms.Padding(0)
        Me.EjarMLb.Name = "EjarMLb"
        Me.EjarMLb.Size = New System.Drawing.Size(66, 20)
        Me.EjarMLb.TabIndex = 1
        Me.EjarMLb.Text = "0.0"
        Me.EjarMLb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EjarNLb
        '
        Me.EjarNLb.BackColor = System.Drawing.Color.White
        Me.EjarNLb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EjarNLb.Font = New System.Drawing.Font("Changa ExtraLight", 12.0!, System.Drawing.FontStyle.Bold)
        Me.EjarNLb.ForeColor = System.Drawing.Color.Black
        Me.EjarNLb.Location = New System.Drawing.Point(0, 20)
        Me.EjarNLb.Margin = New System.Windows.Forms.Padding(0)
        Me.EjarNLb.Name = "EjarNLb"
        Me.EjarNLb.Size = New System.Drawing.Size(67, 20)
        Me.EjarNLb.TabIndex = 1
        Me.EjarNLb.Text = "0.0"
        Me.EjarNLb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Purple
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(148, 93)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(133, 5)
        Me.Panel5.TabIndex = 1
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.DarkOrange
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(5, 93)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(133, 5)
        Me.Panel7.TabIndex = 1
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.ColumnCount = 2
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.Label17, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Label18, 1, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.BeaMLb, 0, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.BeaNLb, 1, 1)
        Me.TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(5, 53)
        Me.TableLayoutPanel11.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 2
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(133, 40)
        Me.TableLayoutPanel11.TabIndex = 2
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.White
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label17.Font = New System.Drawing.Font("Changa ExtraLight", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label17.ForeColor = System.Drawing.Color.Gray
        Me.Label17.Location = New System.Drawing.Point(67, 0)
        Me.Label17.Margin = New System.Windows.Forms.Padding(0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(66, 20)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "العدد"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.White
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.Font = New System.Drawing.Font("Changa ExtraLight", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label18.ForeColor = System.Drawing.Color.Gray
        Me.Label18.Location = New System.Drawing.Point(0, 0)
        Me.Label18.Margin = New System.Windows.Forms.Padding(0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(67, 20)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "المبلغ"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BeaMLb
        '
        Me.BeaMLb.BackColor = System.Drawing.Color.White
        Me.BeaMLb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BeaMLb.Font = New System.Drawing.Font("Changa ExtraLight", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BeaMLb.ForeColor = System.Drawing.Color.Black
        Me.BeaMLb.Location = New System.Drawing.Point(67, 20)
        Me.BeaMLb.Margin = New System.Windows.Forms.Padding(0)
        Me.BeaMLb.Name = "BeaMLb"
        Me.BeaMLb.Size = New System.Drawing.Size(66, 20)
        Me.BeaMLb.TabIndex = 1
        Me.BeaMLb.Text = "0.0"
        Me.BeaMLb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BeaNLb
        '
        Me.BeaNLb.BackColor = System.Drawing.Color.White
        Me.BeaNLb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BeaNLb.Font = New System.Drawing.Font("Changa ExtraLight", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BeaNLb.ForeColor = System.Drawing.Color.Black
        Me.BeaNLb.Location = New System.Drawing.Point(0, 20)
        Me.BeaNLb.Margin = New System.Windows.Forms.Padding(0)
        Me.BeaNLb.Name = "BeaNLb"
        Me.BeaNLb.Size = New System.Drawing.Size(67, 20)
        Me.BeaNLb.TabIndex = 1
        Me.BeaNLb.Text = "0.0"
        Me.BeaNLb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel8
        '
        Me.Panel8.BackgroundImage = CType(Global.App.ImageAssets.ImageResources.BitmapResource19(), System.Drawing.Image)
        Me.Panel8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel8.Controls.Add(Me.NkdyCPB)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(405, 3)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(104, 95)
        Me.Panel8.TabIndex = 7
        '
        'NkdyCPB
        '
        Me.NkdyCPB.BackColor = System.Drawing.Color.White
        Me.NkdyCPB.Font = New System.Drawing.Font("Changa ExtraLight", 14.0!, System.Drawing.FontStyle.Bold)
        Me.NkdyCPB.Location = New System.Drawing.Point(16, 36)
        Me.NkdyCPB.Name = "NkdyCPB"
        Me.NkdyCPB.Size = New System.Drawing.Size(72, 25)
        Me.NkdyCPB.TabIndex = 0
        Me.NkdyCPB.Text = "0.0"
        Me.NkdyCPB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel9
        '
        Me.Panel9.BackgroundImage = CType(Global.App.ImageAssets.ImageResources.BitmapResource20(), System.Drawing.Image)
        Me.Panel9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel9.Controls.Add(Me.BnkCPB)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(295, 3)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(104, 95)
        Me.Panel9.TabIndex = 8
        '
        'BnkCPB
        '
        Me.BnkCPB.BackColor = System.Drawing.Color.White
        Me.BnkCPB.Font = New System.Drawing.Font("Changa ExtraLight", 14.0!, System.Drawing.FontStyle.Bold)
        Me.BnkCPB.Location = New System.Drawing.Point(16, 36)
        Me.BnkCPB.Name = "BnkCPB"
        Me.BnkCPB.Size = New System.Drawing.Size(72, 25)
        Me.BnkCPB.TabIndex = 0
        Me.BnkCPB.Text = "0.0"
        Me.BnkCPB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ChartAmel
        '
        ChartArea7.AxisX.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea7.AxisY.LabelStyle.Format = "F0"
        ChartArea7.AxisY.MajorGrid.LineColor = System.Drawing.Color.Gainsboro
        ChartArea7.Name = "ChartArea1"
        Me.ChartAmel.ChartAreas.Add(ChartArea7)
        Me.ChartAmel.DataSource = Me.GetBindingSource3()
        Me.ChartAmel.Dock = System.Windows.Forms.DockStyle.Fill
        Legend7.Font = New System.Drawing.Font("Changa ExtraLight", 10.0!)
        Legend7.IsTextAutoFit = False
        Legend7.Name = "Legend1"
        Me.ChartAmel.Legends.Add(Legend7)
        Me.ChartAmel.Location = New System.Drawing.Point(3, 456)
        Me.ChartAmel.Name = "ChartAmel"
        Series8.ChartArea = "ChartArea1"
        Series8.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.[Line]
        Series8.Color = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Series8.IsValueShownAsLabel = True
        Series8.Legend = "Legend1"
        Series8.Name = "bakiFls"
        Series8.XValueMember = "titrDt"
        Series8.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.[String]
        Series8.YValueMembers = "Bki_deb, Bki_crd"
        Series8.YValuesPerPoint = 2
        Series8.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.[Double]
        Series9.ChartArea = "ChartArea1"
        Series9.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.[Line]
        Series9.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Series9.IsValueShownAsLabel = True
        Series9.Legend = "Legend1"
        Series9.Name = "bakiEjrt"
        Series9.XValueMember = "titrDt"
        Series9.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.[String]
        Series9.YValueMembers = "VAlur"
        Series9.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.[Double]
        Me.ChartAmel.Series.Add(Series8)
        Me.ChartAmel.Series.Add(Series9)
        Me.ChartAmel.Size = New System.Drawing.Size(1103, 108)
        Me.ChartAmel.TabIndex = 108
        Me.ChartAmel.Text = "ContractsSum"
        '
        'BindingSource3
        '
        Me.GetBindingSource3().DataMember = "Dshbrd_Ejarments"
        Me.GetBindingSource3().DataSource = Me.AqrData
        '
        'Panel6
        '
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel6.Location = New System.Drawing.Point(0, 33)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(5, 567)
        Me.Panel6.TabIndex = 103
        '
        'TlpHom
        '
        Me.TlpHom.ColumnCount = 1
        Me.TlpHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TlpHom.Controls.Add(Me.barTitl, 0, 0)
        Me.TlpHom.Dock = System.Windows.Forms.DockStyle.Top
        Me.TlpHom.Font = New System.Drawing.Font("Changa ExtraLight", 10.0!)
        Me.TlpHom.Location = New System.Drawing.Point(0, 0)
        Me.TlpHom.Name = "TlpHom"
        Me.TlpHom.RowCount = 1
        Me.TlpHom.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TlpHom.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TlpHom.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TlpHom.Size = New System.Drawing.Size(1114, 33)
        Me.TlpHom.TabIndex = 101
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Font = New System.Drawing.Font("Changa ExtraLight", 9.75!)
        Me.Label4.Location = New System.Drawing.Point(13, 548)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(139, 18)
        Me.Label4.TabIndex = 105
        Me.Label4.Text = "شركة المثال للبرمجيات"
        '
        'Dshbord
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1114, 600)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.panl6)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.TlpHom)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Dshbord"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EjarPro"
        AddHandler Me.Load, AddressOf Me.InitDashboard
        AddHandler Me.GetContextMenuA().ItemClicked, AddressOf Me.PeriodMenu_ItemClicked
        AddHandler Me.GetSecondContextMenu().ItemClicked, AddressOf Me.SecondMenu_ItemClicked
        Me.GetContextMenuA().ResumeLayout(False)
        Me.GetSecondContextMenu().ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.ChartDof, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetBindingSource(), System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AqrData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartHrka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetBindingSource2(), System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.barTitl.ResumeLayout(False)
        Me.barTitl.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel13.ResumeLayout(False)
        Me.TableLayoutPanel13.PerformLayout()
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        CType(Me.ChartAmel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetBindingSource3(), System.ComponentModel.ISupportInitialize).EndInit()
        Me.TlpHom.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
