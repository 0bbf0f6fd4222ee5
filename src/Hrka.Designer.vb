<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Hrka
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.MainLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.DofatDGV = New System.Windows.Forms.DataGridView()
        Me.VoucherNoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateTextColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Debt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Credt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nots = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PayTyp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bank = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StrID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FormDataSet = New Global.EjarPro.LeaseDataSet()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.GBox = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.BFind = New System.Windows.Forms.Button()
        Me.PrintButton = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PayTypCb = New System.Windows.Forms.ComboBox()
        Me.DateCheckBox = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.StartDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.EndDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.BankFilterButton = New System.Windows.Forms.Button()
        Me.BankTx = New System.Windows.Forms.TextBox()
        Me.NotesFilterButton = New System.Windows.Forms.Button()
        Me.NotTx = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.BViow = New System.Windows.Forms.Button()
        Me.barTitl = New System.Windows.Forms.TableLayoutPanel()
        Me.ButClose = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.titlForm = New System.Windows.Forms.Label()
        Me.ButMaximize = New System.Windows.Forms.Button()
        Me.ButNormal = New System.Windows.Forms.Button()
        Me.ButMinimize = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.TodayMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YesterdayMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Last7DaysMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Last14DaysMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Last30DaysMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThisWeekMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LastWeekMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThisMonthMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LastMonthMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThisYearMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BClos = New System.Windows.Forms.ToolStripMenuItem()
        Me.DateMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TSMAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.FilterMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.FilterMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FilterMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FilterMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FilterMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FilterMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FilterMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStr = New System.Windows.Forms.ToolStripSeparator()
        Me.FilterClearMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataAdapter = New System.Data.OleDb.OleDbDataAdapter()
        Me.DeleteCommand = New System.Data.OleDb.OleDbCommand()
        Me.InsertCommand = New System.Data.OleDb.OleDbCommand()
        Me.SelectCommand = New System.Data.OleDb.OleDbCommand()
        Me.UpdateCommand = New System.Data.OleDb.OleDbCommand()
        Me.MainLayout.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        CType(Me.DofatDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.GBox.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.barTitl.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DateMenu.SuspendLayout()
        Me.FilterMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainLayout
        '
        Me.MainLayout.ColumnCount = 1
        Me.MainLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MainLayout.Controls.Add(Me.Panel1, 0, 1)
        Me.MainLayout.Controls.Add(Me.barTitl, 0, 0)
        Me.MainLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainLayout.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MainLayout.Location = New System.Drawing.Point(3, 4)
        Me.MainLayout.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MainLayout.Name = "TlpHom"
        Me.MainLayout.RowCount = 2
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.MainLayout.Size = New System.Drawing.Size(1294, 730)
        Me.MainLayout.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.TableLayoutPanel6)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Panel1.Location = New System.Drawing.Point(0, 32)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1294, 698)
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
        Me.TableLayoutPanel6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 2
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 142.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(1294, 698)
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
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle37.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle37.Font = New System.Drawing.Font("Tahoma", 10.0!)
        DataGridViewCellStyle37.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle37.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle37.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DofatDGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle37
        Me.DofatDGV.ColumnHeadersHeight = 30
        Me.DofatDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DofatDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.VoucherNoColumn, Me.DateTextColumn, Me.Debt, Me.Credt, Me.Nots, Me.DateColumn, Me.PayTyp, Me.Bank, Me.StrID, Me.IdColumn})
        Me.DofatDGV.DataSource = Me.BindingSource
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle38.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle38.Font = New System.Drawing.Font("Tahoma", 10.0!)
        DataGridViewCellStyle38.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle38.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle38.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle38.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DofatDGV.DefaultCellStyle = DataGridViewCellStyle38
        Me.DofatDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DofatDGV.EnableHeadersVisualStyles = False
        Me.DofatDGV.GridColor = System.Drawing.Color.Gainsboro
        Me.DofatDGV.Location = New System.Drawing.Point(2, 142)
        Me.DofatDGV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.DofatDGV.MultiSelect = False
        Me.DofatDGV.Name = "DofatDGV"
        Me.DofatDGV.ReadOnly = True
        Me.DofatDGV.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle39.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle39.Font = New System.Drawing.Font("Tahoma", 10.0!)
        DataGridViewCellStyle39.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle39.SelectionBackColor = System.Drawing.SystemColors.HotTrack
        DataGridViewCellStyle39.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle39.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DofatDGV.RowHeadersDefaultCellStyle = DataGridViewCellStyle39
        Me.DofatDGV.RowHeadersVisible = False
        Me.DofatDGV.RowHeadersWidth = 25
        Me.DofatDGV.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle40.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.DofatDGV.RowsDefaultCellStyle = DataGridViewCellStyle40
        Me.DofatDGV.RowTemplate.Height = 30
        Me.DofatDGV.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DofatDGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DofatDGV.Size = New System.Drawing.Size(1290, 556)
        Me.DofatDGV.TabIndex = 14
        '
        'VoucherNoColumn
        '
        Me.VoucherNoColumn.DataPropertyName = "SndNo"
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.VoucherNoColumn.DefaultCellStyle = DataGridViewCellStyle41
        Me.VoucherNoColumn.HeaderText = "م"
        Me.VoucherNoColumn.Name = "SndNo"
        Me.VoucherNoColumn.ReadOnly = True
        Me.VoucherNoColumn.Width = 80
        '
        'DateTextColumn
        '
        Me.DateTextColumn.DataPropertyName = "DatTx"
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DateTextColumn.DefaultCellStyle = DataGridViewCellStyle42
        Me.DateTextColumn.HeaderText = "التاريخ"
        Me.DateTextColumn.Name = "DatTx"
        Me.DateTextColumn.ReadOnly = True
        '
        'Debt
        '
        Me.Debt.DataPropertyName = "Debt"
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle43.Format = "N2"
        DataGridViewCellStyle43.NullValue = Nothing
        Me.Debt.DefaultCellStyle = DataGridViewCellStyle43
        Me.Debt.HeaderText = "مدين"
        Me.Debt.Name = "Debt"
        Me.Debt.ReadOnly = True
        Me.Debt.Width = 130
        '
        'Credt
        '
        Me.Credt.DataPropertyName = "Credt"
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle44.Format = "N2"
        DataGridViewCellStyle44.NullValue = Nothing
        Me.Credt.DefaultCellStyle = DataGridViewCellStyle44
        Me.Credt.HeaderText = "دائن"
        Me.Credt.Name = "Credt"
        Me.Credt.ReadOnly = True
        Me.Credt.Width = 130
        '
        'Nots
        '
        Me.Nots.DataPropertyName = "Nots"
        Me.Nots.HeaderText = "البيان"
        Me.Nots.Name = "Nots"
        Me.Nots.ReadOnly = True
        Me.Nots.Width = 700
        '
        'DateColumn
        '
        Me.DateColumn.DataPropertyName = "Dat"
        Me.DateColumn.HeaderText = ""
        Me.DateColumn.MinimumWidth = 2
        Me.DateColumn.Name = "Dat"
        Me.DateColumn.ReadOnly = True
        Me.DateColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DateColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DateColumn.Visible = False
        Me.DateColumn.Width = 2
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
        'StrID
        '
        Me.StrID.DataPropertyName = "StrID"
        Me.StrID.HeaderText = ""
        Me.StrID.MinimumWidth = 2
        Me.StrID.Name = "StrID"
        Me.StrID.ReadOnly = True
        Me.StrID.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.StrID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.StrID.Width = 2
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
        'BindingSource
        '
        Me.BindingSource.DataMember = Me.FormDataSet.Hrka.TableName
        Me.BindingSource.DataSource = Me.FormDataSet
        '
        'FormDataSet
        '
        Me.FormDataSet.DataSetName = "AQR_DS"
        Me.FormDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TableLayoutPanel11.ColumnCount = 3
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 111.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.GBox, 2, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Panel2, 1, 0)
        Me.TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(3, 4)
        Me.TableLayoutPanel11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 1
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(1288, 134)
        Me.TableLayoutPanel11.TabIndex = 2
        '
        'GBox
        '
        Me.GBox.Controls.Add(Me.TableLayoutPanel1)
        Me.GBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GBox.Location = New System.Drawing.Point(3, 4)
        Me.GBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GBox.Name = "GBox"
        Me.GBox.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GBox.Size = New System.Drawing.Size(1168, 126)
        Me.GBox.TabIndex = 1
        Me.GBox.TabStop = False
        Me.GBox.Text = "البحث"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 233.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 93.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 142.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.BFind, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PrintButton, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PayTypCb, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.DateCheckBox, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.BankFilterButton, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BankTx, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.NotesFilterButton, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.NotTx, 3, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 28)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1162, 94)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'BFind
        '
        Me.BFind.AutoSize = True
        Me.BFind.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BFind.ForeColor = System.Drawing.Color.Black
        Me.BFind.Image = Global.App.ImageAssets.ImageResources.BitmapResource65
        Me.BFind.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BFind.Location = New System.Drawing.Point(0, 0)
        Me.BFind.Margin = New System.Windows.Forms.Padding(0)
        Me.BFind.Name = "BFind"
        Me.BFind.Size = New System.Drawing.Size(143, 60)
        Me.BFind.TabIndex = 12
        Me.BFind.Text = "Enter - بحث"
        Me.BFind.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BFind.UseVisualStyleBackColor = True
        '
        'PrintButton
        '
        Me.PrintButton.AutoSize = True
        Me.PrintButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrintButton.FlatAppearance.BorderSize = 0
        Me.PrintButton.ForeColor = System.Drawing.Color.Black
        Me.PrintButton.Image = Global.App.ImageAssets.ImageResources.BitmapResource62
        Me.PrintButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PrintButton.Location = New System.Drawing.Point(0, 60)
        Me.PrintButton.Margin = New System.Windows.Forms.Padding(0)
        Me.PrintButton.Name = "BPrnt"
        Me.PrintButton.Size = New System.Drawing.Size(143, 34)
        Me.PrintButton.TabIndex = 13
        Me.PrintButton.Text = "F11 - طباعة"
        Me.PrintButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.PrintButton.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(838, 4)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(89, 52)
        Me.Label7.TabIndex = 100
        Me.Label7.Text = "نوع السداد"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PayTypCb
        '
        Me.PayTypCb.BackColor = System.Drawing.Color.MistyRose
        Me.PayTypCb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PayTypCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PayTypCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PayTypCb.FormattingEnabled = True
        Me.PayTypCb.Items.AddRange(New Object() {"الكل", "مدفوع نقدى", "عن طريق الاونلاين"})
        Me.PayTypCb.Location = New System.Drawing.Point(836, 60)
        Me.PayTypCb.Margin = New System.Windows.Forms.Padding(0)
        Me.PayTypCb.Name = "PayTypCb"
        Me.PayTypCb.Size = New System.Drawing.Size(93, 33)
        Me.PayTypCb.TabIndex = 14
        '
        'DateCheckBox
        '
        Me.DateCheckBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DateCheckBox.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.DateCheckBox.FlatAppearance.BorderSize = 2
        Me.DateCheckBox.Location = New System.Drawing.Point(932, 4)
        Me.DateCheckBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DateCheckBox.Name = "CBDat"
        Me.DateCheckBox.Padding = New System.Windows.Forms.Padding(0, 4, 29, 0)
        Me.DateCheckBox.Size = New System.Drawing.Size(227, 52)
        Me.DateCheckBox.TabIndex = 1
        Me.DateCheckBox.Text = "التاريخ"
        Me.DateCheckBox.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.StartDatePicker, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.EndDatePicker, 1, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(929, 60)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(233, 34)
        Me.TableLayoutPanel2.TabIndex = 7
        '
        'StartDatePicker
        '
        Me.StartDatePicker.CustomFormat = "yyyy-MM-dd"
        Me.StartDatePicker.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StartDatePicker.Enabled = False
        Me.StartDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.StartDatePicker.Location = New System.Drawing.Point(118, 1)
        Me.StartDatePicker.Margin = New System.Windows.Forms.Padding(1)
        Me.StartDatePicker.Name = "Dat1"
        Me.StartDatePicker.RightToLeftLayout = True
        Me.StartDatePicker.Size = New System.Drawing.Size(114, 31)
        Me.StartDatePicker.TabIndex = 1
        '
        'EndDatePicker
        '
        Me.EndDatePicker.CustomFormat = "yyyy-MM-dd"
        Me.EndDatePicker.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EndDatePicker.Enabled = False
        Me.EndDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.EndDatePicker.Location = New System.Drawing.Point(1, 1)
        Me.EndDatePicker.Margin = New System.Windows.Forms.Padding(1)
        Me.EndDatePicker.Name = "Dat2"
        Me.EndDatePicker.RightToLeftLayout = True
        Me.EndDatePicker.Size = New System.Drawing.Size(115, 31)
        Me.EndDatePicker.TabIndex = 2
        '
        'BankFilterButton
        '
        Me.BankFilterButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BankFilterButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BankFilterButton.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.BankFilterButton.Image = Global.App.ImageAssets.ImageResources.BitmapResource21
        Me.BankFilterButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BankFilterButton.Location = New System.Drawing.Point(629, 1)
        Me.BankFilterButton.Margin = New System.Windows.Forms.Padding(1)
        Me.BankFilterButton.Name = "B1"
        Me.BankFilterButton.Size = New System.Drawing.Size(206, 58)
        Me.BankFilterButton.TabIndex = 2
        Me.BankFilterButton.Text = "الحساب البنكي"
        Me.BankFilterButton.UseVisualStyleBackColor = True
        '
        'BankTx
        '
        Me.BankTx.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.BankTx.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.BankTx.BackColor = System.Drawing.Color.White
        Me.BankTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BankTx.Location = New System.Drawing.Point(629, 61)
        Me.BankTx.Margin = New System.Windows.Forms.Padding(1)
        Me.BankTx.MaxLength = 60
        Me.BankTx.Name = "BankTx"
        Me.BankTx.Size = New System.Drawing.Size(206, 31)
        Me.BankTx.TabIndex = 8
        '
        'NotesFilterButton
        '
        Me.NotesFilterButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NotesFilterButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NotesFilterButton.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.NotesFilterButton.Image = Global.App.ImageAssets.ImageResources.BitmapResource21
        Me.NotesFilterButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NotesFilterButton.Location = New System.Drawing.Point(144, 1)
        Me.NotesFilterButton.Margin = New System.Windows.Forms.Padding(1)
        Me.NotesFilterButton.Name = "B2"
        Me.NotesFilterButton.Size = New System.Drawing.Size(483, 58)
        Me.NotesFilterButton.TabIndex = 5
        Me.NotesFilterButton.Text = "البيان"
        Me.NotesFilterButton.UseVisualStyleBackColor = True
        '
        'NotTx
        '
        Me.NotTx.BackColor = System.Drawing.Color.White
        Me.NotTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NotTx.Location = New System.Drawing.Point(144, 61)
        Me.NotTx.Margin = New System.Windows.Forms.Padding(1)
        Me.NotTx.MaxLength = 60
        Me.NotTx.Name = "NotTx"
        Me.NotTx.Size = New System.Drawing.Size(483, 31)
        Me.NotTx.TabIndex = 11
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.BViow)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(1177, 4)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(105, 126)
        Me.Panel2.TabIndex = 0
        '
        'BViow
        '
        Me.BViow.AutoSize = True
        Me.BViow.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BViow.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.BViow.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BViow.Location = New System.Drawing.Point(0, 0)
        Me.BViow.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.BViow.Name = "BViow"
        Me.BViow.Size = New System.Drawing.Size(105, 126)
        Me.BViow.TabIndex = 2
        Me.BViow.Text = "خيارات"
        Me.BViow.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.BViow.UseVisualStyleBackColor = True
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
        Me.barTitl.Size = New System.Drawing.Size(1294, 32)
        Me.barTitl.TabIndex = 1
        '
        'ButClose
        '
        Me.ButClose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButClose.FlatAppearance.BorderSize = 0
        Me.ButClose.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ButClose.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ButClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButClose.Image = Global.App.ImageAssets.ImageResources.BitmapResource23
        Me.ButClose.Location = New System.Drawing.Point(0, 0)
        Me.ButClose.Margin = New System.Windows.Forms.Padding(0)
        Me.ButClose.Name = "ButClose"
        Me.ButClose.Size = New System.Drawing.Size(29, 32)
        Me.ButClose.TabIndex = 4
        Me.ButClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButClose.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = Global.App.ImageAssets.ImageResources.BitmapResource35
        Me.PictureBox1.Location = New System.Drawing.Point(1257, 0)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(37, 32)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'titlForm
        '
        Me.titlForm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.titlForm.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.titlForm.Location = New System.Drawing.Point(119, 0)
        Me.titlForm.Name = "titlForm"
        Me.titlForm.Size = New System.Drawing.Size(1135, 32)
        Me.titlForm.TabIndex = 0
        Me.titlForm.Text = "الخريطة"
        Me.titlForm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButMaximize
        '
        Me.ButMaximize.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButMaximize.FlatAppearance.BorderSize = 0
        Me.ButMaximize.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ButMaximize.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ButMaximize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButMaximize.Image = Global.App.ImageAssets.ImageResources.BitmapResource49
        Me.ButMaximize.Location = New System.Drawing.Point(29, 0)
        Me.ButMaximize.Margin = New System.Windows.Forms.Padding(0)
        Me.ButMaximize.Name = "ButMaximize"
        Me.ButMaximize.Size = New System.Drawing.Size(29, 32)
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
        Me.ButNormal.Location = New System.Drawing.Point(58, 0)
        Me.ButNormal.Margin = New System.Windows.Forms.Padding(0)
        Me.ButNormal.Name = "ButNormal"
        Me.ButNormal.Size = New System.Drawing.Size(29, 32)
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
        Me.ButMinimize.Image = Global.App.ImageAssets.ImageResources.BitmapResource52
        Me.ButMinimize.Location = New System.Drawing.Point(87, 0)
        Me.ButMinimize.Margin = New System.Windows.Forms.Padding(0)
        Me.ButMinimize.Name = "ButMinimize"
        Me.ButMinimize.Size = New System.Drawing.Size(29, 32)
        Me.ButMinimize.TabIndex = 1
        Me.ButMinimize.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButMinimize.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel5.Location = New System.Drawing.Point(1296, 4)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1, 730)
        Me.Panel5.TabIndex = 99
        '
        'Panel6
        '
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel6.Location = New System.Drawing.Point(3, 4)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1, 730)
        Me.Panel6.TabIndex = 99
        '
        'TodayMenuItem
        '
        Me.TodayMenuItem.ForeColor = System.Drawing.Color.Black
        Me.TodayMenuItem.Name = "TSM0"
        Me.TodayMenuItem.Size = New System.Drawing.Size(327, 30)
        Me.TodayMenuItem.Text = "اليوم"
        '
        'YesterdayMenuItem
        '
        Me.YesterdayMenuItem.ForeColor = System.Drawing.Color.Black
        Me.YesterdayMenuItem.Name = "TSMP1"
        Me.YesterdayMenuItem.Size = New System.Drawing.Size(327, 30)
        Me.YesterdayMenuItem.Text = "الامس"
        '
        'Last7DaysMenuItem
        '
        Me.Last7DaysMenuItem.ForeColor = System.Drawing.Color.Black
        Me.Last7DaysMenuItem.Name = "TSM7"
        Me.Last7DaysMenuItem.Size = New System.Drawing.Size(327, 30)
        Me.Last7DaysMenuItem.Text = "آخر 7 أيام"
        '
        'Last14DaysMenuItem
        '
        Me.Last14DaysMenuItem.ForeColor = System.Drawing.Color.Black
        Me.Last14DaysMenuItem.Name = "TSM14"
        Me.Last14DaysMenuItem.Size = New System.Drawing.Size(327, 30)
        Me.Last14DaysMenuItem.Text = "آخر 14 يوم"
        '
        'Last30DaysMenuItem
        '
        Me.Last30DaysMenuItem.ForeColor = System.Drawing.Color.Black
        Me.Last30DaysMenuItem.Name = "TSM30"
        Me.Last30DaysMenuItem.Size = New System.Drawing.Size(327, 30)
        Me.Last30DaysMenuItem.Text = "آخر 30 يوم"
        '
        'ThisWeekMenuItem
        '
        Me.ThisWeekMenuItem.ForeColor = System.Drawing.Color.Black
        Me.ThisWeekMenuItem.Name = "TSMw"
        Me.ThisWeekMenuItem.Size = New System.Drawing.Size(327, 30)
        Me.ThisWeekMenuItem.Text = "هذا الاسبوع"
        '
        'LastWeekMenuItem
        '
        Me.LastWeekMenuItem.ForeColor = System.Drawing.Color.Black
        Me.LastWeekMenuItem.Name = "TSMPw"
        Me.LastWeekMenuItem.Size = New System.Drawing.Size(327, 30)
        Me.LastWeekMenuItem.Text = "الاسبوع الماضى"
        '
        'ThisMonthMenuItem
        '
        Me.ThisMonthMenuItem.ForeColor = System.Drawing.Color.Black
        Me.ThisMonthMenuItem.Name = "TSMmm"
        Me.ThisMonthMenuItem.Size = New System.Drawing.Size(327, 30)
        Me.ThisMonthMenuItem.Text = "هذا الشهر"
        '
        'LastMonthMenuItem
        '
        Me.LastMonthMenuItem.ForeColor = System.Drawing.Color.Black
        Me.LastMonthMenuItem.Name = "TSMPmm"
        Me.LastMonthMenuItem.Size = New System.Drawing.Size(327, 30)
        Me.LastMonthMenuItem.Text = "الشهر السابق"
        '
        'ThisYearMenuItem
        '
        Me.ThisYearMenuItem.ForeColor = System.Drawing.Color.Black
        Me.ThisYearMenuItem.Name = "TSMyy"
        Me.ThisYearMenuItem.Size = New System.Drawing.Size(327, 30)
        Me.ThisYearMenuItem.Text = "السنة الحالية"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(324, 6)
        '
        'BClos
        '
        Me.BClos.ForeColor = System.Drawing.Color.Black
        Me.BClos.Name = "BClos"
        Me.BClos.Size = New System.Drawing.Size(327, 30)
        Me.BClos.Text = "اغلاق"
        '
        'DateMenu
        '
        Me.DateMenu.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DateMenu.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.DateMenu.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.DateMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMAll, Me.TodayMenuItem, Me.YesterdayMenuItem, Me.Last7DaysMenuItem, Me.Last14DaysMenuItem, Me.Last30DaysMenuItem, Me.ThisWeekMenuItem, Me.LastWeekMenuItem, Me.ThisMonthMenuItem, Me.LastMonthMenuItem, Me.ThisYearMenuItem, Me.ToolStripSeparator1, Me.BClos})
        Me.DateMenu.Name = "Fltr"
        Me.DateMenu.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DateMenu.ShowImageMargin = False
        Me.DateMenu.Size = New System.Drawing.Size(328, 370)
        '
        'TSMAll
        '
        Me.TSMAll.Name = "TSMAll"
        Me.TSMAll.Size = New System.Drawing.Size(327, 30)
        Me.TSMAll.Text = "كل السجلات"
        '
        'FilterMenu
        '
        Me.FilterMenu.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FilterMenu.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.FilterMenu.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.FilterMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FilterMenuItem1, Me.FilterMenuItem2, Me.FilterMenuItem3, Me.FilterMenuItem4, Me.FilterMenuItem5, Me.FilterMenuItem6, Me.ToolStr, Me.FilterClearMenuItem})
        Me.FilterMenu.Name = "Fltr"
        Me.FilterMenu.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FilterMenu.ShowCheckMargin = True
        Me.FilterMenu.ShowImageMargin = False
        Me.FilterMenu.Size = New System.Drawing.Size(170, 220)
        '
        'FilterMenuItem1
        '
        Me.FilterMenuItem1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FilterMenuItem1.ForeColor = System.Drawing.Color.Black
        Me.FilterMenuItem1.Name = "Tsm1"
        Me.FilterMenuItem1.Size = New System.Drawing.Size(169, 30)
        Me.FilterMenuItem1.Text = "بنك مصر"
        '
        'FilterMenuItem2
        '
        Me.FilterMenuItem2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FilterMenuItem2.ForeColor = System.Drawing.Color.Black
        Me.FilterMenuItem2.Name = "Tsm2"
        Me.FilterMenuItem2.Size = New System.Drawing.Size(169, 30)
        Me.FilterMenuItem2.Text = "بنك القاهرة"
        '
        'FilterMenuItem3
        '
        Me.FilterMenuItem3.Name = "Tsm3"
        Me.FilterMenuItem3.Size = New System.Drawing.Size(169, 30)
        Me.FilterMenuItem3.Text = "البنك الاهلي"
        '
        'FilterMenuItem4
        '
        Me.FilterMenuItem4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FilterMenuItem4.ForeColor = System.Drawing.Color.Black
        Me.FilterMenuItem4.Name = "Tsm4"
        Me.FilterMenuItem4.Size = New System.Drawing.Size(169, 30)
        Me.FilterMenuItem4.Text = "صرافة"
        '
        'FilterMenuItem5
        '
        Me.FilterMenuItem5.Name = "Tsm5"
        Me.FilterMenuItem5.Size = New System.Drawing.Size(169, 30)
        Me.FilterMenuItem5.Text = "حوالات داخلية"
        '
        'FilterMenuItem6
        '
        Me.FilterMenuItem6.Name = "Tsm6"
        Me.FilterMenuItem6.Size = New System.Drawing.Size(169, 30)
        Me.FilterMenuItem6.Text = "شيكات"
        '
        'ToolStr
        '
        Me.ToolStr.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ToolStr.Name = "ToolStr"
        Me.ToolStr.Size = New System.Drawing.Size(166, 6)
        '
        'FilterClearMenuItem
        '
        Me.FilterClearMenuItem.Name = "TsmC"
        Me.FilterClearMenuItem.Size = New System.Drawing.Size(169, 30)
        Me.FilterClearMenuItem.Text = "فارغ"
        '
        'DataAdapter
        '
        Me.DataAdapter.DeleteCommand = Me.DeleteCommand
        Me.DataAdapter.InsertCommand = Me.InsertCommand
        Me.DataAdapter.SelectCommand = Me.SelectCommand
        Me.DataAdapter.UpdateCommand = Me.UpdateCommand
        '
        'Hrka
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1300, 738)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.MainLayout)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Hrka"
        Me.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "الخريطة"
        Me.MainLayout.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        CType(Me.DofatDGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingSource.Sort = "StrID"
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.GBox.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.barTitl.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DateMenu.ResumeLayout(False)
        Me.FilterMenu.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButClose As Button
    Friend WithEvents ButMaximize As Button
    Friend WithEvents ButMinimize As Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents titlForm As Label
    Friend WithEvents barTitl As TableLayoutPanel
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Panel6 As Panel
    Friend WithEvents ButNormal As Button
    Friend WithEvents IdGridColumn As DataGridViewTextBoxColumn
    Friend WithEvents NumberColumn As DataGridViewTextBoxColumn
    Friend WithEvents NameColumn As DataGridViewTextBoxColumn
    Friend WithEvents CategoryColumn As DataGridViewTextBoxColumn
    Friend WithEvents UnitNameColumn As DataGridViewTextBoxColumn
    Friend WithEvents UnitQtyColumn As DataGridViewTextBoxColumn
    Friend WithEvents CostPriceColumn As DataGridViewTextBoxColumn
    Friend WithEvents SellerColumn As DataGridViewTextBoxColumn
    Friend WithEvents SellerAdnaColumn As DataGridViewTextBoxColumn
    Friend WithEvents TodayMenuItem As ToolStripMenuItem
    Friend WithEvents YesterdayMenuItem As ToolStripMenuItem
    Friend WithEvents Last7DaysMenuItem As ToolStripMenuItem
    Friend WithEvents Last14DaysMenuItem As ToolStripMenuItem
    Friend WithEvents Last30DaysMenuItem As ToolStripMenuItem
    Friend WithEvents ThisWeekMenuItem As ToolStripMenuItem
    Friend WithEvents LastWeekMenuItem As ToolStripMenuItem
    Friend WithEvents ThisMonthMenuItem As ToolStripMenuItem
    Friend WithEvents LastMonthMenuItem As ToolStripMenuItem
    Friend WithEvents ThisYearMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents BClos As ToolStripMenuItem
    Friend WithEvents DateMenu As ContextMenuStrip
    Friend WithEvents FormDataSet As LeaseDataSet
    Friend WithEvents BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Panel1 As Panel
    Friend WithEvents TableLayoutPanel6 As TableLayoutPanel
    Friend WithEvents DofatDGV As DataGridView
    Friend WithEvents TableLayoutPanel11 As TableLayoutPanel
    Friend WithEvents StartDatePicker As DateTimePicker
    Friend WithEvents BFind As Button
    Friend WithEvents GBox As GroupBox
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents EndDatePicker As DateTimePicker
    Friend WithEvents Panel2 As Panel
    Friend WithEvents NotTx As TextBox
    Friend WithEvents BankTx As TextBox
    Friend WithEvents DateCheckBox As CheckBox
    Friend WithEvents PrintButton As Button
    Friend WithEvents BViow As Button
    Friend WithEvents FilterMenu As ContextMenuStrip
    Friend WithEvents FilterMenuItem1 As ToolStripMenuItem
    Friend WithEvents FilterMenuItem2 As ToolStripMenuItem
    Friend WithEvents FilterMenuItem3 As ToolStripMenuItem
    Friend WithEvents ToolStr As ToolStripSeparator
    Friend WithEvents FilterMenuItem4 As ToolStripMenuItem
    Friend WithEvents FilterMenuItem5 As ToolStripMenuItem
    Friend WithEvents FilterMenuItem6 As ToolStripMenuItem
    Friend WithEvents BankFilterButton As Button
    Friend WithEvents NotesFilterButton As Button
    Friend WithEvents FilterClearMenuItem As ToolStripMenuItem
    Friend WithEvents PayTypCb As ComboBox
    Friend WithEvents Label7 As Label
    Friend WithEvents DataAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DeleteCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents InsertCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents SelectCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents UpdateCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents VoucherNoColumn As DataGridViewTextBoxColumn
    Friend WithEvents DateTextColumn As DataGridViewTextBoxColumn
    Friend WithEvents Debt As DataGridViewTextBoxColumn
    Friend WithEvents Credt As DataGridViewTextBoxColumn
    Friend WithEvents Nots As DataGridViewTextBoxColumn
    Friend WithEvents DateColumn As DataGridViewTextBoxColumn
    Friend WithEvents PayTyp As DataGridViewTextBoxColumn
    Friend WithEvents Bank As DataGridViewTextBoxColumn
    Friend WithEvents StrID As DataGridViewTextBoxColumn
    Friend WithEvents IdColumn As DataGridViewTextBoxColumn
    Friend WithEvents TSMAll As ToolStripMenuItem
End Class
