Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.HomeLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.DofatDGV = New System.Windows.Forms.DataGridView()
        Me.IdColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShipmentNoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateTextColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PropertyNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mont = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nots = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DocumentDateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StrID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.Dataset = New EjarPro.LeaseDataSet()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.GBox = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.BFind = New System.Windows.Forms.Button()
        Me.PayTypCb = New System.Windows.Forms.ComboBox()
        Me.PrintButton = New System.Windows.Forms.Button()
        Me.FifthButton = New System.Windows.Forms.Button()
        Me.NotTx = New System.Windows.Forms.TextBox()
        Me.FourthButton = New System.Windows.Forms.Button()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Mont2 = New System.Windows.Forms.TextBox()
        Me.Mont1 = New System.Windows.Forms.TextBox()
        Me.ThirdButton = New System.Windows.Forms.Button()
        Me.TsnifTx = New System.Windows.Forms.TextBox()
        Me.SecondButton = New System.Windows.Forms.Button()
        Me.NameTextBox = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.StartDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.EndDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.DateCheckBox = New System.Windows.Forms.CheckBox()
        Me.FirstButton = New System.Windows.Forms.Button()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.NumberTextBoxTwo = New System.Windows.Forms.TextBox()
        Me.NumberTextBoxOne = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.BViow = New System.Windows.Forms.Button()
        Me.BNew = New System.Windows.Forms.Button()
        Me.barTitl = New System.Windows.Forms.TableLayoutPanel()
        Me.ButClose = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.titlForm = New System.Windows.Forms.Label()
        Me.ButMaximize = New System.Windows.Forms.Button()
        Me.ButNormal = New System.Windows.Forms.Button()
        Me.ButMinimize = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.FileMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UsersMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LogoutMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BClos = New System.Windows.Forms.ToolStripMenuItem()
        Me.RowContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.TSMAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.GridMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.BAdd = New System.Windows.Forms.ToolStripMenuItem()
        Me.BEdit = New System.Windows.Forms.ToolStripMenuItem()
        Me.BDelt = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.MenuItemOne = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItemTwo = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItemThree = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItemFour = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItemFive = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItemSix = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStr = New System.Windows.Forms.ToolStripSeparator()
        Me.CustomMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Adapter = New System.Data.OleDb.OleDbDataAdapter()
        Me.SummaryCommand = New System.Data.OleDb.OleDbCommand()
        Me.ExportCommand = New System.Data.OleDb.OleDbCommand()
        Me.Command = New System.Data.OleDb.OleDbCommand()
        Me.TotalCommand = New System.Data.OleDb.OleDbCommand()
        Me.HomeLayout.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        CType(Me.DofatDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.GBox.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.barTitl.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RowContextMenu.SuspendLayout()
        Me.GridMenu.SuspendLayout()
        Me.TextMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'HomeLayout
        '
        Me.HomeLayout.ColumnCount = 1
        Me.HomeLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.HomeLayout.Controls.Add(Me.Panel1, 0, 1)
        Me.HomeLayout.Controls.Add(Me.barTitl, 0, 0)
        Me.HomeLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HomeLayout.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.HomeLayout.Location = New System.Drawing.Point(3, 3)
        Me.HomeLayout.Name = "TlpHom"
        Me.HomeLayout.RowCount = 2
        Me.HomeLayout.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.HomeLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.HomeLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.HomeLayout.Size = New System.Drawing.Size(1108, 595)
        Me.HomeLayout.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.TableLayoutPanel6)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel1.Location = New System.Drawing.Point(0, 26)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1108, 569)
        Me.Panel1.TabIndex = 2
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 1
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.DofatDGV, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.TableLayoutPanel11, 0, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 2
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 115.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(1108, 569)
        Me.TableLayoutPanel6.TabIndex = 1
        '
        'DofatDGV
        '
        Me.DofatDGV.AllowUserToAddRows = False
        Me.DofatDGV.AllowUserToDeleteRows = False
        Me.DofatDGV.AutoGenerateColumns = False
        Me.DofatDGV.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.DofatDGV.BackgroundColor = System.Drawing.Color.White
        Me.DofatDGV.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DofatDGV.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.DofatDGV.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.DarkRed
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DofatDGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DofatDGV.ColumnHeadersHeight = 30
        Me.DofatDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DofatDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdColumn, Me.ShipmentNoColumn, Me.DateTextColumn, Me.NameColumn, Me.PropertyNameColumn, Me.Mont, Me.Nots, Me.DocumentDateColumn, Me.TypeColumn, Me.StrID})
        Me.DofatDGV.DataSource = Me.DataBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DofatDGV.DefaultCellStyle = DataGridViewCellStyle2
        Me.DofatDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DofatDGV.EnableHeadersVisualStyles = False
        Me.DofatDGV.GridColor = System.Drawing.Color.Gainsboro
        Me.DofatDGV.Location = New System.Drawing.Point(2, 115)
        Me.DofatDGV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.DofatDGV.MultiSelect = False
        Me.DofatDGV.Name = "DofatDGV"
        Me.DofatDGV.ReadOnly = True
        Me.DofatDGV.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.HotTrack
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DofatDGV.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DofatDGV.RowHeadersVisible = False
        Me.DofatDGV.RowHeadersWidth = 25
        Me.DofatDGV.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.DofatDGV.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DofatDGV.RowTemplate.Height = 30
        Me.DofatDGV.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DofatDGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DofatDGV.Size = New System.Drawing.Size(1104, 454)
        Me.DofatDGV.TabIndex = 14
        '
        'IdColumn
        '
        Me.IdColumn.DataPropertyName = "ID"
        Me.IdColumn.HeaderText = "ID"
        Me.IdColumn.MinimumWidth = 2
        Me.IdColumn.Name = "ID"
        Me.IdColumn.ReadOnly = True
        Me.IdColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.IdColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.IdColumn.Width = 2
        '
        'ShipmentNoColumn
        '
        Me.ShipmentNoColumn.DataPropertyName = "SndNo"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ShipmentNoColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.ShipmentNoColumn.HeaderText = "رقم"
        Me.ShipmentNoColumn.Name = "SndNo"
        Me.ShipmentNoColumn.ReadOnly = True
        '
        'DateTextColumn
        '
        Me.DateTextColumn.DataPropertyName = "DatTx"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DateTextColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.DateTextColumn.HeaderText = "التاريخ"
        Me.DateTextColumn.Name = "DatTx"
        Me.DateTextColumn.ReadOnly = True
        '
        'NameColumn
        '
        Me.NameColumn.DataPropertyName = "Nam"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.NameColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.NameColumn.HeaderText = "المستفيد"
        Me.NameColumn.Name = "Nam"
        Me.NameColumn.ReadOnly = True
        Me.NameColumn.Width = 180
        '
        'PropertyNameColumn
        '
        Me.PropertyNameColumn.DataPropertyName = "AqarNam"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PropertyNameColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.PropertyNameColumn.HeaderText = "العقار"
        Me.PropertyNameColumn.Name = "AqarNam"
        Me.PropertyNameColumn.ReadOnly = True
        Me.PropertyNameColumn.Width = 170
        '
        'Mont
        '
        Me.Mont.DataPropertyName = "Mont"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.Format = "N0"
        DataGridViewCellStyle9.NullValue = Nothing
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Mont.DefaultCellStyle = DataGridViewCellStyle9
        Me.Mont.HeaderText = "المبلغ"
        Me.Mont.Name = "Mont"
        Me.Mont.ReadOnly = True
        '
        'Nots
        '
        Me.Nots.DataPropertyName = "Nots"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Nots.DefaultCellStyle = DataGridViewCellStyle10
        Me.Nots.HeaderText = "ملاحظات"
        Me.Nots.Name = "Nots"
        Me.Nots.ReadOnly = True
        Me.Nots.Width = 450
        '
        'DocumentDateColumn
        '
        Me.DocumentDateColumn.DataPropertyName = "Dat"
        Me.DocumentDateColumn.HeaderText = "التاريخ"
        Me.DocumentDateColumn.MinimumWidth = 2
        Me.DocumentDateColumn.Name = "Dat"
        Me.DocumentDateColumn.ReadOnly = True
        Me.DocumentDateColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DocumentDateColumn.Visible = False
        Me.DocumentDateColumn.Width = 2
        '
        'TypeColumn
        '
        Me.TypeColumn.DataPropertyName = "Typ"
        Me.TypeColumn.HeaderText = ""
        Me.TypeColumn.MinimumWidth = 2
        Me.TypeColumn.Name = "Typ"
        Me.TypeColumn.ReadOnly = True
        Me.TypeColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TypeColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.TypeColumn.Width = 2
        '
        'StrID
        '
        Me.StrID.DataPropertyName = "StrID"
        Me.StrID.HeaderText = ""
        Me.StrID.MinimumWidth = 2
        Me.StrID.Name = "StrID"
        Me.StrID.ReadOnly = True
        Me.StrID.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.StrID.Width = 2
        '
        'DataBindingSource
        '
        Me.DataBindingSource.DataMember = Me.Dataset.Dofat.TableName
        Me.DataBindingSource.DataSource = Me.Dataset
        '
        'Dataset
        '
        Me.Dataset.DataSetName = "AQR_DS"
        Me.Dataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TableLayoutPanel11.ColumnCount = 3
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 95.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.GBox, 2, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Panel2, 1, 0)
        Me.TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 1
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(1102, 109)
        Me.TableLayoutPanel11.TabIndex = 2
        '
        'GBox
        '
        Me.GBox.Controls.Add(Me.TableLayoutPanel1)
        Me.GBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GBox.Location = New System.Drawing.Point(3, 3)
        Me.GBox.Name = "GBox"
        Me.GBox.Size = New System.Drawing.Size(998, 103)
        Me.GBox.TabIndex = 1
        Me.GBox.TabStop = False
        Me.GBox.Text = "متقدم"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 8
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 161.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BFind, 7, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PayTypCb, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.PrintButton, 7, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.FifthButton, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.NotTx, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.FourthButton, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.ThirdButton, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TsnifTx, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.SecondButton, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.NameTextBox, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.DateCheckBox, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.FirstButton, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel4, 1, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 22)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(992, 78)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(914, 3)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(76, 44)
        Me.Label7.TabIndex = 102
        Me.Label7.Text = "نوع السند"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.BFind.Size = New System.Drawing.Size(164, 50)
        Me.BFind.TabIndex = 12
        Me.BFind.Text = "بحث"
        Me.BFind.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BFind.UseVisualStyleBackColor = True
        '
        'PayTypCb
        '
        Me.PayTypCb.BackColor = System.Drawing.Color.MistyRose
        Me.PayTypCb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PayTypCb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PayTypCb.FormattingEnabled = True
        Me.PayTypCb.Items.AddRange(New Object() {"الكل", "إيجار", "إيرادات", "صيانة", "مصاريف عامة", "منسوبين", "ضرائب"})
        Me.PayTypCb.Location = New System.Drawing.Point(912, 50)
        Me.PayTypCb.Margin = New System.Windows.Forms.Padding(0)
        Me.PayTypCb.Name = "PayTypCb"
        Me.PayTypCb.Size = New System.Drawing.Size(80, 26)
        Me.PayTypCb.TabIndex = 101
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
        Me.PrintButton.Size = New System.Drawing.Size(164, 28)
        Me.PrintButton.TabIndex = 13
        Me.PrintButton.Text = "طباعة"
        Me.PrintButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.PrintButton.UseVisualStyleBackColor = True
        '
        'FifthButton
        '
        Me.FifthButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FifthButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FifthButton.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.FifthButton.Image = Global.App.ImageAssets.ImageResources.BitmapResource21
        Me.FifthButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.FifthButton.Location = New System.Drawing.Point(165, 1)
        Me.FifthButton.Margin = New System.Windows.Forms.Padding(1)
        Me.FifthButton.Name = "B5"
        Me.FifthButton.Size = New System.Drawing.Size(125, 48)
        Me.FifthButton.TabIndex = 5
        Me.FifthButton.Text = "ملاحظات"
        Me.FifthButton.UseVisualStyleBackColor = True
        '
        'NotTx
        '
        Me.NotTx.BackColor = System.Drawing.Color.White
        Me.NotTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NotTx.Location = New System.Drawing.Point(165, 51)
        Me.NotTx.Margin = New System.Windows.Forms.Padding(1)
        Me.NotTx.MaxLength = 60
        Me.NotTx.Name = "NotTx"
        Me.NotTx.Size = New System.Drawing.Size(125, 26)
        Me.NotTx.TabIndex = 11
        '
        'FourthButton
        '
        Me.FourthButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FourthButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FourthButton.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.FourthButton.Image = Global.App.ImageAssets.ImageResources.BitmapResource21
        Me.FourthButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.FourthButton.Location = New System.Drawing.Point(292, 1)
        Me.FourthButton.Margin = New System.Windows.Forms.Padding(1)
        Me.FourthButton.Name = "B4"
        Me.FourthButton.Size = New System.Drawing.Size(140, 48)
        Me.FourthButton.TabIndex = 4
        Me.FourthButton.Text = "المبلغ"
        Me.FourthButton.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.Controls.Add(Me.Mont2, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Mont1, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(291, 50)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(142, 28)
        Me.TableLayoutPanel3.TabIndex = 10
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
        Me.Mont2.Size = New System.Drawing.Size(85, 26)
        Me.Mont2.TabIndex = 2
        Me.Mont2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Mont2.Visible = False
        '
        'Mont1
        '
        Me.Mont1.BackColor = System.Drawing.Color.White
        Me.Mont1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Mont1.Location = New System.Drawing.Point(88, 1)
        Me.Mont1.Margin = New System.Windows.Forms.Padding(1)
        Me.Mont1.MaxLength = 60
        Me.Mont1.Name = "Mont1"
        Me.Mont1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Mont1.Size = New System.Drawing.Size(53, 26)
        Me.Mont1.TabIndex = 1
        Me.Mont1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ThirdButton
        '
        Me.ThirdButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ThirdButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ThirdButton.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ThirdButton.Image = Global.App.ImageAssets.ImageResources.BitmapResource21
        Me.ThirdButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ThirdButton.Location = New System.Drawing.Point(434, 1)
        Me.ThirdButton.Margin = New System.Windows.Forms.Padding(1)
        Me.ThirdButton.Name = "B3"
        Me.ThirdButton.Size = New System.Drawing.Size(118, 48)
        Me.ThirdButton.TabIndex = 3
        Me.ThirdButton.Text = "المستند"
        Me.ThirdButton.UseVisualStyleBackColor = True
        '
        'TsnifTx
        '
        Me.TsnifTx.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TsnifTx.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TsnifTx.BackColor = System.Drawing.Color.White
        Me.TsnifTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TsnifTx.Location = New System.Drawing.Point(434, 51)
        Me.TsnifTx.Margin = New System.Windows.Forms.Padding(1)
        Me.TsnifTx.MaxLength = 60
        Me.TsnifTx.Name = "TsnifTx"
        Me.TsnifTx.Size = New System.Drawing.Size(118, 26)
        Me.TsnifTx.TabIndex = 9
        '
        'SecondButton
        '
        Me.SecondButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SecondButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SecondButton.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.SecondButton.Image = Global.App.ImageAssets.ImageResources.BitmapResource21
        Me.SecondButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SecondButton.Location = New System.Drawing.Point(554, 1)
        Me.SecondButton.Margin = New System.Windows.Forms.Padding(1)
        Me.SecondButton.Name = "B2"
        Me.SecondButton.Size = New System.Drawing.Size(140, 48)
        Me.SecondButton.TabIndex = 2
        Me.SecondButton.Text = "المستفيد"
        Me.SecondButton.UseVisualStyleBackColor = True
        '
        'NameTextBox
        '
        Me.NameTextBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.NameTextBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.NameTextBox.BackColor = System.Drawing.Color.White
        Me.NameTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NameTextBox.Location = New System.Drawing.Point(554, 51)
        Me.NameTextBox.Margin = New System.Windows.Forms.Padding(1)
        Me.NameTextBox.MaxLength = 60
        Me.NameTextBox.Name = "NamTx"
        Me.NameTextBox.Size = New System.Drawing.Size(140, 26)
        Me.NameTextBox.TabIndex = 8
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.StartDatePicker, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.EndDatePicker, 1, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(695, 50)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(150, 28)
        Me.TableLayoutPanel2.TabIndex = 7
        '
        'StartDatePicker
        '
        Me.StartDatePicker.CustomFormat = "yyyy/MM/dd"
        Me.StartDatePicker.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StartDatePicker.Enabled = False
        Me.StartDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.StartDatePicker.Location = New System.Drawing.Point(76, 1)
        Me.StartDatePicker.Margin = New System.Windows.Forms.Padding(1)
        Me.StartDatePicker.Name = "Dat1"
        Me.StartDatePicker.RightToLeftLayout = True
        Me.StartDatePicker.Size = New System.Drawing.Size(73, 26)
        Me.StartDatePicker.TabIndex = 1
        '
        'EndDatePicker
        '
        Me.EndDatePicker.CustomFormat = "yyyy/MM/dd"
        Me.EndDatePicker.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EndDatePicker.Enabled = False
        Me.EndDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.EndDatePicker.Location = New System.Drawing.Point(1, 1)
        Me.EndDatePicker.Margin = New System.Windows.Forms.Padding(1)
        Me.EndDatePicker.Name = "Dat2"
        Me.EndDatePicker.RightToLeftLayout = True
        Me.EndDatePicker.Size = New System.Drawing.Size(73, 26)
        Me.EndDatePicker.TabIndex = 2
        '
        'DateCheckBox
        '
        Me.DateCheckBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DateCheckBox.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.DateCheckBox.FlatAppearance.BorderSize = 2
        Me.DateCheckBox.Location = New System.Drawing.Point(698, 3)
        Me.DateCheckBox.Name = "CBDat"
        Me.DateCheckBox.Padding = New System.Windows.Forms.Padding(0, 3, 25, 0)
        Me.DateCheckBox.Size = New System.Drawing.Size(144, 44)
        Me.DateCheckBox.TabIndex = 1
        Me.DateCheckBox.Text = "التاريخ"
        Me.DateCheckBox.UseVisualStyleBackColor = True
        '
        'FirstButton
        '
        Me.FirstButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FirstButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FirstButton.Font = New System.Drawing.Font("Tahoma", 9.5!)
        Me.FirstButton.Image = Global.App.ImageAssets.ImageResources.BitmapResource21
        Me.FirstButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.FirstButton.Location = New System.Drawing.Point(846, 1)
        Me.FirstButton.Margin = New System.Windows.Forms.Padding(1)
        Me.FirstButton.Name = "B1"
        Me.FirstButton.Size = New System.Drawing.Size(65, 48)
        Me.FirstButton.TabIndex = 0
        Me.FirstButton.Text = "رقم"
        Me.FirstButton.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.Controls.Add(Me.NumberTextBoxTwo, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.NumberTextBoxOne, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(845, 50)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(67, 28)
        Me.TableLayoutPanel4.TabIndex = 6
        '
        'NumberTextBoxTwo
        '
        Me.NumberTextBoxTwo.BackColor = System.Drawing.Color.White
        Me.NumberTextBoxTwo.Location = New System.Drawing.Point(1, 1)
        Me.NumberTextBoxTwo.Margin = New System.Windows.Forms.Padding(1)
        Me.NumberTextBoxTwo.MaxLength = 60
        Me.NumberTextBoxTwo.Name = "No2"
        Me.NumberTextBoxTwo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumberTextBoxTwo.Size = New System.Drawing.Size(36, 26)
        Me.NumberTextBoxTwo.TabIndex = 2
        Me.NumberTextBoxTwo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumberTextBoxTwo.Visible = False
        '
        'NumberTextBoxOne
        '
        Me.NumberTextBoxOne.BackColor = System.Drawing.Color.White
        Me.NumberTextBoxOne.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumberTextBoxOne.Location = New System.Drawing.Point(39, 1)
        Me.NumberTextBoxOne.Margin = New System.Windows.Forms.Padding(1)
        Me.NumberTextBoxOne.MaxLength = 60
        Me.NumberTextBoxOne.Name = "No1"
        Me.NumberTextBoxOne.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumberTextBoxOne.Size = New System.Drawing.Size(27, 26)
        Me.NumberTextBoxOne.TabIndex = 1
        Me.NumberTextBoxOne.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.BViow)
        Me.Panel2.Controls.Add(Me.BNew)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(1007, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(89, 103)
        Me.Panel2.TabIndex = 0
        '
        'BViow
        '
        Me.BViow.AutoSize = True
        Me.BViow.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BViow.Image = Global.App.ImageAssets.ImageResources.BitmapResource21
        Me.BViow.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BViow.Location = New System.Drawing.Point(0, 43)
        Me.BViow.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.BViow.Name = "BViow"
        Me.BViow.Size = New System.Drawing.Size(89, 60)
        Me.BViow.TabIndex = 2
        Me.BViow.Text = "إستعراض"
        Me.BViow.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.BViow.UseVisualStyleBackColor = True
        '
        'BNew
        '
        Me.BNew.AutoSize = True
        Me.BNew.Dock = System.Windows.Forms.DockStyle.Top
        Me.BNew.Image = Global.App.ImageAssets.ImageResources.BitmapResource05()
        Me.BNew.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BNew.Location = New System.Drawing.Point(0, 0)
        Me.BNew.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.BNew.Name = "BNew"
        Me.BNew.Size = New System.Drawing.Size(89, 47)
        Me.BNew.TabIndex = 1
        Me.BNew.Text = "إضافة"
        Me.BNew.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BNew.UseVisualStyleBackColor = True
        '
        'barTitl
        '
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
        Me.barTitl.Size = New System.Drawing.Size(1108, 26)
        Me.barTitl.TabIndex = 1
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
        Me.titlForm.Text = "سندات صرف"
        Me.titlForm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Panel5.Size = New System.Drawing.Size(1, 595)
        Me.Panel5.TabIndex = 99
        '
        'Panel6
        '
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel6.Location = New System.Drawing.Point(3, 3)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1, 595)
        Me.Panel6.TabIndex = 99
        '
        'FileMenuItem
        '
        Me.FileMenuItem.ForeColor = System.Drawing.Color.Black
        Me.FileMenuItem.Name = "TSM0"
        Me.FileMenuItem.Size = New System.Drawing.Size(280, 24)
        Me.FileMenuItem.Text = "خلال مدة صلاحية السند"
        '
        'EditMenuItem
        '
        Me.EditMenuItem.ForeColor = System.Drawing.Color.Black
        Me.EditMenuItem.Name = "TSMP1"
        Me.EditMenuItem.Size = New System.Drawing.Size(280, 24)
        Me.EditMenuItem.Text = "قبل مدة صلاحية السند"
        '
        'ViewMenuItem
        '
        Me.ViewMenuItem.ForeColor = System.Drawing.Color.Black
        Me.ViewMenuItem.Name = "TSM7"
        Me.ViewMenuItem.Size = New System.Drawing.Size(280, 24)
        Me.ViewMenuItem.Text = "للأسبوع"
        '
        'HelpMenuItem
        '
        Me.HelpMenuItem.ForeColor = System.Drawing.Color.Black
        Me.HelpMenuItem.Name = "TSM14"
        Me.HelpMenuItem.Size = New System.Drawing.Size(280, 24)
        Me.HelpMenuItem.Text = "لأقل من 2 أسابيع"
        '
        'ExitMenuItem
        '
        Me.ExitMenuItem.ForeColor = System.Drawing.Color.Black
        Me.ExitMenuItem.Name = "TSM30"
        Me.ExitMenuItem.Size = New System.Drawing.Size(280, 24)
        Me.ExitMenuItem.Text = "لأقل من 30 يوما"
        '
        'ReportsMenuItem
        '
        Me.ReportsMenuItem.ForeColor = System.Drawing.Color.Black
        Me.ReportsMenuItem.Name = "TSMw"
        Me.ReportsMenuItem.Size = New System.Drawing.Size(280, 24)
        Me.ReportsMenuItem.Text = "بعد مدة صلاحية السند"
        '
        'SettingsMenuItem
        '
        Me.SettingsMenuItem.ForeColor = System.Drawing.Color.Black
        Me.SettingsMenuItem.Name = "TSMPw"
        Me.SettingsMenuItem.Size = New System.Drawing.Size(280, 24)
        Me.SettingsMenuItem.Text = "قبل الإسبوع"
        '
        'UsersMenuItem
        '
        Me.UsersMenuItem.ForeColor = System.Drawing.Color.Black
        Me.UsersMenuItem.Name = "TSMmm"
        Me.UsersMenuItem.Size = New System.Drawing.Size(280, 24)
        Me.UsersMenuItem.Text = "بعد 30 يوما"
        '
        'AboutMenuItem
        '
        Me.AboutMenuItem.ForeColor = System.Drawing.Color.Black
        Me.AboutMenuItem.Name = "TSMPmm"
        Me.AboutMenuItem.Size = New System.Drawing.Size(280, 24)
        Me.AboutMenuItem.Text = "قبل 30 يوما"
        '
        'LogoutMenuItem
        '
        Me.LogoutMenuItem.ForeColor = System.Drawing.Color.Black
        Me.LogoutMenuItem.Name = "TSMyy"
        Me.LogoutMenuItem.Size = New System.Drawing.Size(280, 24)
        Me.LogoutMenuItem.Text = "بعد أكثر من 60 يوما"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(277, 6)
        '
        'BClos
        '
        Me.BClos.ForeColor = System.Drawing.Color.Black
        Me.BClos.Name = "BClos"
        Me.BClos.Size = New System.Drawing.Size(280, 24)
        Me.BClos.Text = "إغلاق القائمة"
        '
        'RowContextMenu
        '
        Me.RowContextMenu.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RowContextMenu.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.RowContextMenu.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.RowContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMAll, Me.FileMenuItem, Me.EditMenuItem, Me.ViewMenuItem, Me.HelpMenuItem, Me.ExitMenuItem, Me.ReportsMenuItem, Me.SettingsMenuItem, Me.UsersMenuItem, Me.AboutMenuItem, Me.LogoutMenuItem, Me.ToolStripSeparator1, Me.BClos})
        Me.RowContextMenu.Name = "ContextMenuStrip1"
        Me.RowContextMenu.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RowContextMenu.ShowImageMargin = False
        Me.RowContextMenu.Size = New System.Drawing.Size(281, 298)
        '
        'TSMAll
        '
        Me.TSMAll.Name = "TSMAll"
        Me.TSMAll.Size = New System.Drawing.Size(280, 24)
        Me.TSMAll.Text = "الكل"
        '
        'GridMenu
        '
        Me.GridMenu.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridMenu.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.GridMenu.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.GridMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BAdd, Me.BEdit, Me.BDelt, Me.PrintMenuItem, Me.ToolStripSeparator4, Me.ToolStripMenuItem8})
        Me.GridMenu.Name = "ContextMenuStrip1"
        Me.GridMenu.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GridMenu.ShowCheckMargin = True
        Me.GridMenu.ShowImageMargin = False
        Me.GridMenu.Size = New System.Drawing.Size(145, 130)
        '
        'BAdd
        '
        Me.BAdd.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.BAdd.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BAdd.ForeColor = System.Drawing.Color.White
        Me.BAdd.Name = "BAdd"
        Me.BAdd.Size = New System.Drawing.Size(144, 24)
        Me.BAdd.Text = "إضافة سند جديد"
        '
        'BEdit
        '
        Me.BEdit.BackColor = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.BEdit.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BEdit.ForeColor = System.Drawing.Color.White
        Me.BEdit.Name = "BEdit"
        Me.BEdit.Size = New System.Drawing.Size(144, 24)
        Me.BEdit.Text = "تعديل على السند المحدد"
        '
        'BDelt
        '
        Me.BDelt.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.BDelt.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BDelt.ForeColor = System.Drawing.Color.White
        Me.BDelt.Name = "BDelt"
        Me.BDelt.Size = New System.Drawing.Size(144, 24)
        Me.BDelt.Text = "حذف السند المحدد"
        '
        'PrintMenuItem
        '
        Me.PrintMenuItem.Name = "BPrntSK"
        Me.PrintMenuItem.Size = New System.Drawing.Size(144, 24)
        Me.PrintMenuItem.Text = "طباعة شريط"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(141, 6)
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ToolStripMenuItem8.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(144, 24)
        Me.ToolStripMenuItem8.Text = "إغلاق القائمة"
        '
        'TextMenu
        '
        Me.TextMenu.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextMenu.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.TextMenu.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.TextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItemOne, Me.MenuItemTwo, Me.MenuItemThree, Me.MenuItemFour, Me.MenuItemFive, Me.MenuItemSix, Me.ToolStr, Me.CustomMenuItem})
        Me.TextMenu.Name = "ContextMenuStrip1"
        Me.TextMenu.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextMenu.ShowCheckMargin = True
        Me.TextMenu.ShowImageMargin = False
        Me.TextMenu.Size = New System.Drawing.Size(149, 178)
        '
        'MenuItemOne
        '
        Me.MenuItemOne.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MenuItemOne.ForeColor = System.Drawing.Color.Black
        Me.MenuItemOne.Name = "Tsm1"
        Me.MenuItemOne.Size = New System.Drawing.Size(148, 24)
        Me.MenuItemOne.Text = ResourceStrings.StringTable.GetString(36964)
        '
        'MenuItemTwo
        '
        Me.MenuItemTwo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MenuItemTwo.ForeColor = System.Drawing.Color.Black
        Me.MenuItemTwo.Name = "Tsm2"
        Me.MenuItemTwo.Size = New System.Drawing.Size(148, 24)
        Me.MenuItemTwo.Text = ResourceStrings.StringTable.GetString(11520)
        '
        'MenuItemThree
        '
        Me.MenuItemThree.Name = "Tsm3"
        Me.MenuItemThree.Size = New System.Drawing.Size(148, 24)
        Me.MenuItemThree.Text = ResourceStrings.StringTable.GetString(37006)
        '
        'MenuItemFour
        '
        Me.MenuItemFour.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MenuItemFour.ForeColor = System.Drawing.Color.Black
        Me.MenuItemFour.Name = "Tsm4"
        Me.MenuItemFour.Size = New System.Drawing.Size(148, 24)
        Me.MenuItemFour.Text = ResourceStrings.StringTable.GetString(37032)
        '
        'MenuItemFive
        '
        Me.MenuItemFive.Name = "Tsm5"
        Me.MenuItemFive.Size = New System.Drawing.Size(148, 24)
        Me.MenuItemFive.Text = ResourceStrings.StringTable.GetString(37062)
        '
        'MenuItemSix
        '
        Me.MenuItemSix.Name = "Tsm6"
        Me.MenuItemSix.Size = New System.Drawing.Size(148, 24)
        Me.MenuItemSix.Text = ResourceStrings.StringTable.GetString(37092)
        '
        'ToolStr
        '
        Me.ToolStr.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ToolStr.Name = "ToolStr"
        Me.ToolStr.Size = New System.Drawing.Size(145, 6)
        '
        'CustomMenuItem
        '
        Me.CustomMenuItem.Name = "TsmC"
        Me.CustomMenuItem.Size = New System.Drawing.Size(148, 24)
        Me.CustomMenuItem.Text = "إغلاق القائمة"
        '
        'Adapter
        '
        Me.Adapter.DeleteCommand = Me.Command
        Me.Adapter.InsertCommand = Me.SummaryCommand
        Me.Adapter.SelectCommand = Me.TotalCommand
        Me.Adapter.UpdateCommand = Me.ExportCommand
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkRed
        Me.ClientSize = New System.Drawing.Size(1114, 601)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.HomeLayout)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "SndSR"
        Me.Padding = New System.Windows.Forms.Padding(3)
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "سندات صرف"
        AddHandler Me.Load, AddressOf Me.ResetFormState
        AddHandler Me.KeyDown, AddressOf Me.HandleKeyDown
        AddHandler Me.Mont1.KeyPress, AddressOf Me.HandleFilterKeyPress
        AddHandler Me.Mont2.KeyPress, AddressOf Me.HandleFilterKeyPress
        AddHandler Me.NumberTextBoxOne.KeyPress, AddressOf Me.HandleFilterKeyPress
        AddHandler Me.NumberTextBoxTwo.KeyPress, AddressOf Me.HandleFilterKeyPress
        Me.HomeLayout.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        CType(Me.DofatDGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dataset, System.ComponentModel.ISupportInitialize).EndInit()
        'Set once the binding source and its dataset are initialized: Mono's BindingSource refuses a sort before.
        Me.DataBindingSource.Sort = "StrID"
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.GBox.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.barTitl.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RowContextMenu.ResumeLayout(False)
        Me.GridMenu.ResumeLayout(False)
        Me.TextMenu.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
