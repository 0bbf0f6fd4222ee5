Partial Class AkdEgar
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AkdEgar))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.HomeLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel17 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.BViow = New System.Windows.Forms.Button()
        Me.GBox = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TypeComboBox = New System.Windows.Forms.ComboBox()
        Me.DataCheckBox = New System.Windows.Forms.CheckBox()
        Me.SearchBox = New System.Windows.Forms.TextBox()
        Me.FirstActionButton = New System.Windows.Forms.Button()
        Me.BFind = New System.Windows.Forms.Button()
        Me.PrintButton = New System.Windows.Forms.Button()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Mont2 = New System.Windows.Forms.TextBox()
        Me.Mont1 = New System.Windows.Forms.TextBox()
        Me.FourthActionButton = New System.Windows.Forms.Button()
        Me.ThirdActionButton = New System.Windows.Forms.Button()
        Me.TsnifTx = New System.Windows.Forms.TextBox()
        Me.SecondActionButton = New System.Windows.Forms.Button()
        Me.NameTextBox = New System.Windows.Forms.TextBox()
        Me.CodeDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AkodEgarDGV = New System.Windows.Forms.DataGridView()
        Me.ContractNumberColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PropertyNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmelNam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StartEgarTx = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EndEgarTx = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DueColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PricEgar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BalanceColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmelMobil = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StartEgar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EndEgar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MalkNam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.barTitl = New System.Windows.Forms.TableLayoutPanel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.titlForm = New System.Windows.Forms.Label()
        Me.ButClose = New System.Windows.Forms.Button()
        Me.ButMaximize = New System.Windows.Forms.Button()
        Me.ButNormal = New System.Windows.Forms.Button()
        Me.ButMinimize = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.GridContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.WSUP = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContractDataAdapter = New System.Data.OleDb.OleDbDataAdapter()
        Me.DeleteCommand = New System.Data.OleDb.OleDbCommand()
        Me.InsertCommand = New System.Data.OleDb.OleDbCommand()
        Me.SelectCommand = New System.Data.OleDb.OleDbCommand()
        Me.UpdateCommand = New System.Data.OleDb.OleDbCommand()
        Me.AMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.TSMAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ReportMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BClos = New System.Windows.Forms.ToolStripMenuItem()
        Me.JMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.EditMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStr = New System.Windows.Forms.ToolStripSeparator()
        Me.CopyMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AkodEgarBS = New System.Windows.Forms.BindingSource(Me._components)
        Me.ContractDataSet = New EjarPro.LeaseDataSet()
        Me.StrIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MalkNamDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MalkMobilDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmelNamDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmelMobilDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DRqmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EndEgarTxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EndEgarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StartEgarTxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StartEgarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BlncDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PricEgarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AkdNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AqarNamDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HomeLayoutPanel.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel17.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GBox.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.AkodEgarDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.barTitl.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GridContextMenu.SuspendLayout()
        Me.AMenu.SuspendLayout()
        Me.JMenu.SuspendLayout()
        CType(Me.AkodEgarBS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContractDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'HomeLayoutPanel
        '
        Me.HomeLayoutPanel.ColumnCount = 1
        Me.HomeLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.HomeLayoutPanel.Controls.Add(Me.Panel1, 0, 1)
        Me.HomeLayoutPanel.Controls.Add(Me.barTitl, 0, 0)
        Me.HomeLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HomeLayoutPanel.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.HomeLayoutPanel.Location = New System.Drawing.Point(3, 3)
        Me.HomeLayoutPanel.Name = "TlpHom"
        Me.HomeLayoutPanel.RowCount = 2
        Me.HomeLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.HomeLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.HomeLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.HomeLayoutPanel.Size = New System.Drawing.Size(1108, 594)
        Me.HomeLayoutPanel.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.TableLayoutPanel17)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel1.Location = New System.Drawing.Point(0, 26)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1108, 568)
        Me.Panel1.TabIndex = 2
        '
        'TableLayoutPanel17
        '
        Me.TableLayoutPanel17.ColumnCount = 1
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel17.Controls.Add(Me.TableLayoutPanel1, 0, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.AkodEgarDGV, 0, 1)
        Me.TableLayoutPanel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel17.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel17.Name = "TableLayoutPanel17"
        Me.TableLayoutPanel17.RowCount = 2
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 115.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel17.Size = New System.Drawing.Size(1108, 568)
        Me.TableLayoutPanel17.TabIndex = 2
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Silver
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 95.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.BViow, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.GBox, 2, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1102, 109)
        Me.TableLayoutPanel1.TabIndex = 14
        '
        'BViow
        '
        Me.BViow.AutoSize = True
        Me.BViow.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BViow.Image = CType(resources.GetObject("BViow.Image"), System.Drawing.Image)
        Me.BViow.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BViow.Location = New System.Drawing.Point(1007, 3)
        Me.BViow.Name = "BViow"
        Me.BViow.Size = New System.Drawing.Size(89, 103)
        Me.BViow.TabIndex = 1
        Me.BViow.Text = "عرض"
        Me.BViow.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.BViow.UseVisualStyleBackColor = True
        '
        'GBox
        '
        Me.GBox.Controls.Add(Me.TableLayoutPanel2)
        Me.GBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GBox.Location = New System.Drawing.Point(3, 3)
        Me.GBox.Name = "GBox"
        Me.GBox.Size = New System.Drawing.Size(998, 103)
        Me.GBox.TabIndex = 2
        Me.GBox.TabStop = False
        Me.GBox.Text = "بحث"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 7
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 21.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 192.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TypeComboBox, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.DataCheckBox, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.SearchBox, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.FirstActionButton, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.BFind, 6, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.PrintButton, 6, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel4, 5, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.FourthActionButton, 5, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ThirdActionButton, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TsnifTx, 4, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.SecondActionButton, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.NameTextBox, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.CodeDatePicker, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 1, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 22)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(992, 78)
        Me.TableLayoutPanel2.TabIndex = 1
        '
        'TypeComboBox
        '
        Me.TypeComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TypeComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TypeComboBox.BackColor = System.Drawing.Color.White
        Me.TypeComboBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TypeComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TypeComboBox.ForeColor = System.Drawing.Color.Black
        Me.TypeComboBox.FormattingEnabled = True
        Me.TypeComboBox.Items.AddRange(New Object() {"إستراحات", "عقار", "عمارات", "شقة", "شقة مفروشة", "شقق شهري", "شقة مؤثثة", "غرفة", "فيلات", "فيلا مفروشة", "محلات"})
        Me.TypeComboBox.Location = New System.Drawing.Point(809, 51)
        Me.TypeComboBox.Margin = New System.Windows.Forms.Padding(1)
        Me.TypeComboBox.Name = "TypCB"
        Me.TypeComboBox.Size = New System.Drawing.Size(102, 26)
        Me.TypeComboBox.TabIndex = 100
        '
        'DataCheckBox
        '
        Me.DataCheckBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataCheckBox.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.DataCheckBox.FlatAppearance.BorderSize = 2
        Me.DataCheckBox.Location = New System.Drawing.Point(705, 1)
        Me.DataCheckBox.Margin = New System.Windows.Forms.Padding(1)
        Me.DataCheckBox.Name = "CBDat"
        Me.DataCheckBox.Padding = New System.Windows.Forms.Padding(1)
        Me.DataCheckBox.Size = New System.Drawing.Size(102, 48)
        Me.DataCheckBox.TabIndex = 1
        Me.DataCheckBox.Text = "تاريخ البحث"
        Me.DataCheckBox.UseVisualStyleBackColor = True
        '
        'SearchBox
        '
        Me.SearchBox.BackColor = System.Drawing.Color.White
        Me.SearchBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SearchBox.Location = New System.Drawing.Point(913, 51)
        Me.SearchBox.Margin = New System.Windows.Forms.Padding(1)
        Me.SearchBox.MaxLength = 60
        Me.SearchBox.Name = "No1"
        Me.SearchBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SearchBox.Size = New System.Drawing.Size(78, 26)
        Me.SearchBox.TabIndex = 6
        Me.SearchBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FirstActionButton
        '
        Me.FirstActionButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FirstActionButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FirstActionButton.Font = New System.Drawing.Font("Tahoma", 9.5!)
        Me.FirstActionButton.Image = Global.App.ImageAssets.ImageResources.BitmapResource21
        Me.FirstActionButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.FirstActionButton.Location = New System.Drawing.Point(913, 1)
        Me.FirstActionButton.Margin = New System.Windows.Forms.Padding(1)
        Me.FirstActionButton.Name = "B1"
        Me.FirstActionButton.Size = New System.Drawing.Size(78, 48)
        Me.FirstActionButton.TabIndex = 0
        Me.FirstActionButton.Text = "رقم العقد"
        Me.FirstActionButton.UseVisualStyleBackColor = True
        '
        'BFind
        '
        Me.BFind.AutoSize = True
        Me.BFind.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BFind.Image = Global.App.ImageAssets.ImageResources.BitmapResource65()
        Me.BFind.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BFind.Location = New System.Drawing.Point(0, 0)
        Me.BFind.Margin = New System.Windows.Forms.Padding(0)
        Me.BFind.Name = "BFind"
        Me.BFind.Size = New System.Drawing.Size(192, 50)
        Me.BFind.TabIndex = 13
        Me.BFind.Text = "بحث في الجدول"
        Me.BFind.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BFind.UseVisualStyleBackColor = True
        '
        'PrintButton
        '
        Me.PrintButton.AutoSize = True
        Me.PrintButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrintButton.Image = Global.App.ImageAssets.ImageResources.BitmapResource62()
        Me.PrintButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PrintButton.Location = New System.Drawing.Point(0, 50)
        Me.PrintButton.Margin = New System.Windows.Forms.Padding(0)
        Me.PrintButton.Name = "BPrnt"
        Me.PrintButton.Size = New System.Drawing.Size(192, 28)
        Me.PrintButton.TabIndex = 14
        Me.PrintButton.Text = "طباعة"
        Me.PrintButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.PrintButton.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.Controls.Add(Me.Mont2, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Mont1, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(192, 50)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(160, 28)
        Me.TableLayoutPanel4.TabIndex = 11
        '
        'Mont2
        '
        Me.Mont2.BackColor = System.Drawing.Color.White
        Me.Mont2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Mont2.Location = New System.Drawing.Point(1, 1)
        Me.Mont2.Margin = New System.Windows.Forms.Padding(1)
        Me.Mont2.MaxLength = 60
        Me.Mont2.Name = "Mont2"
        Me.Mont2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Mont2.Size = New System.Drawing.Size(90, 26)
        Me.Mont2.TabIndex = 2
        Me.Mont2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Mont2.Visible = False
        '
        'Mont1
        '
        Me.Mont1.BackColor = System.Drawing.Color.White
        Me.Mont1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Mont1.Location = New System.Drawing.Point(93, 1)
        Me.Mont1.Margin = New System.Windows.Forms.Padding(1)
        Me.Mont1.MaxLength = 60
        Me.Mont1.Name = "Mont1"
        Me.Mont1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Mont1.Size = New System.Drawing.Size(66, 26)
        Me.Mont1.TabIndex = 1
        Me.Mont1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FourthActionButton
        '
        Me.FourthActionButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FourthActionButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FourthActionButton.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.FourthActionButton.Image = Global.App.ImageAssets.ImageResources.BitmapResource21
        Me.FourthActionButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.FourthActionButton.Location = New System.Drawing.Point(193, 1)
        Me.FourthActionButton.Margin = New System.Windows.Forms.Padding(1)
        Me.FourthActionButton.Name = "B4"
        Me.FourthActionButton.Size = New System.Drawing.Size(158, 48)
        Me.FourthActionButton.TabIndex = 4
        Me.FourthActionButton.Text = "سعر الإيجار"
        Me.FourthActionButton.UseVisualStyleBackColor = True
        '
        'ThirdActionButton
        '
        Me.ThirdActionButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ThirdActionButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ThirdActionButton.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ThirdActionButton.Image = Global.App.ImageAssets.ImageResources.BitmapResource21
        Me.ThirdActionButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ThirdActionButton.Location = New System.Drawing.Point(353, 1)
        Me.ThirdActionButton.Margin = New System.Windows.Forms.Padding(1)
        Me.ThirdActionButton.Name = "B3"
        Me.ThirdActionButton.Size = New System.Drawing.Size(166, 48)
        Me.ThirdActionButton.TabIndex = 3
        Me.ThirdActionButton.Text = "إسم العقار"
        Me.ThirdActionButton.UseVisualStyleBackColor = True
        '
        'TsnifTx
        '
        Me.TsnifTx.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TsnifTx.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TsnifTx.BackColor = System.Drawing.Color.White
        Me.TsnifTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TsnifTx.Location = New System.Drawing.Point(353, 51)
        Me.TsnifTx.Margin = New System.Windows.Forms.Padding(1)
        Me.TsnifTx.MaxLength = 60
        Me.TsnifTx.Name = "TsnifTx"
        Me.TsnifTx.Size = New System.Drawing.Size(166, 26)
        Me.TsnifTx.TabIndex = 10
        '
        'SecondActionButton
        '
        Me.SecondActionButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SecondActionButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SecondActionButton.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.SecondActionButton.Image = Global.App.ImageAssets.ImageResources.BitmapResource21
        Me.SecondActionButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SecondActionButton.Location = New System.Drawing.Point(521, 1)
        Me.SecondActionButton.Margin = New System.Windows.Forms.Padding(1)
        Me.SecondActionButton.Name = "B2"
        Me.SecondActionButton.Size = New System.Drawing.Size(182, 48)
        Me.SecondActionButton.TabIndex = 2
        Me.SecondActionButton.Text = "رقم تسلسل العقار"
        Me.SecondActionButton.UseVisualStyleBackColor = True
        '
        'NameTextBox
        '
        Me.NameTextBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.NameTextBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.NameTextBox.BackColor = System.Drawing.Color.White
        Me.NameTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NameTextBox.Location = New System.Drawing.Point(521, 51)
        Me.NameTextBox.Margin = New System.Windows.Forms.Padding(1)
        Me.NameTextBox.MaxLength = 60
        Me.NameTextBox.Name = "NamTx"
        Me.NameTextBox.Size = New System.Drawing.Size(182, 26)
        Me.NameTextBox.TabIndex = 9
        '
        'CodeDatePicker
        '
        Me.CodeDatePicker.CustomFormat = "ddd yyyy/MM/dd"
        Me.CodeDatePicker.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CodeDatePicker.Enabled = False
        Me.CodeDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.CodeDatePicker.Location = New System.Drawing.Point(705, 51)
        Me.CodeDatePicker.Margin = New System.Windows.Forms.Padding(1)
        Me.CodeDatePicker.Name = "AKodDp"
        Me.CodeDatePicker.RightToLeftLayout = True
        Me.CodeDatePicker.Size = New System.Drawing.Size(102, 26)
        Me.CodeDatePicker.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(811, 3)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 44)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "نوع العقار"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AkodEgarDGV
        '
        Me.AkodEgarDGV.AllowUserToAddRows = False
        Me.AkodEgarDGV.AllowUserToDeleteRows = False
        Me.AkodEgarDGV.AutoGenerateColumns = False
        Me.AkodEgarDGV.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.AkodEgarDGV.BackgroundColor = System.Drawing.Color.White
        Me.AkodEgarDGV.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AkodEgarDGV.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.AkodEgarDGV.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AkodEgarDGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.AkodEgarDGV.ColumnHeadersHeight = 30
        Me.AkodEgarDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.AkodEgarDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ContractNumberColumn, Me.TypeColumn, Me.PropertyNameColumn, Me.AmelNam, Me.StartEgarTx, Me.EndEgarTx, Me.DueColumn, Me.PricEgar, Me.Pid, Me.BalanceColumn, Me.AmelMobil, Me.StartEgar, Me.EndEgar, Me.MalkNam, Me.IDDataGridViewTextBoxColumn, Me.TypDataGridViewTextBoxColumn, Me.AqarNamDataGridViewTextBoxColumn, Me.AkdNoDataGridViewTextBoxColumn, Me.PricEgarDataGridViewTextBoxColumn, Me.PidDataGridViewTextBoxColumn, Me.BlncDataGridViewTextBoxColumn, Me.StartEgarDataGridViewTextBoxColumn, Me.StartEgarTxDataGridViewTextBoxColumn, Me.EndEgarDataGridViewTextBoxColumn, Me.EndEgarTxDataGridViewTextBoxColumn, Me.DRqmDataGridViewTextBoxColumn, Me.AmelMobilDataGridViewTextBoxColumn, Me.AmelNamDataGridViewTextBoxColumn, Me.MalkMobilDataGridViewTextBoxColumn, Me.MalkNamDataGridViewTextBoxColumn, Me.StrIDDataGridViewTextBoxColumn})
        Me.AkodEgarDGV.DataSource = Me.AkodEgarBS
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.AkodEgarDGV.DefaultCellStyle = DataGridViewCellStyle2
        Me.AkodEgarDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AkodEgarDGV.EnableHeadersVisualStyles = False
        Me.AkodEgarDGV.GridColor = System.Drawing.Color.Gainsboro
        Me.AkodEgarDGV.Location = New System.Drawing.Point(2, 115)
        Me.AkodEgarDGV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.AkodEgarDGV.MultiSelect = False
        Me.AkodEgarDGV.Name = "AkodEgarDGV"
        Me.AkodEgarDGV.ReadOnly = True
        Me.AkodEgarDGV.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.HotTrack
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AkodEgarDGV.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.AkodEgarDGV.RowHeadersVisible = False
        Me.AkodEgarDGV.RowHeadersWidth = 25
        Me.AkodEgarDGV.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.AkodEgarDGV.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.AkodEgarDGV.RowTemplate.Height = 30
        Me.AkodEgarDGV.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.AkodEgarDGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.AkodEgarDGV.Size = New System.Drawing.Size(1104, 453)
        Me.AkodEgarDGV.TabIndex = 11
        '
        'ContractNumberColumn
        '
        Me.ContractNumberColumn.DataPropertyName = "AkdNo"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ContractNumberColumn.DefaultCellStyle = DataGridViewCellStyle16
        Me.ContractNumberColumn.HeaderText = "رقم العقد"
        Me.ContractNumberColumn.Name = "AkdNo"
        Me.ContractNumberColumn.ReadOnly = True
        '
        'TypeColumn
        '
        Me.TypeColumn.DataPropertyName = "typ"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.TypeColumn.DefaultCellStyle = DataGridViewCellStyle17
        Me.TypeColumn.HeaderText = "نوع العقار"
        Me.TypeColumn.Name = "typ"
        Me.TypeColumn.ReadOnly = True
        '
        'PropertyNameColumn
        '
        Me.PropertyNameColumn.DataPropertyName = "AqarNam"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PropertyNameColumn.DefaultCellStyle = DataGridViewCellStyle20
        Me.PropertyNameColumn.HeaderText = "إسم العقار"
        Me.PropertyNameColumn.Name = "AqarNam"
        Me.PropertyNameColumn.ReadOnly = True
        Me.PropertyNameColumn.Width = 200
        '
        'AmelNam
        '
        Me.AmelNam.DataPropertyName = "AmelNam"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AmelNam.DefaultCellStyle = DataGridViewCellStyle21
        Me.AmelNam.HeaderText = "إسم العميل"
        Me.AmelNam.Name = "AmelNam"
        Me.AmelNam.ReadOnly = True
        Me.AmelNam.Width = 200
        '
        'StartEgarTx
        '
        Me.StartEgarTx.DataPropertyName = "StartEgarTx"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.StartEgarTx.DefaultCellStyle = DataGridViewCellStyle22
        Me.StartEgarTx.HeaderText = "من التاريخ"
        Me.StartEgarTx.Name = "StartEgarTx"
        Me.StartEgarTx.ReadOnly = True
        '
        'EndEgarTx
        '
        Me.EndEgarTx.DataPropertyName = "EndEgarTx"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.EndEgarTx.DefaultCellStyle = DataGridViewCellStyle23
        Me.EndEgarTx.HeaderText = "إلى التاريخ"
        Me.EndEgarTx.Name = "EndEgarTx"
        Me.EndEgarTx.ReadOnly = True
        '
        'DueColumn
        '
        Me.DueColumn.DataPropertyName = "DRqm"
        Me.DueColumn.HeaderText = "أيام"
        Me.DueColumn.Name = "DRqm"
        Me.DueColumn.ReadOnly = True
        Me.DueColumn.Width = 45
        '
        'PricEgar
        '
        Me.PricEgar.DataPropertyName = "PricEgar"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle24.Format = "N2"
        DataGridViewCellStyle24.NullValue = Nothing
        Me.PricEgar.DefaultCellStyle = DataGridViewCellStyle24
        Me.PricEgar.HeaderText = "سعر الإيجار"
        Me.PricEgar.Name = "PricEgar"
        Me.PricEgar.ReadOnly = True
        '
        'Pid
        '
        Me.Pid.DataPropertyName = "Pid"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle25.Format = "N2"
        Me.Pid.DefaultCellStyle = DataGridViewCellStyle25
        Me.Pid.HeaderText = "سعر الإيجار المدفوع"
        Me.Pid.Name = "Pid"
        Me.Pid.ReadOnly = True
        '
        'BalanceColumn
        '
        Me.BalanceColumn.DataPropertyName = "Blnc"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle26.Format = "N2"
        Me.BalanceColumn.DefaultCellStyle = DataGridViewCellStyle26
        Me.BalanceColumn.HeaderText = "سعر الإيجار المتبقي"
        Me.BalanceColumn.Name = "Blnc"
        Me.BalanceColumn.ReadOnly = True
        '
        'AmelMobil
        '
        Me.AmelMobil.DataPropertyName = "AmelMobil"
        Me.AmelMobil.HeaderText = ""
        Me.AmelMobil.MinimumWidth = 2
        Me.AmelMobil.Name = "AmelMobil"
        Me.AmelMobil.ReadOnly = True
        Me.AmelMobil.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.AmelMobil.Visible = False
        Me.AmelMobil.Width = 2
        '
        'StartEgar
        '
        Me.StartEgar.DataPropertyName = "StartEgar"
        Me.StartEgar.HeaderText = ""
        Me.StartEgar.MinimumWidth = 2
        Me.StartEgar.Name = "StartEgar"
        Me.StartEgar.ReadOnly = True
        Me.StartEgar.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.StartEgar.Visible = False
        Me.StartEgar.Width = 2
        '
        'EndEgar
        '
        Me.EndEgar.DataPropertyName = "EndEgar"
        Me.EndEgar.HeaderText = ""
        Me.EndEgar.MinimumWidth = 2
        Me.EndEgar.Name = "EndEgar"
        Me.EndEgar.ReadOnly = True
        Me.EndEgar.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.EndEgar.Visible = False
        Me.EndEgar.Width = 2
        '
        'MalkNam
        '
        Me.MalkNam.DataPropertyName = "MalkNam"
        Me.MalkNam.HeaderText = ""
        Me.MalkNam.Name = "MalkNam"
        Me.MalkNam.ReadOnly = True
        Me.MalkNam.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MalkNam.Visible = False
        '
        'barTitl
        '
        Me.barTitl.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.barTitl.ColumnCount = 7
        Me.barTitl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.barTitl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.barTitl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.barTitl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.barTitl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.barTitl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.barTitl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.barTitl.Controls.Add(Me.PictureBox1, 0, 0)
        Me.barTitl.Controls.Add(Me.titlForm, 1, 0)
        Me.barTitl.Controls.Add(Me.ButClose, 6, 0)
        Me.barTitl.Controls.Add(Me.ButMaximize, 5, 0)
        Me.barTitl.Controls.Add(Me.ButNormal, 4, 0)
        Me.barTitl.Controls.Add(Me.ButMinimize, 3, 0)
        Me.barTitl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.barTitl.ForeColor = System.Drawing.Color.White
        Me.barTitl.Location = New System.Drawing.Point(0, 0)
        Me.barTitl.Margin = New System.Windows.Forms.Padding(0)
        Me.barTitl.Name = "barTitl"
        Me.barTitl.RowCount = 1
        Me.barTitl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.barTitl.Size = New System.Drawing.Size(1108, 26)
        Me.barTitl.TabIndex = 1
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = Global.App.ImageAssets.ImageResources.BitmapResource35()
        Me.PictureBox1.Location = New System.Drawing.Point(1076, 0)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 26)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'titlForm
        '
        Me.titlForm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.titlForm.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.titlForm.Location = New System.Drawing.Point(103, 0)
        Me.titlForm.Name = "titlForm"
        Me.titlForm.Size = New System.Drawing.Size(970, 26)
        Me.titlForm.TabIndex = 0
        Me.titlForm.Text = "البحث عن عقد أو إسم عميل"
        Me.titlForm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButClose
        '
        Me.ButClose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButClose.FlatAppearance.BorderSize = 0
        Me.ButClose.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ButClose.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ButClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButClose.Image = Global.App.ImageAssets.ImageResources.BitmapResource23()
        Me.ButClose.Location = New System.Drawing.Point(0, 0)
        Me.ButClose.Margin = New System.Windows.Forms.Padding(0)
        Me.ButClose.Name = "ButClose"
        Me.ButClose.Size = New System.Drawing.Size(25, 26)
        Me.ButClose.TabIndex = 4
        Me.ButClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButClose.UseVisualStyleBackColor = False
        '
        'ButMaximize
        '
        Me.ButMaximize.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButMaximize.FlatAppearance.BorderSize = 0
        Me.ButMaximize.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ButMaximize.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ButMaximize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButMaximize.Image = Global.App.ImageAssets.ImageResources.BitmapResource49()
        Me.ButMaximize.Location = New System.Drawing.Point(25, 0)
        Me.ButMaximize.Margin = New System.Windows.Forms.Padding(0)
        Me.ButMaximize.Name = "ButMaximize"
        Me.ButMaximize.Size = New System.Drawing.Size(25, 26)
        Me.ButMaximize.TabIndex = 3
        Me.ButMaximize.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButMaximize.UseVisualStyleBackColor = False
        '
        'ButNormal
        '
        Me.ButNormal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButNormal.FlatAppearance.BorderSize = 0
        Me.ButNormal.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ButNormal.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ButNormal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButNormal.Image = Global.App.ImageAssets.ImageResources.BitmapResource57()
        Me.ButNormal.Location = New System.Drawing.Point(50, 0)
        Me.ButNormal.Margin = New System.Windows.Forms.Padding(0)
        Me.ButNormal.Name = "ButNormal"
        Me.ButNormal.Size = New System.Drawing.Size(25, 26)
        Me.ButNormal.TabIndex = 2
        Me.ButNormal.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButNormal.UseVisualStyleBackColor = False
        Me.ButNormal.Visible = False
        '
        'ButMinimize
        '
        Me.ButMinimize.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButMinimize.FlatAppearance.BorderSize = 0
        Me.ButMinimize.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ButMinimize.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ButMinimize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButMinimize.Image = Global.App.ImageAssets.ImageResources.BitmapResource52()
        Me.ButMinimize.Location = New System.Drawing.Point(75, 0)
        Me.ButMinimize.Margin = New System.Windows.Forms.Padding(0)
        Me.ButMinimize.Name = "ButMinimize"
        Me.ButMinimize.Size = New System.Drawing.Size(25, 26)
        Me.ButMinimize.TabIndex = 1
        Me.ButMinimize.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButMinimize.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel5.Location = New System.Drawing.Point(1110, 3)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1, 594)
        Me.Panel5.TabIndex = 99
        '
        'Panel6
        '
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel6.Location = New System.Drawing.Point(3, 3)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1, 594)
        Me.Panel6.TabIndex = 99
        '
        'ContextMenuStrip4
        '
        Me.GridContextMenu.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridContextMenu.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GridContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WSUP, Me.ToolStripSeparator4, Me.ToolStripMenuItem8})
        Me.GridContextMenu.Name = "ContextMenuStrip4"
        Me.GridContextMenu.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GridContextMenu.ShowCheckMargin = True
        Me.GridContextMenu.ShowImageMargin = False
        Me.GridContextMenu.Size = New System.Drawing.Size(159, 58)
        '
        'WSUP
        '
        Me.WSUP.Name = "WSUP"
        Me.WSUP.Size = New System.Drawing.Size(158, 24)
        Me.WSUP.Text = "تحديث الجدول"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(155, 6)
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ToolStripMenuItem8.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(158, 24)
        Me.ToolStripMenuItem8.Text = "غلق القائمة"
        '
        'OleDbDataAdapter1
        '
        Me.ContractDataAdapter.DeleteCommand = Me.DeleteCommand
        Me.ContractDataAdapter.InsertCommand = Me.InsertCommand
        Me.ContractDataAdapter.SelectCommand = Me.SelectCommand
        Me.ContractDataAdapter.UpdateCommand = Me.UpdateCommand
        '
        'ContextMenuStrip7
        '
        Me.AMenu.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AMenu.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.AMenu.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.AMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMAll, Me.OpenMenuItem, Me.SaveMenuItem, Me.PrintMenuItem, Me.ExportMenuItem, Me.SearchMenuItem, Me.HelpMenuItem, Me.ToolStripSeparator2, Me.ReportMenuItem, Me.ToolStripSeparator1, Me.BClos})
        Me.AMenu.Name = "ContextMenuStrip4"
        Me.AMenu.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.AMenu.ShowImageMargin = False
        Me.AMenu.Size = New System.Drawing.Size(194, 232)
        '
        'TSMAll
        '
        Me.TSMAll.Name = "TSMAll"
        Me.TSMAll.Size = New System.Drawing.Size(193, 24)
        Me.TSMAll.Text = "عرض كل محتويات الجدول"
        '
        'OpenMenuItem
        '
        Me.OpenMenuItem.ForeColor = System.Drawing.Color.Black
        Me.OpenMenuItem.Name = "TSM0"
        Me.OpenMenuItem.Size = New System.Drawing.Size(193, 24)
        Me.OpenMenuItem.Text = "الإيجارات التي تنتهي اليوم"
        '
        'SaveMenuItem
        '
        Me.SaveMenuItem.ForeColor = System.Drawing.Color.Black
        Me.SaveMenuItem.Name = "TSM7"
        Me.SaveMenuItem.Size = New System.Drawing.Size(193, 24)
        Me.SaveMenuItem.Text = "الإيجارات التي تنتهي بعد أسبوع"
        '
        'PrintMenuItem
        '
        Me.PrintMenuItem.ForeColor = System.Drawing.Color.Black
        Me.PrintMenuItem.Name = "TSM14"
        Me.PrintMenuItem.Size = New System.Drawing.Size(193, 24)
        Me.PrintMenuItem.Text = "الإيجارات التي تنتهي بعد أسبوعين"
        '
        'ExportMenuItem
        '
        Me.ExportMenuItem.ForeColor = System.Drawing.Color.Black
        Me.ExportMenuItem.Name = "TSM30"
        Me.ExportMenuItem.Size = New System.Drawing.Size(193, 24)
        Me.ExportMenuItem.Text = "الإيجارات التي تنتهي خلال شهر"
        '
        'SearchMenuItem
        '
        Me.SearchMenuItem.ForeColor = System.Drawing.Color.Black
        Me.SearchMenuItem.Name = "TSMmm"
        Me.SearchMenuItem.Size = New System.Drawing.Size(193, 24)
        Me.SearchMenuItem.Text = "الإيجارات التي تنتهي خلال عدة أشهر"
        '
        'HelpMenuItem
        '
        Me.HelpMenuItem.ForeColor = System.Drawing.Color.Black
        Me.HelpMenuItem.Name = "TSMyy"
        Me.HelpMenuItem.Size = New System.Drawing.Size(193, 24)
        Me.HelpMenuItem.Text = "الإيجارات التي تنتهي خلال سنة ميلادية"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(190, 6)
        '
        'ReportMenuItem
        '
        Me.ReportMenuItem.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ReportMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ReportMenuItem.Name = "TSMmlgy"
        Me.ReportMenuItem.Size = New System.Drawing.Size(193, 24)
        Me.ReportMenuItem.Text = "الإيجارات المنتهية غير المجددة"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(190, 6)
        '
        'BClos
        '
        Me.BClos.ForeColor = System.Drawing.Color.Black
        Me.BClos.Name = "BClos"
        Me.BClos.Size = New System.Drawing.Size(193, 24)
        Me.BClos.Text = "غلق القائمة"
        '
        'ContextMenuStrip3
        '
        Me.JMenu.BackColor = System.Drawing.Color.WhiteSmoke
        Me.JMenu.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.JMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditMenuItem, Me.DeleteMenuItem, Me.RefreshMenuItem, Me.ImportMenuItem, Me.ExitMenuItem, Me.SettingsMenuItem, Me.ToolStr, Me.CopyMenuItem})
        Me.JMenu.Name = "ContextMenuStrip4"
        Me.JMenu.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.JMenu.ShowCheckMargin = True
        Me.JMenu.ShowImageMargin = False
        Me.JMenu.Size = New System.Drawing.Size(149, 178)
        '
        'EditMenuItem
        '
        Me.EditMenuItem.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EditMenuItem.ForeColor = System.Drawing.Color.Black
        Me.EditMenuItem.Name = "Tsm1"
        Me.EditMenuItem.Size = New System.Drawing.Size(148, 24)
        Me.EditMenuItem.Text = "ايجار سنوي"
        '
        'DeleteMenuItem
        '
        Me.DeleteMenuItem.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DeleteMenuItem.ForeColor = System.Drawing.Color.Black
        Me.DeleteMenuItem.Name = "Tsm2"
        Me.DeleteMenuItem.Size = New System.Drawing.Size(148, 24)
        Me.DeleteMenuItem.Text = "اسم الايجار"
        '
        'RefreshMenuItem
        '
        Me.RefreshMenuItem.Name = "Tsm3"
        Me.RefreshMenuItem.Size = New System.Drawing.Size(148, 24)
        Me.RefreshMenuItem.Text = "عدد الايجار"
        '
        'ImportMenuItem
        '
        Me.ImportMenuItem.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ImportMenuItem.ForeColor = System.Drawing.Color.Black
        Me.ImportMenuItem.Name = "Tsm4"
        Me.ImportMenuItem.Size = New System.Drawing.Size(148, 24)
        Me.ImportMenuItem.Text = "مبلغ الايجار"
        '
        'ExitMenuItem
        '
        Me.ExitMenuItem.Name = "Tsm5"
        Me.ExitMenuItem.Size = New System.Drawing.Size(148, 24)
        Me.ExitMenuItem.Text = "مبلغ الاجمالي"
        '
        'SettingsMenuItem
        '
        Me.SettingsMenuItem.Name = "Tsm6"
        Me.SettingsMenuItem.Size = New System.Drawing.Size(148, 24)
        Me.SettingsMenuItem.Text = "اقل من او يساوي"
        '
        'ToolStr
        '
        Me.ToolStr.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ToolStr.Name = "ToolStr"
        Me.ToolStr.Size = New System.Drawing.Size(145, 6)
        '
        'CopyMenuItem
        '
        Me.CopyMenuItem.Name = "TsmC"
        Me.CopyMenuItem.Size = New System.Drawing.Size(148, 24)
        Me.CopyMenuItem.Text = "غلق القائمة"
        '
        'AkodEgarBS
        '
        Me.AkodEgarBS.DataMember = Me.ContractDataSet.AkodEgar.TableName
        Me.AkodEgarBS.DataSource = Me.ContractDataSet
        '
        'ContractDataSet
        '
        Me.ContractDataSet.DataSetName = "AQR_DS"
        Me.ContractDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'StrIDDataGridViewTextBoxColumn
        '
        Me.StrIDDataGridViewTextBoxColumn.DataPropertyName = "StrID"
        Me.StrIDDataGridViewTextBoxColumn.HeaderText = "StrID"
        Me.StrIDDataGridViewTextBoxColumn.Name = "StrIDDataGridViewTextBoxColumn"
        Me.StrIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.StrIDDataGridViewTextBoxColumn.Visible = False
        '
        'MalkNamDataGridViewTextBoxColumn
        '
        Me.MalkNamDataGridViewTextBoxColumn.DataPropertyName = "MalkNam"
        Me.MalkNamDataGridViewTextBoxColumn.HeaderText = "MalkNam"
        Me.MalkNamDataGridViewTextBoxColumn.Name = "MalkNamDataGridViewTextBoxColumn"
        Me.MalkNamDataGridViewTextBoxColumn.ReadOnly = True
        Me.MalkNamDataGridViewTextBoxColumn.Visible = False
        '
        'MalkMobilDataGridViewTextBoxColumn
        '
        Me.MalkMobilDataGridViewTextBoxColumn.DataPropertyName = "MalkMobil"
        Me.MalkMobilDataGridViewTextBoxColumn.HeaderText = "MalkMobil"
        Me.MalkMobilDataGridViewTextBoxColumn.Name = "MalkMobilDataGridViewTextBoxColumn"
        Me.MalkMobilDataGridViewTextBoxColumn.ReadOnly = True
        Me.MalkMobilDataGridViewTextBoxColumn.Visible = False
        '
        'AmelNamDataGridViewTextBoxColumn
        '
        Me.AmelNamDataGridViewTextBoxColumn.DataPropertyName = "AmelNam"
        Me.AmelNamDataGridViewTextBoxColumn.HeaderText = "AmelNam"
        Me.AmelNamDataGridViewTextBoxColumn.Name = "AmelNamDataGridViewTextBoxColumn"
        Me.AmelNamDataGridViewTextBoxColumn.ReadOnly = True
        Me.AmelNamDataGridViewTextBoxColumn.Visible = False
        '
        'AmelMobilDataGridViewTextBoxColumn
        '
        Me.AmelMobilDataGridViewTextBoxColumn.DataPropertyName = "AmelMobil"
        Me.AmelMobilDataGridViewTextBoxColumn.HeaderText = "AmelMobil"
        Me.AmelMobilDataGridViewTextBoxColumn.Name = "AmelMobilDataGridViewTextBoxColumn"
        Me.AmelMobilDataGridViewTextBoxColumn.ReadOnly = True
        Me.AmelMobilDataGridViewTextBoxColumn.Visible = False
        '
        'DRqmDataGridViewTextBoxColumn
        '
        Me.DRqmDataGridViewTextBoxColumn.DataPropertyName = "DRqm"
        Me.DRqmDataGridViewTextBoxColumn.HeaderText = "DRqm"
        Me.DRqmDataGridViewTextBoxColumn.Name = "DRqmDataGridViewTextBoxColumn"
        Me.DRqmDataGridViewTextBoxColumn.ReadOnly = True
        Me.DRqmDataGridViewTextBoxColumn.Visible = False
        '
        'EndEgarTxDataGridViewTextBoxColumn
        '
        Me.EndEgarTxDataGridViewTextBoxColumn.DataPropertyName = "EndEgarTx"
        Me.EndEgarTxDataGridViewTextBoxColumn.HeaderText = "EndEgarTx"
        Me.EndEgarTxDataGridViewTextBoxColumn.Name = "EndEgarTxDataGridViewTextBoxColumn"
        Me.EndEgarTxDataGridViewTextBoxColumn.ReadOnly = True
        Me.EndEgarTxDataGridViewTextBoxColumn.Visible = False
        '
        'EndEgarDataGridViewTextBoxColumn
        '
        Me.EndEgarDataGridViewTextBoxColumn.DataPropertyName = "EndEgar"
        Me.EndEgarDataGridViewTextBoxColumn.HeaderText = "EndEgar"
        Me.EndEgarDataGridViewTextBoxColumn.Name = "EndEgarDataGridViewTextBoxColumn"
        Me.EndEgarDataGridViewTextBoxColumn.ReadOnly = True
        Me.EndEgarDataGridViewTextBoxColumn.Visible = False
        '
        'StartEgarTxDataGridViewTextBoxColumn
        '
        Me.StartEgarTxDataGridViewTextBoxColumn.DataPropertyName = "StartEgarTx"
        Me.StartEgarTxDataGridViewTextBoxColumn.HeaderText = "StartEgarTx"
        Me.StartEgarTxDataGridViewTextBoxColumn.Name = "StartEgarTxDataGridViewTextBoxColumn"
        Me.StartEgarTxDataGridViewTextBoxColumn.ReadOnly = True
        Me.StartEgarTxDataGridViewTextBoxColumn.Visible = False
        '
        'StartEgarDataGridViewTextBoxColumn
        '
        Me.StartEgarDataGridViewTextBoxColumn.DataPropertyName = "StartEgar"
        Me.StartEgarDataGridViewTextBoxColumn.HeaderText = "StartEgar"
        Me.StartEgarDataGridViewTextBoxColumn.Name = "StartEgarDataGridViewTextBoxColumn"
        Me.StartEgarDataGridViewTextBoxColumn.ReadOnly = True
        Me.StartEgarDataGridViewTextBoxColumn.Visible = False
        '
        'BlncDataGridViewTextBoxColumn
        '
        Me.BlncDataGridViewTextBoxColumn.DataPropertyName = "Blnc"
        Me.BlncDataGridViewTextBoxColumn.HeaderText = "Blnc"
        Me.BlncDataGridViewTextBoxColumn.Name = "BlncDataGridViewTextBoxColumn"
        Me.BlncDataGridViewTextBoxColumn.ReadOnly = True
        Me.BlncDataGridViewTextBoxColumn.Visible = False
        '
        'PidDataGridViewTextBoxColumn
        '
        Me.PidDataGridViewTextBoxColumn.DataPropertyName = "Pid"
        Me.PidDataGridViewTextBoxColumn.HeaderText = "Pid"
        Me.PidDataGridViewTextBoxColumn.Name = "PidDataGridViewTextBoxColumn"
        Me.PidDataGridViewTextBoxColumn.ReadOnly = True
        Me.PidDataGridViewTextBoxColumn.Visible = False
        '
        'PricEgarDataGridViewTextBoxColumn
        '
        Me.PricEgarDataGridViewTextBoxColumn.DataPropertyName = "PricEgar"
        Me.PricEgarDataGridViewTextBoxColumn.HeaderText = "PricEgar"
        Me.PricEgarDataGridViewTextBoxColumn.Name = "PricEgarDataGridViewTextBoxColumn"
        Me.PricEgarDataGridViewTextBoxColumn.ReadOnly = True
        Me.PricEgarDataGridViewTextBoxColumn.Visible = False
        '
        'AkdNoDataGridViewTextBoxColumn
        '
        Me.AkdNoDataGridViewTextBoxColumn.DataPropertyName = "AkdNo"
        Me.AkdNoDataGridViewTextBoxColumn.HeaderText = "AkdNo"
        Me.AkdNoDataGridViewTextBoxColumn.Name = "AkdNoDataGridViewTextBoxColumn"
        Me.AkdNoDataGridViewTextBoxColumn.ReadOnly = True
        Me.AkdNoDataGridViewTextBoxColumn.Visible = False
        '
        'AqarNamDataGridViewTextBoxColumn
        '
        Me.AqarNamDataGridViewTextBoxColumn.DataPropertyName = "AqarNam"
        Me.AqarNamDataGridViewTextBoxColumn.HeaderText = "AqarNam"
        Me.AqarNamDataGridViewTextBoxColumn.Name = "AqarNamDataGridViewTextBoxColumn"
        Me.AqarNamDataGridViewTextBoxColumn.ReadOnly = True
        Me.AqarNamDataGridViewTextBoxColumn.Visible = False
        '
        'TypDataGridViewTextBoxColumn
        '
        Me.TypDataGridViewTextBoxColumn.DataPropertyName = "typ"
        Me.TypDataGridViewTextBoxColumn.HeaderText = "typ"
        Me.TypDataGridViewTextBoxColumn.Name = "TypDataGridViewTextBoxColumn"
        Me.TypDataGridViewTextBoxColumn.ReadOnly = True
        Me.TypDataGridViewTextBoxColumn.Visible = False
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn.Visible = False
        '
        'AkdEgar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ClientSize = New System.Drawing.Size(1114, 600)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.HomeLayoutPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "AkdEgar"
        Me.Padding = New System.Windows.Forms.Padding(3)
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "نافذة البحث"
        Me.HomeLayoutPanel.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel17.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.GBox.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        CType(Me.AkodEgarDGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.barTitl.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GridContextMenu.ResumeLayout(False)
        Me.AMenu.ResumeLayout(False)
        Me.JMenu.ResumeLayout(False)
        CType(Me.AkodEgarBS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContractDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AkodEgarBS.Sort = "StrID"
        Me.ResumeLayout(False)

    End Sub
End Class
