Partial Class StatMent
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.HomeLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel17 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.BViow = New System.Windows.Forms.Button()
        Me.GBox = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.NamBros = New System.Windows.Forms.Button()
        Me.NameTextBox = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.DatePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DatePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.BFind = New System.Windows.Forms.Button()
        Me.PrintButton = New System.Windows.Forms.Button()
        Me.ExportButton = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.AqrBros = New System.Windows.Forms.Button()
        Me.TsnifTx = New System.Windows.Forms.TextBox()
        Me.NameLabel = New System.Windows.Forms.Label()
        Me.BalanceCheckBox = New System.Windows.Forms.CheckBox()
        Me.FormDGV = New System.Windows.Forms.DataGridView()
        Me.DateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Moqabl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PricEgar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Debt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Credt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StrID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SetBindingSource(New System.Windows.Forms.BindingSource(Me._components))
        Me.ReportDataSet = New EjarPro.LeaseDataSet()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.contLb = New System.Windows.Forms.Label()
        Me.contV = New System.Windows.Forms.Label()
        Me.AkdLabel = New System.Windows.Forms.Label()
        Me.AkdValue = New System.Windows.Forms.Label()
        Me.KbdLabel = New System.Windows.Forms.Label()
        Me.SrfLabel = New System.Windows.Forms.Label()
        Me.KbdValue = New System.Windows.Forms.Label()
        Me.SrfValue = New System.Windows.Forms.Label()
        Me.BalanceLabel = New System.Windows.Forms.Label()
        Me.BalanceValue = New System.Windows.Forms.Label()
        Me.amolaLb = New System.Windows.Forms.Label()
        Me.amolaV = New System.Windows.Forms.Label()
        Me.NetValue = New System.Windows.Forms.Label()
        Me.NetLabel = New System.Windows.Forms.Label()
        Me.sdadB = New System.Windows.Forms.Button()
        Me.barTitl = New System.Windows.Forms.TableLayoutPanel()
        Me.ButClose = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.titlForm = New System.Windows.Forms.Label()
        Me.ButMaximize = New System.Windows.Forms.Button()
        Me.ButNormal = New System.Windows.Forms.Button()
        Me.ButMinimize = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.SetGridContextMenu(New System.Windows.Forms.ContextMenuStrip(Me._components))
        Me.MenuNewItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCloseItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BClos = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetTabContextMenu(New System.Windows.Forms.ContextMenuStrip(Me._components))
        Me.MenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStr = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuItemC = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetDataAdapter(New System.Data.OleDb.OleDbDataAdapter())
        Me.SetCommand1(New System.Data.OleDb.OleDbCommand())
        Me.SetCommand2(New System.Data.OleDb.OleDbCommand())
        Me.SetCommand3(New System.Data.OleDb.OleDbCommand())
        Me.SetCommand4(New System.Data.OleDb.OleDbCommand())
        Me.SetContextMenu(New System.Windows.Forms.ContextMenuStrip(Me._components))
        Me.PrintMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.SetHelpTips(New System.Windows.Forms.ToolTip(Me._components))
        Me.HomeLayout.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel17.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GBox.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.FormDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetBindingSource(), System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.barTitl.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GetGridContextMenu().SuspendLayout()
        Me.GetTabContextMenu().SuspendLayout()
        Me.GetContextMenu().SuspendLayout()
        Me.SuspendLayout()
        'HomeLayout
        Me.HomeLayout.ColumnCount = 1
        Me.HomeLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.HomeLayout.Controls.Add(Me.Panel1, 0, 1)
        Me.HomeLayout.Controls.Add(Me.barTitl, 0, 0)
        Me.HomeLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HomeLayout.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.HomeLayout.Location = New System.Drawing.Point(3, 4)
        Me.HomeLayout.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.HomeLayout.Name = "TlpHom"
        Me.HomeLayout.RowCount = 2
        Me.HomeLayout.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.HomeLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.HomeLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.HomeLayout.Size = New System.Drawing.Size(1294, 730)
        Me.HomeLayout.TabIndex = 0
        'Panel1
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.TableLayoutPanel17)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Panel1.Location = New System.Drawing.Point(0, 32)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1294, 698)
        Me.Panel1.TabIndex = 2
        'TableLayoutPanel17
        Me.TableLayoutPanel17.ColumnCount = 1
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel17.Controls.Add(Me.TableLayoutPanel1, 0, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.FormDGV, 0, 1)
        Me.TableLayoutPanel17.Controls.Add(Me.TableLayoutPanel5, 0, 2)
        Me.TableLayoutPanel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel17.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel17.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TableLayoutPanel17.Name = "TableLayoutPanel17"
        Me.TableLayoutPanel17.RowCount = 3
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 124.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TableLayoutPanel17.Size = New System.Drawing.Size(1294, 698)
        Me.TableLayoutPanel17.TabIndex = 2
        'TableLayoutPanel1
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Silver
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 111.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.BViow, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.GBox, 2, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 4)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1288, 116)
        Me.TableLayoutPanel1.TabIndex = 1
        'BViow
        Me.BViow.AutoSize = True
        Me.BViow.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BViow.Image = Global.App.ImageAssets.ImageResources.BitmapResource21
        Me.BViow.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BViow.Location = New System.Drawing.Point(1177, 4)
        Me.BViow.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BViow.Name = "BViow"
        Me.BViow.Size = New System.Drawing.Size(105, 108)
        Me.BViow.TabIndex = 1
        Me.BViow.Text = "عرض"
        Me.BViow.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.BViow.UseVisualStyleBackColor = True
        'GBox
        Me.GBox.Controls.Add(Me.TableLayoutPanel2)
        Me.GBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GBox.Location = New System.Drawing.Point(3, 4)
        Me.GBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GBox.Name = "GBox"
        Me.GBox.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GBox.Size = New System.Drawing.Size(1168, 108)
        Me.GBox.TabIndex = 2
        Me.GBox.TabStop = False
        Me.GBox.Text = "بحث"
        'TableLayoutPanel2
        Me.TableLayoutPanel2.ColumnCount = 5
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 182.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel6, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel3, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.BFind, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.PrintButton, 4, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.ExportButton, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel4, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.NameLabel, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.BalanceCheckBox, 3, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 28)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1162, 76)
        Me.TableLayoutPanel2.TabIndex = 1
        'TableLayoutPanel6
        Me.TableLayoutPanel6.ColumnCount = 2
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.NamBros, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.NameTextBox, 0, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(615, 34)
        Me.TableLayoutPanel6.Margin = New System.Windows.Forms.Padding(1)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(292, 41)
        Me.TableLayoutPanel6.TabIndex = 3
        'NamBros
        Me.NamBros.Dock = System.Windows.Forms.DockStyle.Top
        Me.NamBros.Enabled = False
        Me.NamBros.Image = Global.App.ImageAssets.ImageResources.BitmapResource65()
        Me.NamBros.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.NamBros.Location = New System.Drawing.Point(0, 2)
        Me.NamBros.Margin = New System.Windows.Forms.Padding(0, 2, 0, 2)
        Me.NamBros.Name = "NamBros"
        Me.NamBros.Size = New System.Drawing.Size(33, 32)
        Me.NamBros.TabIndex = 2
        Me.NamBros.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.NamBros.UseVisualStyleBackColor = True
        'NameTextBox
        Me.NameTextBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.NameTextBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.NameTextBox.BackColor = System.Drawing.Color.White
        Me.NameTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NameTextBox.Enabled = False
        Me.NameTextBox.Location = New System.Drawing.Point(34, 2)
        Me.NameTextBox.Margin = New System.Windows.Forms.Padding(1, 2, 1, 1)
        Me.NameTextBox.MaxLength = 60
        Me.NameTextBox.Name = "NamTx"
        Me.NameTextBox.Size = New System.Drawing.Size(257, 31)
        Me.NameTextBox.TabIndex = 1
        'TableLayoutPanel3
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.DatePicker1, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.DatePicker2, 1, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(908, 33)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(254, 43)
        Me.TableLayoutPanel3.TabIndex = 2
        'DatePicker1
        Me.DatePicker1.CustomFormat = "MM/dd/yyyy"
        Me.DatePicker1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DatePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DatePicker1.Location = New System.Drawing.Point(128, 4)
        Me.DatePicker1.Margin = New System.Windows.Forms.Padding(1, 4, 1, 1)
        Me.DatePicker1.Name = "Dat1"
        Me.DatePicker1.RightToLeftLayout = True
        Me.DatePicker1.Size = New System.Drawing.Size(125, 31)
        Me.DatePicker1.TabIndex = 1
        'DatePicker2
        Me.DatePicker2.CustomFormat = "MM/dd/yyyy"
        Me.DatePicker2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DatePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DatePicker2.Location = New System.Drawing.Point(1, 4)
        Me.DatePicker2.Margin = New System.Windows.Forms.Padding(1, 4, 1, 1)
        Me.DatePicker2.Name = "Dat2"
        Me.DatePicker2.RightToLeftLayout = True
        Me.DatePicker2.Size = New System.Drawing.Size(125, 31)
        Me.DatePicker2.TabIndex = 2
        'BFind
        Me.BFind.AutoSize = True
        Me.BFind.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BFind.Image = Global.App.ImageAssets.ImageResources.BitmapResource65()
        Me.BFind.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BFind.Location = New System.Drawing.Point(0, 0)
        Me.BFind.Margin = New System.Windows.Forms.Padding(0)
        Me.BFind.Name = "BFind"
        Me.BFind.Size = New System.Drawing.Size(183, 33)
        Me.BFind.TabIndex = 5
        Me.BFind.Text = "الاستعلام"
        Me.BFind.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BFind.UseVisualStyleBackColor = True
        'PrintButton
        Me.PrintButton.AutoSize = True
        Me.PrintButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrintButton.Image = Global.App.ImageAssets.ImageResources.BitmapResource62()
        Me.PrintButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PrintButton.Location = New System.Drawing.Point(0, 33)
        Me.PrintButton.Margin = New System.Windows.Forms.Padding(0)
        Me.PrintButton.Name = "BPrnt"
        Me.PrintButton.Size = New System.Drawing.Size(183, 43)
        Me.PrintButton.TabIndex = 6
        Me.PrintButton.Text = "طباعة"
        Me.PrintButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.PrintButton.UseVisualStyleBackColor = True
        'ExportButton
        Me.ExportButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExportButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExportButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.ExportButton.Image = Global.App.ImageAssets.ImageResources.BitmapResource21
        Me.ExportButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ExportButton.Location = New System.Drawing.Point(321, 1)
        Me.ExportButton.Margin = New System.Windows.Forms.Padding(1)
        Me.ExportButton.Name = "B3"
        Me.ExportButton.Size = New System.Drawing.Size(292, 31)
        Me.ExportButton.TabIndex = 1
        Me.ExportButton.Text = "مسح الحقول"
        Me.ExportButton.UseVisualStyleBackColor = True
        'Label1
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(911, 4)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(248, 25)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "الفترة الزمنية"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'TableLayoutPanel4
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.AqrBros, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.TsnifTx, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(321, 34)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(1)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(292, 41)
        Me.TableLayoutPanel4.TabIndex = 4
        'AqrBros
        Me.AqrBros.Dock = System.Windows.Forms.DockStyle.Top
        Me.AqrBros.Image = Global.App.ImageAssets.ImageResources.BitmapResource65()
        Me.AqrBros.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AqrBros.Location = New System.Drawing.Point(0, 2)
        Me.AqrBros.Margin = New System.Windows.Forms.Padding(0, 2, 0, 2)
        Me.AqrBros.Name = "AqrBros"
        Me.AqrBros.Size = New System.Drawing.Size(33, 33)
        Me.AqrBros.TabIndex = 2
        Me.AqrBros.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.AqrBros.UseVisualStyleBackColor = True
        'TsnifTx
        Me.TsnifTx.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TsnifTx.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TsnifTx.BackColor = System.Drawing.Color.White
        Me.TsnifTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TsnifTx.Location = New System.Drawing.Point(34, 2)
        Me.TsnifTx.Margin = New System.Windows.Forms.Padding(1, 2, 1, 1)
        Me.TsnifTx.MaxLength = 60
        Me.TsnifTx.Name = "TsnifTx"
        Me.TsnifTx.Size = New System.Drawing.Size(257, 31)
        Me.TsnifTx.TabIndex = 1
        'NameLabel
        Me.NameLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NameLabel.Location = New System.Drawing.Point(617, 4)
        Me.NameLabel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.NameLabel.Name = "LbNam"
        Me.NameLabel.Size = New System.Drawing.Size(288, 25)
        Me.NameLabel.TabIndex = 17
        Me.NameLabel.Text = "إسم العميل"
        Me.NameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'BalanceCheckBox
        Me.BalanceCheckBox.AutoSize = True
        Me.BalanceCheckBox.Location = New System.Drawing.Point(186, 3)
        Me.BalanceCheckBox.Name = "blncCB"
        Me.BalanceCheckBox.Size = New System.Drawing.Size(131, 27)
        Me.BalanceCheckBox.TabIndex = 18
        Me.BalanceCheckBox.Text = "رصيد ما قبل"
        Me.BalanceCheckBox.UseVisualStyleBackColor = True
        'FormDGV
        Me.FormDGV.AllowUserToAddRows = False
        Me.FormDGV.AllowUserToDeleteRows = False
        Me.FormDGV.AutoGenerateColumns = False
        Me.FormDGV.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.FormDGV.BackgroundColor = System.Drawing.Color.White
        Me.FormDGV.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FormDGV.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.FormDGV.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.ControlDarkDark
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.FormDGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.FormDGV.ColumnHeadersHeight = 30
        Me.FormDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.FormDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DateColumn, Me.Moqabl, Me.PricEgar, Me.Debt, Me.Credt, Me.IdColumn, Me.StrID})
        Me.FormDGV.DataSource = Me.GetBindingSource()
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.FormDGV.DefaultCellStyle = DataGridViewCellStyle19
        Me.FormDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FormDGV.EnableHeadersVisualStyles = False
        Me.FormDGV.GridColor = System.Drawing.Color.Gainsboro
        Me.FormDGV.Location = New System.Drawing.Point(2, 124)
        Me.FormDGV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.FormDGV.MultiSelect = False
        Me.FormDGV.Name = "FormDGV"
        Me.FormDGV.ReadOnly = True
        Me.FormDGV.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.HotTrack
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.FormDGV.RowHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.FormDGV.RowHeadersVisible = False
        Me.FormDGV.RowHeadersWidth = 25
        Me.FormDGV.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.FormDGV.RowsDefaultCellStyle = DataGridViewCellStyle21
        Me.FormDGV.RowTemplate.Height = 30
        Me.FormDGV.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.FormDGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.FormDGV.Size = New System.Drawing.Size(1290, 528)
        Me.FormDGV.TabIndex = 11
        'DateColumn
        Me.DateColumn.DataPropertyName = "Dat"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DateColumn.DefaultCellStyle = DataGridViewCellStyle22
        Me.DateColumn.HeaderText = "التاريخ"
        Me.DateColumn.Name = "Dat"
        Me.DateColumn.ReadOnly = True
        Me.DateColumn.Width = 110
        'Moqabl
        Me.Moqabl.DataPropertyName = "Moqabl"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Moqabl.DefaultCellStyle = DataGridViewCellStyle23
        Me.Moqabl.HeaderText = "البيان"
        Me.Moqabl.Name = "Moqabl"
        Me.Moqabl.ReadOnly = True
        Me.Moqabl.Width = 550
        'PricEgar
        Me.PricEgar.DataPropertyName = "PricEgar"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle24.Format = "0.00"
        DataGridViewCellStyle24.NullValue = Nothing
        Me.PricEgar.DefaultCellStyle = DataGridViewCellStyle24
        Me.PricEgar.HeaderText = "قيمة الإيجار"
        Me.PricEgar.Name = "PricEgar"
        Me.PricEgar.ReadOnly = True
        Me.PricEgar.Width = 110
        'Debt
        Me.Debt.DataPropertyName = "Debt"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle25.Format = "0.00"
        Me.Debt.DefaultCellStyle = DataGridViewCellStyle25
        Me.Debt.HeaderText = "المقبوض:"
        Me.Debt.Name = "Debt"
        Me.Debt.ReadOnly = True
        Me.Debt.Width = 110
        'Credt
        Me.Credt.DataPropertyName = "Credt"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle26.Format = "0.00"
        Me.Credt.DefaultCellStyle = DataGridViewCellStyle26
        Me.Credt.HeaderText = "دائن"
        Me.Credt.Name = "Credt"
        Me.Credt.ReadOnly = True
        Me.Credt.Width = 110
        'IdColumn
        Me.IdColumn.DataPropertyName = "ID"
        Me.IdColumn.HeaderText = ""
        Me.IdColumn.MinimumWidth = 2
        Me.IdColumn.Name = "ID"
        Me.IdColumn.ReadOnly = True
        Me.IdColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.IdColumn.Width = 2
        'StrID
        Me.StrID.DataPropertyName = "StrID"
        Me.StrID.HeaderText = ""
        Me.StrID.MinimumWidth = 2
        Me.StrID.Name = "StrID"
        Me.StrID.ReadOnly = True
        Me.StrID.Width = 2
        'BindingSource
        Me.GetBindingSource().DataMember = Me.ReportDataSet.StatMent.TableName
        Me.GetBindingSource().DataSource = Me.ReportDataSet
        'ReportDataSet
        Me.ReportDataSet.DataSetName = "AQR_DS"
        Me.ReportDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'TableLayoutPanel5
        Me.TableLayoutPanel5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel5.ColumnCount = 16
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.contLb, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.contV, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.AkdLabel, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.AkdValue, 3, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.KbdLabel, 4, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.SrfLabel, 6, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.KbdValue, 5, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.SrfValue, 7, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.BalanceLabel, 8, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.BalanceValue, 9, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.amolaLb, 10, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.amolaV, 11, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.NetValue, 14, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.NetLabel, 13, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.sdadB, 12, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(0, 652)
        Me.TableLayoutPanel5.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(1294, 46)
        Me.TableLayoutPanel5.TabIndex = 12
        'contLb
        Me.contLb.AutoSize = True
        Me.contLb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.contLb.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.contLb.ForeColor = System.Drawing.Color.Black
        Me.contLb.Location = New System.Drawing.Point(1244, 0)
        Me.contLb.Name = "contLb"
        Me.contLb.Size = New System.Drawing.Size(47, 46)
        Me.contLb.TabIndex = 0
        Me.contLb.Text = "العقد:"
        Me.contLb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'contV
        Me.contV.AutoSize = True
        Me.contV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.contV.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.contV.ForeColor = System.Drawing.Color.Black
        Me.contV.Location = New System.Drawing.Point(1213, 0)
        Me.contV.Name = "contV"
        Me.contV.Size = New System.Drawing.Size(25, 46)
        Me.contV.TabIndex = 0
        Me.contV.Text = "-"
        Me.contV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'AkdLabel
        Me.AkdLabel.AutoSize = True
        Me.AkdLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AkdLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.AkdLabel.ForeColor = System.Drawing.Color.Black
        Me.AkdLabel.Location = New System.Drawing.Point(1152, 0)
        Me.AkdLabel.Name = "AkdLb"
        Me.AkdLabel.Size = New System.Drawing.Size(55, 46)
        Me.AkdLabel.TabIndex = 0
        Me.AkdLabel.Text = "مستحق:"
        Me.AkdLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'AkdValue
        Me.AkdValue.AutoSize = True
        Me.AkdValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AkdValue.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AkdValue.ForeColor = System.Drawing.Color.Black
        Me.AkdValue.Location = New System.Drawing.Point(1121, 0)
        Me.AkdValue.Name = "AkdV"
        Me.AkdValue.Size = New System.Drawing.Size(25, 46)
        Me.AkdValue.TabIndex = 0
        Me.AkdValue.Text = "-"
        Me.AkdValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'KbdLabel
        Me.KbdLabel.AutoSize = True
        Me.KbdLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KbdLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.KbdLabel.ForeColor = System.Drawing.Color.Blue
        Me.KbdLabel.Location = New System.Drawing.Point(1026, 0)
        Me.KbdLabel.Name = "KbdLb"
        Me.KbdLabel.Size = New System.Drawing.Size(89, 46)
        Me.KbdLabel.TabIndex = 0
        Me.KbdLabel.Text = "المقبوض:"
        Me.KbdLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'SrfLabel
        Me.SrfLabel.AutoSize = True
        Me.SrfLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SrfLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SrfLabel.ForeColor = System.Drawing.Color.Red
        Me.SrfLabel.Location = New System.Drawing.Point(893, 0)
        Me.SrfLabel.Name = "SrfLb"
        Me.SrfLabel.Size = New System.Drawing.Size(96, 46)
        Me.SrfLabel.TabIndex = 0
        Me.SrfLabel.Text = "المدفوع نقدا:"
        Me.SrfLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'KbdValue
        Me.KbdValue.AutoSize = True
        Me.KbdValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KbdValue.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KbdValue.ForeColor = System.Drawing.Color.Blue
        Me.KbdValue.Location = New System.Drawing.Point(995, 0)
        Me.KbdValue.Name = "KbdV"
        Me.KbdValue.Size = New System.Drawing.Size(25, 46)
        Me.KbdValue.TabIndex = 0
        Me.KbdValue.Text = "-"
        Me.KbdValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'SrfValue
        Me.SrfValue.AutoSize = True
        Me.SrfValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SrfValue.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SrfValue.ForeColor = System.Drawing.Color.Red
        Me.SrfValue.Location = New System.Drawing.Point(862, 0)
        Me.SrfValue.Name = "SrfV"
        Me.SrfValue.Size = New System.Drawing.Size(25, 46)
        Me.SrfValue.TabIndex = 0
        Me.SrfValue.Text = "-"
        Me.SrfValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'BalanceLabel
        Me.BalanceLabel.AutoSize = True
        Me.BalanceLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BalanceLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BalanceLabel.ForeColor = System.Drawing.Color.Black
        Me.BalanceLabel.Location = New System.Drawing.Point(784, 0)
        Me.BalanceLabel.Name = "blncLb"
        Me.BalanceLabel.Size = New System.Drawing.Size(72, 46)
        Me.BalanceLabel.TabIndex = 0
        Me.BalanceLabel.Text = "الرصيد:"
        Me.BalanceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'BalanceValue
        Me.BalanceValue.AutoSize = True
        Me.BalanceValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BalanceValue.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BalanceValue.ForeColor = System.Drawing.Color.Black
        Me.BalanceValue.Location = New System.Drawing.Point(753, 0)
        Me.BalanceValue.Name = "blncV"
        Me.BalanceValue.Size = New System.Drawing.Size(25, 46)
        Me.BalanceValue.TabIndex = 0
        Me.BalanceValue.Text = "-"
        Me.BalanceValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'amolaLb
        Me.amolaLb.AutoSize = True
        Me.amolaLb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.amolaLb.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.amolaLb.ForeColor = System.Drawing.Color.Black
        Me.amolaLb.Location = New System.Drawing.Point(662, 0)
        Me.amolaLb.Name = "amolaLb"
        Me.amolaLb.Size = New System.Drawing.Size(85, 46)
        Me.amolaLb.TabIndex = 0
        Me.amolaLb.Text = "تأمين العمولة:"
        Me.amolaLb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.amolaLb.Visible = False
        'amolaV
        Me.amolaV.AutoSize = True
        Me.amolaV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.amolaV.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.amolaV.ForeColor = System.Drawing.Color.Black
        Me.amolaV.Location = New System.Drawing.Point(631, 0)
        Me.amolaV.Name = "amolaV"
        Me.amolaV.Size = New System.Drawing.Size(25, 46)
        Me.amolaV.TabIndex = 0
        Me.amolaV.Text = "-"
        Me.amolaV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.amolaV.Visible = False
        'NetValue
        Me.NetValue.AutoSize = True
        Me.NetValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NetValue.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NetValue.ForeColor = System.Drawing.Color.Black
        Me.NetValue.Location = New System.Drawing.Point(459, 0)
        Me.NetValue.Name = "bkyV"
        Me.NetValue.Size = New System.Drawing.Size(25, 46)
        Me.NetValue.TabIndex = 0
        Me.NetValue.Text = "-"
        Me.NetValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NetValue.Visible = False
        'NetLabel
        Me.NetLabel.AutoSize = True
        Me.NetLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NetLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.NetLabel.ForeColor = System.Drawing.Color.Black
        Me.NetLabel.Location = New System.Drawing.Point(490, 0)
        Me.NetLabel.Name = "bkyLb"
        Me.NetLabel.Size = New System.Drawing.Size(72, 46)
        Me.NetLabel.TabIndex = 0
        Me.NetLabel.Text = "باقي ٌيمة:"
        Me.NetLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NetLabel.Visible = False
        'sdadB
        Me.sdadB.AutoSize = True
        Me.sdadB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sdadB.Location = New System.Drawing.Point(568, 3)
        Me.sdadB.Name = "sdadB"
        Me.sdadB.Size = New System.Drawing.Size(57, 40)
        Me.sdadB.TabIndex = 2
        Me.sdadB.Text = "سداد"
        Me.sdadB.UseVisualStyleBackColor = True
        Me.sdadB.Visible = False
        'barTitl
        Me.barTitl.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.barTitl.ColumnCount = 6
        Me.barTitl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.barTitl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.barTitl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.barTitl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.barTitl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.barTitl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.barTitl.Controls.Add(Me.ButClose, 5, 0)
        Me.barTitl.Controls.Add(Me.PictureBox1, 0, 0)
        Me.barTitl.Controls.Add(Me.titlForm, 1, 0)
        Me.barTitl.Controls.Add(Me.ButMaximize, 4, 0)
        Me.barTitl.Controls.Add(Me.ButNormal, 3, 0)
        Me.barTitl.Controls.Add(Me.ButMinimize, 2, 0)
        Me.barTitl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.barTitl.ForeColor = System.Drawing.Color.White
        Me.barTitl.Location = New System.Drawing.Point(0, 0)
        Me.barTitl.Margin = New System.Windows.Forms.Padding(0)
        Me.barTitl.Name = "barTitl"
        Me.barTitl.RowCount = 1
        Me.barTitl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.barTitl.Size = New System.Drawing.Size(1294, 32)
        Me.barTitl.TabIndex = 1
        'ButClose
        Me.ButClose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButClose.FlatAppearance.BorderSize = 0
        Me.ButClose.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ButClose.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ButClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButClose.Image = Global.App.ImageAssets.ImageResources.BitmapResource23()
        Me.ButClose.Location = New System.Drawing.Point(0, 0)
        Me.ButClose.Margin = New System.Windows.Forms.Padding(0)
        Me.ButClose.Name = "ButClose"
        Me.ButClose.Size = New System.Drawing.Size(29, 32)
        Me.ButClose.TabIndex = 4
        Me.ButClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButClose.UseVisualStyleBackColor = False
        'PictureBox1
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = Global.App.ImageAssets.ImageResources.BitmapResource35()
        Me.PictureBox1.Location = New System.Drawing.Point(1257, 0)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(37, 32)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        'titlForm
        Me.titlForm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.titlForm.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.titlForm.Location = New System.Drawing.Point(119, 0)
        Me.titlForm.Name = "titlForm"
        Me.titlForm.Size = New System.Drawing.Size(1135, 32)
        Me.titlForm.TabIndex = 0
        Me.titlForm.Text = "كشف حساب"
        Me.titlForm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'ButMaximize
        Me.ButMaximize.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButMaximize.FlatAppearance.BorderSize = 0
        Me.ButMaximize.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ButMaximize.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ButMaximize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButMaximize.Image = Global.App.ImageAssets.ImageResources.BitmapResource49()
        Me.ButMaximize.Location = New System.Drawing.Point(29, 0)
        Me.ButMaximize.Margin = New System.Windows.Forms.Padding(0)
        Me.ButMaximize.Name = "ButMaximize"
        Me.ButMaximize.Size = New System.Drawing.Size(29, 32)
        Me.ButMaximize.TabIndex = 3
        Me.ButMaximize.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButMaximize.UseVisualStyleBackColor = False
        'ButNormal
        Me.ButNormal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButNormal.FlatAppearance.BorderSize = 0
        Me.ButNormal.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ButNormal.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ButNormal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButNormal.Image = Global.App.ImageAssets.ImageResources.BitmapResource57()
        Me.ButNormal.Location = New System.Drawing.Point(58, 0)
        Me.ButNormal.Margin = New System.Windows.Forms.Padding(0)
        Me.ButNormal.Name = "ButNormal"
        Me.ButNormal.Size = New System.Drawing.Size(29, 32)
        Me.ButNormal.TabIndex = 2
        Me.ButNormal.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButNormal.UseVisualStyleBackColor = False
        Me.ButNormal.Visible = False
        'ButMinimize
        Me.ButMinimize.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButMinimize.FlatAppearance.BorderSize = 0
        Me.ButMinimize.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ButMinimize.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ButMinimize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButMinimize.Image = Global.App.ImageAssets.ImageResources.BitmapResource52()
        Me.ButMinimize.Location = New System.Drawing.Point(87, 0)
        Me.ButMinimize.Margin = New System.Windows.Forms.Padding(0)
        Me.ButMinimize.Name = "ButMinimize"
        Me.ButMinimize.Size = New System.Drawing.Size(29, 32)
        Me.ButMinimize.TabIndex = 1
        Me.ButMinimize.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButMinimize.UseVisualStyleBackColor = False
        'Panel5
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel5.Location = New System.Drawing.Point(1296, 4)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1, 730)
        Me.Panel5.TabIndex = 99
        'Panel6
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel6.Location = New System.Drawing.Point(3, 4)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1, 730)
        Me.Panel6.TabIndex = 99
        'GridContextMenu
        Me.GetGridContextMenu().BackColor = System.Drawing.Color.WhiteSmoke
        Me.GetGridContextMenu().Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.GetGridContextMenu().ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.GetGridContextMenu().Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuNewItem, Me.MenuCloseItem, Me.ToolStripSeparator1, Me.BClos})
        Me.GetGridContextMenu().Name = "ContextMenuStrip1"
        Me.GetGridContextMenu().RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GetGridContextMenu().ShowImageMargin = False
        Me.GetGridContextMenu().Size = New System.Drawing.Size(111, 100)
        'MenuNewItem
        Me.MenuNewItem.ForeColor = System.Drawing.Color.Black
        Me.MenuNewItem.Name = "TSM_M"
        Me.MenuNewItem.Size = New System.Drawing.Size(110, 30)
        Me.MenuNewItem.Text = "تكبير"
        'MenuCloseItem
        Me.MenuCloseItem.ForeColor = System.Drawing.Color.Black
        Me.MenuCloseItem.Name = "TSM_C"
        Me.MenuCloseItem.Size = New System.Drawing.Size(110, 30)
        Me.MenuCloseItem.Text = "تصغير"
        'ToolStripSeparator1
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(107, 6)
        'BClos
        Me.BClos.ForeColor = System.Drawing.Color.Black
        Me.BClos.Name = "BClos"
        Me.BClos.Size = New System.Drawing.Size(110, 30)
        Me.BClos.Text = "اغلاق"
        'TabContextMenu
        Me.GetTabContextMenu().BackColor = System.Drawing.Color.WhiteSmoke
        Me.GetTabContextMenu().Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.GetTabContextMenu().ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.GetTabContextMenu().Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItem1, Me.MenuItem2, Me.MenuItem3, Me.MenuItem4, Me.MenuItem5, Me.MenuItem6, Me.ToolStr, Me.MenuItemC})
        Me.GetTabContextMenu().Name = "ContextMenuStrip1"
        Me.GetTabContextMenu().RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GetTabContextMenu().ShowCheckMargin = True
        Me.GetTabContextMenu().ShowImageMargin = False
        Me.GetTabContextMenu().Size = New System.Drawing.Size(170, 220)
        'MenuItem1
        Me.MenuItem1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MenuItem1.ForeColor = System.Drawing.Color.Black
        Me.MenuItem1.Name = "Tsm1"
        Me.MenuItem1.Size = New System.Drawing.Size(169, 30)
        Me.MenuItem1.Text = "نسخ البريد"
        'MenuItem2
        Me.MenuItem2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MenuItem2.ForeColor = System.Drawing.Color.Black
        Me.MenuItem2.Name = "Tsm2"
        Me.MenuItem2.Size = New System.Drawing.Size(169, 30)
        Me.MenuItem2.Text = "نسخ الجوال"
        'MenuItem3
        Me.MenuItem3.Name = "Tsm3"
        Me.MenuItem3.Size = New System.Drawing.Size(169, 30)
        Me.MenuItem3.Text = "نسخ رقم العقد"
        'MenuItem4
        Me.MenuItem4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MenuItem4.ForeColor = System.Drawing.Color.Black
        Me.MenuItem4.Name = "Tsm4"
        Me.MenuItem4.Size = New System.Drawing.Size(169, 30)
        Me.MenuItem4.Text = "رسالة تذكير"
        'MenuItem5
        Me.MenuItem5.Name = "Tsm5"
        Me.MenuItem5.Size = New System.Drawing.Size(169, 30)
        Me.MenuItem5.Text = "كشف حساب"
        'MenuItem6
        Me.MenuItem6.Name = "Tsm6"
        Me.MenuItem6.Size = New System.Drawing.Size(169, 30)
        Me.MenuItem6.Text = "كشف حساب كتابي"
        'ToolStr
        Me.ToolStr.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ToolStr.Name = "ToolStr"
        Me.ToolStr.Size = New System.Drawing.Size(166, 6)
        'MenuItemC
        Me.MenuItemC.Name = "TsmC"
        Me.MenuItemC.Size = New System.Drawing.Size(169, 30)
        Me.MenuItemC.Text = "نسخ التركيبة"
        'DataAdapter
        Me.GetDataAdapter().DeleteCommand = Me.GetCommand1()
        Me.GetDataAdapter().InsertCommand = Me.GetCommand2()
        Me.GetDataAdapter().SelectCommand = Me.GetCommand3()
        Me.GetDataAdapter().UpdateCommand = Me.GetCommand4()
        'ContextMenu
        Me.GetContextMenu().BackColor = System.Drawing.Color.WhiteSmoke
        Me.GetContextMenu().Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.GetContextMenu().ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.GetContextMenu().Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintMenuItem1, Me.PrintMenuItem2, Me.ToolStripSeparator2})
        Me.GetContextMenu().Name = "ContextMenuStrip1"
        Me.GetContextMenu().RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GetContextMenu().ShowCheckMargin = True
        Me.GetContextMenu().ShowImageMargin = False
        Me.GetContextMenu().Size = New System.Drawing.Size(340, 70)
        'PrintMenuItem1
        Me.PrintMenuItem1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PrintMenuItem1.ForeColor = System.Drawing.Color.Black
        Me.PrintMenuItem1.Name = "TMprnt1"
        Me.PrintMenuItem1.Size = New System.Drawing.Size(339, 30)
        Me.PrintMenuItem1.Text = "كشف محاسبي حسب الشهور المستحقة"
        'PrintMenuItem2
        Me.PrintMenuItem2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PrintMenuItem2.ForeColor = System.Drawing.Color.Black
        Me.PrintMenuItem2.Name = "TMprnt2"
        Me.PrintMenuItem2.Size = New System.Drawing.Size(339, 30)
        Me.PrintMenuItem2.Text = "كشف محاسبي حسب الشهور المستحقة والمدفوعة"
        'ToolStripSeparator2
        Me.ToolStripSeparator2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(336, 6)
        'HelpTips
        Me.GetHelpTips().BackColor = System.Drawing.SystemColors.HotTrack
        Me.GetHelpTips().ForeColor = System.Drawing.Color.White
        Me.GetHelpTips().ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.GetHelpTips().ToolTipTitle = "Ejar"
        'StatMent
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ClientSize = New System.Drawing.Size(1300, 738)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.HomeLayout)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "StatMent"
        Me.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "كشف حساب"
        Me.HomeLayout.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel17.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.GBox.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        CType(Me.FormDGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetBindingSource(), System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GetBindingSource().Sort = "StrID"
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.barTitl.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GetGridContextMenu().ResumeLayout(False)
        Me.GetTabContextMenu().ResumeLayout(False)
        Me.GetContextMenu().ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
