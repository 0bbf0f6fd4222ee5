Partial Class ContractsForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ContractsForm))
        Me.HomeLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.DofatDGV = New System.Windows.Forms.DataGridView()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SndNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatTx = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmelNam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AqarNam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mont = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nots = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Typ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StrID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PayTyp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bank = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AqarID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SetItemsBindingSource(New System.Windows.Forms.BindingSource(Me._components))
        Me.ReportData = New EjarPro.LeaseDataSet()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.GBox = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PayTypCb = New System.Windows.Forms.ComboBox()
        Me.BFind = New System.Windows.Forms.Button()
        Me.PrintButton = New System.Windows.Forms.Button()
        Me.FifthActionButton = New System.Windows.Forms.Button()
        Me.NotTx = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Mont2 = New System.Windows.Forms.TextBox()
        Me.Mont1 = New System.Windows.Forms.TextBox()
        Me.FourthActionButton = New System.Windows.Forms.Button()
        Me.B3 = New System.Windows.Forms.Button()
        Me.TsnifTx = New System.Windows.Forms.TextBox()
        Me.SecondActionButton = New System.Windows.Forms.Button()
        Me.NameTextBox = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.StartDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.EndDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.DateCheckBox = New System.Windows.Forms.CheckBox()
        Me.B1 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.SecondNumberTextBox = New System.Windows.Forms.TextBox()
        Me.FirstNumberTextBox = New System.Windows.Forms.TextBox()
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
        Me.FilePrintMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchAllMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsAdvancedMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LogoutMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BClos = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetGridContextMenu(New System.Windows.Forms.ContextMenuStrip(Me._components))
        Me.TSMAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetRowContextMenu(New System.Windows.Forms.ContextMenuStrip(Me._components))
        Me.BAdd = New System.Windows.Forms.ToolStripMenuItem()
        Me.BEdit = New System.Windows.Forms.ToolStripMenuItem()
        Me.BDelt = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BPrntBill = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetDataAdapter(New System.Data.OleDb.OleDbDataAdapter())
        Me.SetSelectCommand(New System.Data.OleDb.OleDbCommand())
        Me.SetInsertCommand(New System.Data.OleDb.OleDbCommand())
        Me.SetUpdateCommand(New System.Data.OleDb.OleDbCommand())
        Me.SetDeleteCommand(New System.Data.OleDb.OleDbCommand())
        Me.SetSearchContextMenu(New System.Windows.Forms.ContextMenuStrip(Me._components))
        Me.FirstMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SecondMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThirdMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FourthMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FifthMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SixthMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStr = New System.Windows.Forms.ToolStripSeparator()
        Me.TsmC = New System.Windows.Forms.ToolStripMenuItem()
        Me.HomeLayoutPanel.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        CType(Me.DofatDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetItemsBindingSource(), System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.GBox.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.barTitl.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GetGridContextMenu().SuspendLayout()
        Me.GetRowContextMenu().SuspendLayout()
        Me.GetSearchContextMenu().SuspendLayout()
        Me.SuspendLayout()
        '
        'HomeLayoutPanel
        '
        Me.HomeLayoutPanel.ColumnCount = 1
        Me.HomeLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.HomeLayoutPanel.Controls.Add(Me.Panel1, 0, 1)
        Me.HomeLayoutPanel.Controls.Add(Me.barTitl, 0, 0)
        Me.HomeLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HomeLayoutPanel.Font = New System.Drawing.Font(My.Settings.SystemFont, 10.0!, System.Drawing.FontStyle.Bold)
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
        Me.Panel1.Controls.Add(Me.TableLayoutPanel6)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Font = New System.Drawing.Font(My.Settings.SystemFont, 10.0!)
        Me.Panel1.Location = New System.Drawing.Point(0, 26)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1108, 568)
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
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(1108, 568)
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
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Green
        DataGridViewCellStyle3.Font = New System.Drawing.Font(My.Settings.SystemFont, 10.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DofatDGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DofatDGV.ColumnHeadersHeight = 30
        Me.DofatDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DofatDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.SndNo, Me.DatTx, Me.AmelNam, Me.AqarNam, Me.Mont, Me.Nots, Me.Dat, Me.Typ, Me.StrID, Me.PayTyp, Me.Bank, Me.AqarID})
        Me.DofatDGV.DataSource = Me.GetItemsBindingSource()
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font(My.Settings.SystemFont, 10.0!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DofatDGV.DefaultCellStyle = DataGridViewCellStyle4
        Me.DofatDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DofatDGV.EnableHeadersVisualStyles = False
        Me.DofatDGV.GridColor = System.Drawing.Color.Gainsboro
        Me.DofatDGV.Location = New System.Drawing.Point(2, 115)
        Me.DofatDGV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.DofatDGV.MultiSelect = False
        Me.DofatDGV.Name = "DofatDGV"
        Me.DofatDGV.ReadOnly = True
        Me.DofatDGV.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle5.Font = New System.Drawing.Font(My.Settings.SystemFont, 10.0!)
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.HotTrack
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DofatDGV.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DofatDGV.RowHeadersVisible = False
        Me.DofatDGV.RowHeadersWidth = 25
        Me.DofatDGV.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle6.Font = New System.Drawing.Font(My.Settings.SystemFont, 10.0!)
        Me.DofatDGV.RowsDefaultCellStyle = DataGridViewCellStyle6
        Me.DofatDGV.RowTemplate.Height = 30
        Me.DofatDGV.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DofatDGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DofatDGV.Size = New System.Drawing.Size(1104, 453)
        Me.DofatDGV.TabIndex = 14
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        Me.ID.HeaderText = "ID"
        Me.ID.MinimumWidth = 2
        Me.ID.Name = "id_sndk"
        Me.ID.ReadOnly = True
        Me.ID.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ID.Width = 2
        '
        'SndNo
        '
        Me.SndNo.DataPropertyName = "SndNo"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.SndNo.DefaultCellStyle = DataGridViewCellStyle7
        Me.SndNo.HeaderText = "الرقم"
        Me.SndNo.Name = "SndNo"
        Me.SndNo.ReadOnly = True
        '
        'DatTx
        '
        Me.DatTx.DataPropertyName = "DatTx"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DatTx.DefaultCellStyle = DataGridViewCellStyle8
        Me.DatTx.HeaderText = "التاريخ"
        Me.DatTx.Name = "DatTx"
        Me.DatTx.ReadOnly = True
        '
        'AmelNam
        '
        Me.AmelNam.DataPropertyName = "AmelNam"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AmelNam.DefaultCellStyle = DataGridViewCellStyle9
        Me.AmelNam.HeaderText = "المؤجر"
        Me.AmelNam.Name = "AmelNam"
        Me.AmelNam.ReadOnly = True
        Me.AmelNam.Width = 180
        '
        'AqarNam
        '
        Me.AqarNam.DataPropertyName = "AqarNam"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AqarNam.DefaultCellStyle = DataGridViewCellStyle1
        Me.AqarNam.HeaderText = "العقار"
        Me.AqarNam.Name = "AqarNam"
        Me.AqarNam.ReadOnly = True
        Me.AqarNam.Width = 170
        '
        'Mont
        '
        Me.Mont.DataPropertyName = "Mont"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Mont.DefaultCellStyle = DataGridViewCellStyle2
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
        Me.Nots.HeaderText = "التفاصيل"
        Me.Nots.Name = "Nots"
        Me.Nots.ReadOnly = True
        Me.Nots.Width = 450
        '
        'Dat
        '
        Me.Dat.DataPropertyName = "Dat"
        Me.Dat.HeaderText = "التاريخ"
        Me.Dat.MinimumWidth = 2
        Me.Dat.Name = "StaDat"
        Me.Dat.ReadOnly = True
        Me.Dat.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dat.Visible = False
        Me.Dat.Width = 2
        '
        'Typ
        '
        Me.Typ.DataPropertyName = "Typ"
        Me.Typ.HeaderText = ""
        Me.Typ.MinimumWidth = 2
        Me.Typ.Name = "TypSnd"
        Me.Typ.ReadOnly = True
        Me.Typ.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Typ.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Typ.Width = 2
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
        'PayTyp
        '
        Me.PayTyp.DataPropertyName = "PayTyp"
        Me.PayTyp.HeaderText = ""
        Me.PayTyp.MinimumWidth = 2
        Me.PayTyp.Name = "PayTyp"
        Me.PayTyp.ReadOnly = True
        Me.PayTyp.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PayTyp.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PayTyp.Width = 2
        '
        'Bank
        '
        Me.Bank.DataPropertyName = "Bank"
        Me.Bank.HeaderText = ""
        Me.Bank.MinimumWidth = 2
        Me.Bank.Name = "Bank"
        Me.Bank.ReadOnly = True
        Me.Bank.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Bank.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Bank.Width = 2
        '
        'AqarID
        '
        Me.AqarID.DataPropertyName = "AqarID"
        Me.AqarID.HeaderText = "AqarID"
        Me.AqarID.Name = "AqarID"
        Me.AqarID.ReadOnly = True
        Me.AqarID.Visible = False
        '
        'ItemsBindingSource
        '
        Me.GetItemsBindingSource().DataMember = Me.ReportData.SndK_Rep.TableName
        Me.GetItemsBindingSource().DataSource = Me.ReportData
        '
        'ReportData
        '
        Me.ReportData.DataSetName = "AQR_DS"
        Me.ReportData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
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
        Me.GBox.Text = "بحث"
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
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 143.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PayTypCb, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.BFind, 7, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PrintButton, 7, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.FifthActionButton, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.NotTx, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.FourthActionButton, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.B3, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TsnifTx, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.SecondActionButton, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.NameTextBox, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.DateCheckBox, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.B1, 1, 0)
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
        Me.Label7.Font = New System.Drawing.Font(My.Settings.SystemFont, 10.0!)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(914, 3)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(76, 44)
        Me.Label7.TabIndex = 100
        Me.Label7.Text = "نوع العقد"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PayTypCb
        '
        Me.PayTypCb.BackColor = System.Drawing.Color.MistyRose
        Me.PayTypCb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PayTypCb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PayTypCb.FormattingEnabled = True
        Me.PayTypCb.Items.AddRange(New Object() {"", "كاش", "شيك", "تحويل بنكي", "فيزا", "ماستر كارد"})
        Me.PayTypCb.Location = New System.Drawing.Point(912, 50)
        Me.PayTypCb.Margin = New System.Windows.Forms.Padding(0)
        Me.PayTypCb.Name = "PayTypCb"
        Me.PayTypCb.Size = New System.Drawing.Size(80, 26)
        Me.PayTypCb.TabIndex = 14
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
        Me.BFind.Size = New System.Drawing.Size(145, 50)
        Me.BFind.TabIndex = 12
        Me.BFind.Text = "  بحث الأن"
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
        Me.PrintButton.Size = New System.Drawing.Size(145, 28)
        Me.PrintButton.TabIndex = 13
        Me.PrintButton.Text = "  الطباعة"
        Me.PrintButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.PrintButton.UseVisualStyleBackColor = True
        '
        'FifthActionButton
        '
        Me.FifthActionButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FifthActionButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FifthActionButton.Font = New System.Drawing.Font(My.Settings.SystemFont, 10.0!)
        Me.FifthActionButton.Image = Global.App.ImageAssets.ImageResources.BitmapResource21
        Me.FifthActionButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.FifthActionButton.Location = New System.Drawing.Point(146, 1)
        Me.FifthActionButton.Margin = New System.Windows.Forms.Padding(1)
        Me.FifthActionButton.Name = "B5"
        Me.FifthActionButton.Size = New System.Drawing.Size(128, 48)
        Me.FifthActionButton.TabIndex = 5
        Me.FifthActionButton.Text = "تفاصيل السند"
        Me.FifthActionButton.UseVisualStyleBackColor = True
        '
        'NotTx
        '
        Me.NotTx.BackColor = System.Drawing.Color.White
        Me.NotTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NotTx.Location = New System.Drawing.Point(146, 51)
        Me.NotTx.Margin = New System.Windows.Forms.Padding(1)
        Me.NotTx.MaxLength = 60
        Me.NotTx.Name = "NotTx"
        Me.NotTx.Size = New System.Drawing.Size(128, 26)
        Me.NotTx.TabIndex = 11
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.Controls.Add(Me.Mont2, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Mont1, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(275, 50)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(146, 28)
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
        Me.Mont1.Size = New System.Drawing.Size(57, 26)
        Me.Mont1.TabIndex = 1
        Me.Mont1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FourthActionButton
        '
        Me.FourthActionButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FourthActionButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FourthActionButton.Font = New System.Drawing.Font(My.Settings.SystemFont, 10.0!)
        Me.FourthActionButton.Image = Global.App.ImageAssets.ImageResources.BitmapResource21
        Me.FourthActionButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.FourthActionButton.Location = New System.Drawing.Point(276, 1)
        Me.FourthActionButton.Margin = New System.Windows.Forms.Padding(1)
        Me.FourthActionButton.Name = "B4"
        Me.FourthActionButton.Size = New System.Drawing.Size(144, 48)
        Me.FourthActionButton.TabIndex = 4
        Me.FourthActionButton.Text = "المبلغ"
        Me.FourthActionButton.UseVisualStyleBackColor = True
        '
        'B3
        '
        Me.B3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.B3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B3.Font = New System.Drawing.Font(My.Settings.SystemFont, 10.0!)
        Me.B3.Image = Global.App.ImageAssets.ImageResources.BitmapResource21
        Me.B3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.B3.Location = New System.Drawing.Point(422, 1)
        Me.B3.Margin = New System.Windows.Forms.Padding(1)
        Me.B3.Name = "B3"
        Me.B3.Size = New System.Drawing.Size(121, 48)
        Me.B3.TabIndex = 3
        Me.B3.Text = "الطرف الاخر"
        Me.B3.UseVisualStyleBackColor = True
        '
        'TsnifTx
        '
        Me.TsnifTx.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TsnifTx.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TsnifTx.BackColor = System.Drawing.Color.White
        Me.TsnifTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TsnifTx.Location = New System.Drawing.Point(422, 51)
        Me.TsnifTx.Margin = New System.Windows.Forms.Padding(1)
        Me.TsnifTx.MaxLength = 60
        Me.TsnifTx.Name = "TsnifTx"
        Me.TsnifTx.Size = New System.Drawing.Size(121, 26)
        Me.TsnifTx.TabIndex = 9
        '
        'SecondActionButton
        '
        Me.SecondActionButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SecondActionButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SecondActionButton.Font = New System.Drawing.Font(My.Settings.SystemFont, 10.0!)
        Me.SecondActionButton.Image = Global.App.ImageAssets.ImageResources.BitmapResource21
        Me.SecondActionButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SecondActionButton.Location = New System.Drawing.Point(545, 1)
        Me.SecondActionButton.Margin = New System.Windows.Forms.Padding(1)
        Me.SecondActionButton.Name = "B2"
        Me.SecondActionButton.Size = New System.Drawing.Size(144, 48)
        Me.SecondActionButton.TabIndex = 2
        Me.SecondActionButton.Text = "المؤجر"
        Me.SecondActionButton.UseVisualStyleBackColor = True
        '
        'NameTextBox
        '
        Me.NameTextBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.NameTextBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.NameTextBox.BackColor = System.Drawing.Color.White
        Me.NameTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NameTextBox.Location = New System.Drawing.Point(545, 51)
        Me.NameTextBox.Margin = New System.Windows.Forms.Padding(1)
        Me.NameTextBox.MaxLength = 60
        Me.NameTextBox.Name = "NamTx"
        Me.NameTextBox.Size = New System.Drawing.Size(144, 26)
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
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(690, 50)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(153, 28)
        Me.TableLayoutPanel2.TabIndex = 7
        '
        'StartDatePicker
        '
        Me.StartDatePicker.CustomFormat = "d/MM/yyyy"
        Me.StartDatePicker.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StartDatePicker.Enabled = False
        Me.StartDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.StartDatePicker.Location = New System.Drawing.Point(78, 1)
        Me.StartDatePicker.Margin = New System.Windows.Forms.Padding(1)
        Me.StartDatePicker.Name = "Dat1"
        Me.StartDatePicker.RightToLeftLayout = True
        Me.StartDatePicker.Size = New System.Drawing.Size(74, 26)
        Me.StartDatePicker.TabIndex = 1
        '
        'EndDatePicker
        '
        Me.EndDatePicker.CustomFormat = "d/MM/yyyy"
        Me.EndDatePicker.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EndDatePicker.Enabled = False
        Me.EndDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.EndDatePicker.Location = New System.Drawing.Point(1, 1)
        Me.EndDatePicker.Margin = New System.Windows.Forms.Padding(1)
        Me.EndDatePicker.Name = "Dat2"
        Me.EndDatePicker.RightToLeftLayout = True
        Me.EndDatePicker.Size = New System.Drawing.Size(75, 26)
        Me.EndDatePicker.TabIndex = 2
        '
        'DateCheckBox
        '
        Me.DateCheckBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DateCheckBox.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.DateCheckBox.FlatAppearance.BorderSize = 2
        Me.DateCheckBox.Location = New System.Drawing.Point(693, 3)
        Me.DateCheckBox.Name = "CBDat"
        Me.DateCheckBox.Padding = New System.Windows.Forms.Padding(0, 3, 25, 0)
        Me.DateCheckBox.Size = New System.Drawing.Size(147, 44)
        Me.DateCheckBox.TabIndex = 1
        Me.DateCheckBox.Text = "التاريخ"
        Me.DateCheckBox.UseVisualStyleBackColor = True
        '
        'B1
        '
        Me.B1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.B1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B1.Font = New System.Drawing.Font(My.Settings.SystemFont, 9.5!)
        Me.B1.Image = Global.App.ImageAssets.ImageResources.BitmapResource21
        Me.B1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.B1.Location = New System.Drawing.Point(844, 1)
        Me.B1.Margin = New System.Windows.Forms.Padding(1)
        Me.B1.Name = "B1"
        Me.B1.Size = New System.Drawing.Size(67, 48)
        Me.B1.TabIndex = 0
        Me.B1.Text = "الرقم"
        Me.B1.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.Controls.Add(Me.SecondNumberTextBox, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.FirstNumberTextBox, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(843, 50)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(69, 28)
        Me.TableLayoutPanel4.TabIndex = 6
        '
        'SecondNumberTextBox
        '
        Me.SecondNumberTextBox.BackColor = System.Drawing.Color.White
        Me.SecondNumberTextBox.Location = New System.Drawing.Point(1, 1)
        Me.SecondNumberTextBox.Margin = New System.Windows.Forms.Padding(1)
        Me.SecondNumberTextBox.MaxLength = 60
        Me.SecondNumberTextBox.Name = "No2"
        Me.SecondNumberTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SecondNumberTextBox.Size = New System.Drawing.Size(36, 26)
        Me.SecondNumberTextBox.TabIndex = 2
        Me.SecondNumberTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SecondNumberTextBox.Visible = False
        '
        'FirstNumberTextBox
        '
        Me.FirstNumberTextBox.BackColor = System.Drawing.Color.White
        Me.FirstNumberTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FirstNumberTextBox.Location = New System.Drawing.Point(39, 1)
        Me.FirstNumberTextBox.Margin = New System.Windows.Forms.Padding(1)
        Me.FirstNumberTextBox.MaxLength = 60
        Me.FirstNumberTextBox.Name = "No1"
        Me.FirstNumberTextBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FirstNumberTextBox.Size = New System.Drawing.Size(29, 26)
        Me.FirstNumberTextBox.TabIndex = 1
        Me.FirstNumberTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.BViow.Image = CType(resources.GetObject("BViow.Image"), System.Drawing.Image)
        Me.BViow.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BViow.Location = New System.Drawing.Point(0, 43)
        Me.BViow.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.BViow.Name = "BViow"
        Me.BViow.Size = New System.Drawing.Size(89, 60)
        Me.BViow.TabIndex = 2
        Me.BViow.Text = "اظهار الكل"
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
        Me.BNew.Text = "جديد"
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
        Me.titlForm.Font = New System.Drawing.Font(My.Settings.SystemFont, 12.0!, System.Drawing.FontStyle.Bold)
        Me.titlForm.Location = New System.Drawing.Point(103, 0)
        Me.titlForm.Name = "titlForm"
        Me.titlForm.Size = New System.Drawing.Size(970, 26)
        Me.titlForm.TabIndex = 0
        Me.titlForm.Text = "حجز الشقق"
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
        Me.ButNormal.Image = CType(resources.GetObject("ButNormal.Image"), System.Drawing.Image)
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
        'FileMenuItem
        '
        Me.FileMenuItem.ForeColor = System.Drawing.Color.Black
        Me.FileMenuItem.Name = "TSM0"
        Me.FileMenuItem.Size = New System.Drawing.Size(280, 24)
        Me.FileMenuItem.Text = "الكل"
        '
        'FilePrintMenuItem
        '
        Me.FilePrintMenuItem.ForeColor = System.Drawing.Color.Black
        Me.FilePrintMenuItem.Name = "TSMP1"
        Me.FilePrintMenuItem.Size = New System.Drawing.Size(280, 24)
        Me.FilePrintMenuItem.Text = "سابق يوم"
        '
        'ViewMenuItem
        '
        Me.ViewMenuItem.ForeColor = System.Drawing.Color.Black
        Me.ViewMenuItem.Name = "TSM7"
        Me.ViewMenuItem.Size = New System.Drawing.Size(280, 24)
        Me.ViewMenuItem.Text = "7 أيام"
        '
        'HelpMenuItem
        '
        Me.HelpMenuItem.ForeColor = System.Drawing.Color.Black
        Me.HelpMenuItem.Name = "TSM14"
        Me.HelpMenuItem.Size = New System.Drawing.Size(280, 24)
        Me.HelpMenuItem.Text = "14 يوم"
        '
        'AboutMenuItem
        '
        Me.AboutMenuItem.ForeColor = System.Drawing.Color.Black
        Me.AboutMenuItem.Name = "TSM30"
        Me.AboutMenuItem.Size = New System.Drawing.Size(280, 24)
        Me.AboutMenuItem.Text = "30 يوم"
        '
        'SearchMenuItem
        '
        Me.SearchMenuItem.ForeColor = System.Drawing.Color.Black
        Me.SearchMenuItem.Name = "TSMw"
        Me.SearchMenuItem.Size = New System.Drawing.Size(280, 24)
        Me.SearchMenuItem.Text = "الاسبوع الحالى"
        '
        'SearchAllMenuItem
        '
        Me.SearchAllMenuItem.ForeColor = System.Drawing.Color.Black
        Me.SearchAllMenuItem.Name = "TSMPw"
        Me.SearchAllMenuItem.Size = New System.Drawing.Size(280, 24)
        Me.SearchAllMenuItem.Text = "الاسبوع الماضى"
        '
        'SettingsMenuItem
        '
        Me.SettingsMenuItem.ForeColor = System.Drawing.Color.Black
        Me.SettingsMenuItem.Name = "TSMmm"
        Me.SettingsMenuItem.Size = New System.Drawing.Size(280, 24)
        Me.SettingsMenuItem.Text = "الشهر الحالى"
        '
        'SettingsAdvancedMenuItem
        '
        Me.SettingsAdvancedMenuItem.ForeColor = System.Drawing.Color.Black
        Me.SettingsAdvancedMenuItem.Name = "TSMPmm"
        Me.SettingsAdvancedMenuItem.Size = New System.Drawing.Size(280, 24)
        Me.SettingsAdvancedMenuItem.Text = "الشهر الماضى"
        '
        'LogoutMenuItem
        '
        Me.LogoutMenuItem.ForeColor = System.Drawing.Color.Black
        Me.LogoutMenuItem.Name = "TSMyy"
        Me.LogoutMenuItem.Size = New System.Drawing.Size(280, 24)
        Me.LogoutMenuItem.Text = "العام الحالى"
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
        Me.BClos.Text = "إغلاق"
        '
        'GridContextMenu
        '
        Me.GetGridContextMenu().BackColor = System.Drawing.Color.WhiteSmoke
        Me.GetGridContextMenu().Font = New System.Drawing.Font(My.Settings.SystemFont, 10.0!)
        Me.GetGridContextMenu().ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.GetGridContextMenu().Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMAll, Me.FileMenuItem, Me.FilePrintMenuItem, Me.ViewMenuItem, Me.HelpMenuItem, Me.AboutMenuItem, Me.SearchMenuItem, Me.SearchAllMenuItem, Me.SettingsMenuItem, Me.SettingsAdvancedMenuItem, Me.LogoutMenuItem, Me.ToolStripSeparator1, Me.BClos})
        Me.GetGridContextMenu().Name = "MnuGrd"
        Me.GetGridContextMenu().RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GetGridContextMenu().ShowImageMargin = False
        Me.GetGridContextMenu().Size = New System.Drawing.Size(281, 298)
        '
        'TSMAll
        '
        Me.TSMAll.Name = "TSMAll"
        Me.TSMAll.Size = New System.Drawing.Size(280, 24)
        Me.TSMAll.Text = "عرض الكل"
        '
        'RowContextMenu
        '
        Me.GetRowContextMenu().BackColor = System.Drawing.Color.WhiteSmoke
        Me.GetRowContextMenu().Font = New System.Drawing.Font(My.Settings.SystemFont, 10.0!)
        Me.GetRowContextMenu().ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.GetRowContextMenu().Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BAdd, Me.BEdit, Me.BDelt, Me.PrintMenuItem, Me.BPrntBill, Me.ToolStripSeparator4, Me.ToolStripMenuItem8})
        Me.GetRowContextMenu().Name = "MnuGrd"
        Me.GetRowContextMenu().RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GetRowContextMenu().ShowCheckMargin = True
        Me.GetRowContextMenu().ShowImageMargin = False
        Me.GetRowContextMenu().Size = New System.Drawing.Size(167, 154)
        '
        'BAdd
        '
        Me.BAdd.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.BAdd.Font = New System.Drawing.Font(My.Settings.SystemFont, 10.0!, System.Drawing.FontStyle.Bold)
        Me.BAdd.ForeColor = System.Drawing.Color.White
        Me.BAdd.Name = "BAdd"
        Me.BAdd.Size = New System.Drawing.Size(166, 24)
        Me.BAdd.Text = "سند جديد"
        '
        'BEdit
        '
        Me.BEdit.BackColor = System.Drawing.Color.FromArgb(CType(CType(96, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.BEdit.Font = New System.Drawing.Font(My.Settings.SystemFont, 10.0!, System.Drawing.FontStyle.Bold)
        Me.BEdit.ForeColor = System.Drawing.Color.White
        Me.BEdit.Name = "BEdit"
        Me.BEdit.Size = New System.Drawing.Size(166, 24)
        Me.BEdit.Text = "تعديل"
        '
        'BDelt
        '
        Me.BDelt.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.BDelt.Font = New System.Drawing.Font(My.Settings.SystemFont, 10.0!, System.Drawing.FontStyle.Bold)
        Me.BDelt.ForeColor = System.Drawing.Color.White
        Me.BDelt.Name = "BDelt"
        Me.BDelt.Size = New System.Drawing.Size(166, 24)
        Me.BDelt.Text = "حذف"
        '
        'PrintMenuItem
        '
        Me.PrintMenuItem.Font = New System.Drawing.Font(My.Settings.SystemFont, 10.0!, System.Drawing.FontStyle.Bold)
        Me.PrintMenuItem.Name = "BPrntSK"
        Me.PrintMenuItem.Size = New System.Drawing.Size(166, 24)
        Me.PrintMenuItem.Text = "طباعة سند"
        '
        'BPrntBill
        '
        Me.BPrntBill.Font = New System.Drawing.Font(My.Settings.SystemFont, 10.0!, System.Drawing.FontStyle.Bold)
        Me.BPrntBill.Name = "BPrntBill"
        Me.BPrntBill.Size = New System.Drawing.Size(166, 24)
        Me.BPrntBill.Text = "طباعة إيصال"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(163, 6)
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ToolStripMenuItem8.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(166, 24)
        Me.ToolStripMenuItem8.Text = "تظليل الجميع"
        '
        'DataAdapter
        '
        Me.GetDataAdapter().DeleteCommand = Me.GetSelectCommand()
        Me.GetDataAdapter().InsertCommand = Me.GetInsertCommand()
        Me.GetDataAdapter().SelectCommand = Me.GetUpdateCommand()
        Me.GetDataAdapter().UpdateCommand = Me.GetDeleteCommand()
        '
        'SearchContextMenu
        '
        Me.GetSearchContextMenu().BackColor = System.Drawing.Color.WhiteSmoke
        Me.GetSearchContextMenu().Font = New System.Drawing.Font(My.Settings.SystemFont, 10.0!)
        Me.GetSearchContextMenu().ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.GetSearchContextMenu().Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FirstMenuItem, Me.SecondMenuItem, Me.ThirdMenuItem, Me.FourthMenuItem, Me.FifthMenuItem, Me.SixthMenuItem, Me.ToolStr, Me.TsmC})
        Me.GetSearchContextMenu().Name = "MnuGrd"
        Me.GetSearchContextMenu().RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GetSearchContextMenu().ShowCheckMargin = True
        Me.GetSearchContextMenu().ShowImageMargin = False
        Me.GetSearchContextMenu().Size = New System.Drawing.Size(149, 178)
        '
        'FirstMenuItem
        '
        Me.FirstMenuItem.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FirstMenuItem.ForeColor = System.Drawing.Color.Black
        Me.FirstMenuItem.Name = "Tsm1"
        Me.FirstMenuItem.Size = New System.Drawing.Size(148, 24)
        Me.FirstMenuItem.Text = "ناجم"
        '
        'SecondMenuItem
        '
        Me.SecondMenuItem.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SecondMenuItem.ForeColor = System.Drawing.Color.Black
        Me.SecondMenuItem.Name = "Tsm2"
        Me.SecondMenuItem.Size = New System.Drawing.Size(148, 24)
        Me.SecondMenuItem.Text = "يساوي"
        '
        'ThirdMenuItem
        '
        Me.ThirdMenuItem.Name = "Tsm3"
        Me.ThirdMenuItem.Size = New System.Drawing.Size(148, 24)
        Me.ThirdMenuItem.Text = "يبدأ ب"
        '
        'FourthMenuItem
        '
        Me.FourthMenuItem.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FourthMenuItem.ForeColor = System.Drawing.Color.Black
        Me.FourthMenuItem.Name = "Tsm4"
        Me.FourthMenuItem.Size = New System.Drawing.Size(148, 24)
        Me.FourthMenuItem.Text = "يساوي عدد"
        '
        'FifthMenuItem
        '
        Me.FifthMenuItem.Name = "Tsm5"
        Me.FifthMenuItem.Size = New System.Drawing.Size(148, 24)
        Me.FifthMenuItem.Text = "يبدأ ب"
        '
        'SixthMenuItem
        '
        Me.SixthMenuItem.Name = "Tsm6"
        Me.SixthMenuItem.Size = New System.Drawing.Size(148, 24)
        Me.SixthMenuItem.Text = "أكبر من عدد"
        '
        'ToolStr
        '
        Me.ToolStr.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ToolStr.Name = "ToolStr"
        Me.ToolStr.Size = New System.Drawing.Size(145, 6)
        '
        'TsmC
        '
        Me.TsmC.Name = "TsmC"
        Me.TsmC.Size = New System.Drawing.Size(148, 24)
        Me.TsmC.Text = "نسخ"
        '
        'ContractsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Green
        Me.ClientSize = New System.Drawing.Size(1114, 600)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.HomeLayoutPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "SndKR"
        Me.Padding = New System.Windows.Forms.Padding(3)
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "حجز الشقق"
        Me.HomeLayoutPanel.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        CType(Me.DofatDGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetItemsBindingSource(), System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GetItemsBindingSource().Sort = ResourceStrings.StringTable.GetString(13788)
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
        Me.GetGridContextMenu().ResumeLayout(False)
        Me.GetRowContextMenu().ResumeLayout(False)
        Me.GetSearchContextMenu().ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
