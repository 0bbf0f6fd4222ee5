Partial Public Class DofatEgr
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
        AddHandler KeyPress, AddressOf OnKeyPressFilter
        AddHandler KeyDown, AddressOf HandleEnterKey
        AddHandler Load, AddressOf InitializeForm
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Me.MainLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.barTitl = New System.Windows.Forms.TableLayoutPanel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.titlForm = New System.Windows.Forms.Label()
        Me.ButMinimize = New System.Windows.Forms.Button()
        Me.ButNormal = New System.Windows.Forms.Button()
        Me.ButMaximize = New System.Windows.Forms.Button()
        Me.ButClose = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.BViow = New System.Windows.Forms.Button()
        Me.GBox = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.AddButton = New System.Windows.Forms.Button()
        Me.EditButton = New System.Windows.Forms.Button()
        Me.DeleteButton = New System.Windows.Forms.Button()
        Me.ConfirmButton = New System.Windows.Forms.Button()
        Me.NumberTextBox = New System.Windows.Forms.TextBox()
        Me.NameTextBox = New System.Windows.Forms.TextBox()
        Me.TsnifTx = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.Mont1 = New System.Windows.Forms.TextBox()
        Me.Mont2 = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.DataCheckBox = New System.Windows.Forms.CheckBox()
        Me.DofatDPMn = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DofatDP = New System.Windows.Forms.DateTimePicker()
        Me.BFind = New System.Windows.Forms.Button()
        Me.PrintButton = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.DofatDGV = New System.Windows.Forms.DataGridView()
        Me.DofatDataGrid = New System.Windows.Forms.DataGridView()
        Me.FlowPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Bsum = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.ButBack = New System.Windows.Forms.Button()
        Me.MonthYearPicker1 = New MonthYearPicker()
        Me.ClientDataSet = New EjarPro.LeaseDataSet()
        Me.ClientBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.DataAdapter = New System.Data.OleDb.OleDbDataAdapter()
        Me.SelectCommand = New System.Data.OleDb.OleDbCommand()
        Me.InsertCommand = New System.Data.OleDb.OleDbCommand()
        Me.UpdateCommand = New System.Data.OleDb.OleDbCommand()
        Me.DeleteCommand = New System.Data.OleDb.OleDbCommand()
        Me.GridContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.FirstMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SecondMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThirdMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FourthMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FifthMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SixthMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BClos = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.SadadP = New System.Windows.Forms.ToolStripMenuItem()
        Me.SadadF = New System.Windows.Forms.ToolStripMenuItem()
        Me.SandK = New System.Windows.Forms.ToolStripMenuItem()
        Me.Bill = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.WSUP = New System.Windows.Forms.ToolStripMenuItem()
        Me.BSms = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.ExportMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackupMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestoreMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStr = New System.Windows.Forms.ToolStripSeparator()
        Me.CloseMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NumberColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SmsColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WaColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AkdNoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DofatTypeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmelNam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PropertyNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DofatNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Monte = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FromDateTextColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToDateTextColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DRqmColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Paid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RemainingColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nots = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WsfColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmelMobil = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContractIdColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SendDateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SendDateTextColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FromDateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToDateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SelectColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SendNoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PayTyp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bank = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DofatDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DofatDataGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'barTitl: the title bar of the borderless form
        Me.barTitl.ColumnCount = 6
        Me.barTitl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Me.barTitl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        For i As Integer = 1 To 4
            Me.barTitl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Next
        Me.barTitl.Controls.Add(Me.PictureBox1, 0, 0)
        Me.barTitl.Controls.Add(Me.titlForm, 1, 0)
        Me.barTitl.Controls.Add(Me.ButMinimize, 2, 0)
        Me.barTitl.Controls.Add(Me.ButNormal, 3, 0)
        Me.barTitl.Controls.Add(Me.ButMaximize, 4, 0)
        Me.barTitl.Controls.Add(Me.ButClose, 5, 0)
        Me.barTitl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.barTitl.Name = "barTitl"
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Name = "PictureBox1"
        Me.titlForm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.titlForm.Name = "titlForm"
        Me.titlForm.Text = "DofatEgr"
        Me.titlForm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ButMinimize.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButMinimize.Name = "ButMinimize"
        Me.ButMinimize.Text = "_"
        Me.ButNormal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButNormal.Name = "ButNormal"
        Me.ButNormal.Text = "❐"
        Me.ButNormal.Visible = False
        Me.ButMaximize.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButMaximize.Name = "ButMaximize"
        Me.ButMaximize.Text = "□"
        Me.ButClose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButClose.Name = "ButClose"
        Me.ButClose.Text = "X"
        'Panel1: the search area
        Me.Panel1.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Name = "Panel1"
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 420.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.BViow, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.GBox, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel4, 2, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.BViow.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BViow.Name = "BViow"
        Me.BViow.Text = "BViow"
        Me.GBox.Controls.Add(Me.TableLayoutPanel2)
        Me.GBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GBox.Name = "GBox"
        'TableLayoutPanel2: the four filters, each an operator button over its value box
        Me.TableLayoutPanel2.ColumnCount = 4
        Me.TableLayoutPanel2.RowCount = 2
        For i As Integer = 1 To 4
            Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Next
        Me.TableLayoutPanel2.Controls.Add(Me.AddButton, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.EditButton, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.DeleteButton, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ConfirmButton, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.NumberTextBox, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.NameTextBox, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.TsnifTx, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel6, 3, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.AddButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AddButton.Name = "AddButton"
        Me.AddButton.Text = "AddButton"
        Me.EditButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EditButton.Name = "EditButton"
        Me.EditButton.Text = "EditButton"
        Me.DeleteButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DeleteButton.Name = "DeleteButton"
        Me.DeleteButton.Text = "DeleteButton"
        Me.ConfirmButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ConfirmButton.Name = "ConfirmButton"
        Me.ConfirmButton.Text = "ConfirmButton"
        Me.NumberTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NumberTextBox.Name = "No1"
        Me.NameTextBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.NameTextBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.NameTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NameTextBox.Name = "NamTx"
        Me.TsnifTx.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TsnifTx.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TsnifTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TsnifTx.Name = "TsnifTx"
        Me.TableLayoutPanel6.ColumnCount = 2
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.Mont1, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Mont2, 1, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.Mont1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Mont1.Name = "Mont1"
        Me.Mont2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Mont2.Name = "Mont2"
        Me.Mont2.Visible = False
        'TableLayoutPanel4: the date range and the commands
        Me.TableLayoutPanel4.ColumnCount = 3
        Me.TableLayoutPanel4.RowCount = 2
        For i As Integer = 1 To 3
            Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.3!))
        Next
        Me.TableLayoutPanel4.Controls.Add(Me.DataCheckBox, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.DofatDPMn, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.DofatDP, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label1, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.BFind, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.PrintButton, 2, 1)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.DataCheckBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataCheckBox.Name = "DataCheckBox"
        Me.DataCheckBox.Text = "DataCheckBox"
        Me.DofatDPMn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DofatDPMn.Enabled = False
        Me.DofatDPMn.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DofatDPMn.Name = "DofatDPMn"
        Me.DofatDP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DofatDP.Enabled = False
        Me.DofatDP.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DofatDP.Name = "DofatDP"
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Name = "Label1"
        Me.BFind.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BFind.Name = "BFind"
        Me.BFind.Tag = ResourceStrings.StringTable.GetString(516)
        Me.BFind.Text = "BFind"
        Me.PrintButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrintButton.Name = "BPrnt"
        Me.PrintButton.Text = "BPrnt"
        'Panel3: the installments grid, the single-day grid and the month buttons
        Me.Panel3.Controls.Add(Me.DofatDGV)
        Me.Panel3.Controls.Add(Me.DofatDataGrid)
        Me.Panel3.Controls.Add(Me.FlowPanel)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Name = "Panel3"
        Me.DofatDGV.AllowUserToAddRows = False
        Me.DofatDGV.AllowUserToDeleteRows = False
        Me.DofatDGV.DataSource = Me.ClientBindingSource
        Me.DofatDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DofatDGV.Name = "DofatDGV"
        Me.DofatDGV.ReadOnly = True
        Me.DofatDataGrid.AllowUserToAddRows = False
        Me.DofatDataGrid.AllowUserToDeleteRows = False
        Me.DofatDataGrid.DataSource = Me.ClientBindingSource
        Me.DofatDataGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DofatDataGrid.Name = "DofatDataGrid"
        Me.DofatDataGrid.ReadOnly = True
        Me.DofatDataGrid.Visible = False
        Me.FlowPanel.AutoScroll = True
        Me.FlowPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowPanel.Name = "FlowPanel"
        Me.FlowPanel.Visible = False
        'Panel2 and Panel4: the bottom bar, with the single-day view and the month choice
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Me.Bsum)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Name = "Panel2"
        Me.Bsum.Dock = System.Windows.Forms.DockStyle.Right
        Me.Bsum.Name = "Bsum"
        Me.Bsum.Text = "Bsum"
        Me.Bsum.Width = 150
        Me.Panel4.Controls.Add(Me.ButBack)
        Me.Panel4.Controls.Add(Me.MonthYearPicker1)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Width = 220
        Me.ButBack.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButBack.Name = "ButBack"
        Me.ButBack.Text = "ButBack"
        Me.ButBack.Visible = False
        Me.MonthYearPicker1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MonthYearPicker1.Name = "MonthYearPicker1"
        Me.MonthYearPicker1.Visible = False
        'MainLayoutPanel
        Me.MainLayoutPanel.ColumnCount = 1
        Me.MainLayoutPanel.RowCount = 4
        Me.MainLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Me.MainLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 96.0!))
        Me.MainLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MainLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.MainLayoutPanel.Controls.Add(Me.barTitl, 0, 0)
        Me.MainLayoutPanel.Controls.Add(Me.Panel1, 0, 1)
        Me.MainLayoutPanel.Controls.Add(Me.Panel3, 0, 2)
        Me.MainLayoutPanel.Controls.Add(Me.Panel2, 0, 3)
        Me.MainLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainLayoutPanel.Name = "MainLayoutPanel"
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Width = 3
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Width = 3
        'ClientDataSet, ClientBindingSource and the adapter over Dofat
        Me.ClientDataSet.DataSetName = "AQR_DS"
        Me.ClientBindingSource.DataMember = Me.ClientDataSet.Dofat.TableName
        Me.ClientBindingSource.DataSource = Me.ClientDataSet
        Me.DataAdapter.SelectCommand = Me.SelectCommand
        Me.DataAdapter.InsertCommand = Me.InsertCommand
        Me.DataAdapter.UpdateCommand = Me.UpdateCommand
        Me.DataAdapter.DeleteCommand = Me.DeleteCommand
        'GridContextMenu: the date presets
        Me.GridContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FirstMenuItem, Me.SecondMenuItem, Me.ThirdMenuItem, Me.FourthMenuItem, Me.FifthMenuItem, Me.SixthMenuItem, Me.ToolStripSeparator1, Me.BClos})
        Me.GridContextMenu.Name = "GridContextMenu"
        Me.FirstMenuItem.Name = "TSM0"
        Me.FirstMenuItem.Text = "TSM0"
        Me.SecondMenuItem.Name = "TSM7"
        Me.SecondMenuItem.Text = "TSM7"
        Me.ThirdMenuItem.Name = "TSM14"
        Me.ThirdMenuItem.Text = "TSM14"
        Me.FourthMenuItem.Name = "TSM30"
        Me.FourthMenuItem.Text = "TSM30"
        Me.FifthMenuItem.Name = "TSMmm"
        Me.FifthMenuItem.Text = "TSMmm"
        Me.SixthMenuItem.Name = "TSMyy"
        Me.SixthMenuItem.Text = "TSMyy"
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.BClos.Name = "BClos"
        Me.BClos.Text = "BClos"
        'ContextMenuStrip1: the installment row menu
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SadadP, Me.SadadF, Me.SandK, Me.Bill, Me.ToolStripSeparator4, Me.WSUP, Me.BSms, Me.ToolStripMenuItem8})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.SadadP.Name = "SadadP"
        Me.SadadP.Text = "SadadP"
        Me.SadadF.Name = "SadadF"
        Me.SadadF.Text = "SadadF"
        Me.SandK.Name = "SandK"
        Me.SandK.Text = "SandK"
        Me.Bill.Name = "Bill"
        Me.Bill.Text = "Bill"
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.WSUP.Name = "WSUP"
        Me.WSUP.Text = "WSUP"
        Me.WSUP.ToolTipText = ResourceStrings.StringTable.GetString(1316)
        Me.BSms.Name = "BSms"
        Me.BSms.Text = "BSms"
        Me.BSms.ToolTipText = ResourceStrings.StringTable.GetString(1202)
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Text = "ToolStripMenuItem8"
        'ContextMenuStrip2: the operators of the filters
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExportMenuItem, Me.ImportMenuItem, Me.BackupMenuItem, Me.RestoreMenuItem, Me.HelpMenuItem, Me.AboutMenuItem, Me.ToolStr, Me.CloseMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ExportMenuItem.Name = "ExportMenuItem"
        Me.ExportMenuItem.Text = " ="
        Me.ImportMenuItem.Name = "ImportMenuItem"
        Me.ImportMenuItem.Text = " >"
        Me.BackupMenuItem.Name = "BackupMenuItem"
        Me.BackupMenuItem.Text = "<"
        Me.RestoreMenuItem.Name = "RestoreMenuItem"
        Me.RestoreMenuItem.Text = "≤"
        Me.HelpMenuItem.Name = "HelpMenuItem"
        Me.HelpMenuItem.Text = "≥"
        Me.AboutMenuItem.Name = "AboutMenuItem"
        Me.AboutMenuItem.Text = "ب"
        Me.ToolStr.Name = "ToolStr"
        Me.CloseMenuItem.Name = "CloseMenuItem"
        Me.CloseMenuItem.Text = "CloseMenuItem"
        'DofatEgr
        Me.ClientSize = New System.Drawing.Size(1200, 700)
        Me.Controls.Add(Me.MainLayoutPanel)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel6)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "DofatEgr"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.Text = "DofatEgr"
        CType(Me.DofatDGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DofatDataGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

    Private Function GetClientBindingSource() As System.Windows.Forms.BindingSource
        Return ClientBindingSource
    End Function
    Private Function GetDataAdapter() As System.Data.OleDb.OleDbDataAdapter
        Return DataAdapter
    End Function
    Private Function GetRowContextMenu() As System.Windows.Forms.ContextMenuStrip
        Return ContextMenuStrip1
    End Function
    Private Function GetGridContextMenu() As System.Windows.Forms.ContextMenuStrip
        Return GridContextMenu
    End Function
    Private Function GetGridContextMenu2() As System.Windows.Forms.ContextMenuStrip
        Return ContextMenuStrip2
    End Function
End Class
