Partial Public Class Aqarat
    Inherits System.Windows.Forms.Form

    Private _components As System.ComponentModel.IContainer

    Public Sub New()
        InitializeComponent()
        AddHandler KeyPress, AddressOf FilterKeyPress
        AddHandler ViewContextMenu.Opening, AddressOf UpdateContextMenuVisibility
        AddHandler Load, AddressOf MaximizeForm
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Me.TlpHom = New System.Windows.Forms.TableLayoutPanel()
        Me.barTitl = New System.Windows.Forms.TableLayoutPanel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.titlForm = New System.Windows.Forms.Label()
        Me.BNew = New System.Windows.Forms.Button()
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
        Me.ButtonTwo = New System.Windows.Forms.Button()
        Me.ButtonThree = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.ButtonFive = New System.Windows.Forms.Button()
        Me.NamTx = New System.Windows.Forms.TextBox()
        Me.TsnifTx = New System.Windows.Forms.TextBox()
        Me.AdresTx = New System.Windows.Forms.TextBox()
        Me.NotsTx = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TypeComboBox = New System.Windows.Forms.ComboBox()
        Me.BFind = New System.Windows.Forms.Button()
        Me.BPrnt = New System.Windows.Forms.Button()
        Me.HomTbl = New System.Windows.Forms.TableLayoutPanel()
        Me.AqarDGV = New System.Windows.Forms.DataGridView()
        Me.FlowPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ButBack = New System.Windows.Forms.Button()
        Me.AqrDataSet = New EjarPro.LeaseDataSet()
        Me.ItemBindings = New System.Windows.Forms.BindingSource(Me._components)
        Me.FormDataAdapter = New System.Data.OleDb.OleDbDataAdapter()
        Me.SelectCommand = New System.Data.OleDb.OleDbCommand()
        Me.SecondCommand = New System.Data.OleDb.OleDbCommand()
        Me.ThirdCommand = New System.Data.OleDb.OleDbCommand()
        Me.FourthCommand = New System.Data.OleDb.OleDbCommand()
        Me.RowMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.FilterContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.PrintContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.ViewContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.ExportMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItemB = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItemB1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItemS = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItemS1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BClos = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItemC = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Bvew = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItemD = New System.Windows.Forms.ToolStripMenuItem()
        Me.WSUP = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStr = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ColumnSerial = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.No = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnOwner = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnArea = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnStatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnAddress = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.AqarDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AqrDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemBindings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'barTitl: the title bar of the borderless form
        Me.barTitl.ColumnCount = 7
        Me.barTitl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Me.barTitl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        For i As Integer = 1 To 5
            Me.barTitl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Next
        Me.barTitl.Controls.Add(Me.PictureBox1, 0, 0)
        Me.barTitl.Controls.Add(Me.titlForm, 1, 0)
        Me.barTitl.Controls.Add(Me.BNew, 2, 0)
        Me.barTitl.Controls.Add(Me.ButMinimize, 3, 0)
        Me.barTitl.Controls.Add(Me.ButNormal, 4, 0)
        Me.barTitl.Controls.Add(Me.ButMaximize, 5, 0)
        Me.barTitl.Controls.Add(Me.ButClose, 6, 0)
        Me.barTitl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.barTitl.Name = "barTitl"
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Name = "PictureBox1"
        Me.titlForm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.titlForm.Name = "titlForm"
        Me.titlForm.Text = "Aqarat"
        Me.titlForm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BNew.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BNew.Name = "BNew"
        Me.BNew.Text = "BNew"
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
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.Controls.Add(Me.BViow, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TypeComboBox, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.GBox, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BFind, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BPrnt, 2, 1)
        Me.TableLayoutPanel1.SetRowSpan(Me.GBox, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.BViow.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BViow.Name = "BViow"
        Me.BViow.Text = "BViow"
        Me.TypeComboBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TypeComboBox.Name = "TypeComboBox"
        Me.TypeComboBox.Items.AddRange(New Object() {"الكل"})
        Me.TypeComboBox.Text = "الكل"
        Me.BFind.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BFind.Name = "BFind"
        Me.BFind.Text = "BFind"
        Me.BPrnt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BPrnt.Name = "BPrnt"
        Me.BPrnt.Text = "BPrnt"
        Me.GBox.Controls.Add(Me.TableLayoutPanel2)
        Me.GBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GBox.Name = "GBox"
        Me.GBox.Tag = ""
        'TableLayoutPanel2: the four fields, each a button over its value box
        Me.TableLayoutPanel2.ColumnCount = 5
        Me.TableLayoutPanel2.RowCount = 2
        For i As Integer = 1 To 5
            Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Next
        Me.TableLayoutPanel2.Controls.Add(Me.ButtonTwo, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.NamTx, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.ButtonThree, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TsnifTx, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Button4, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.AdresTx, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.ButtonFive, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.NotsTx, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 4, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.ButtonTwo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonTwo.Name = "ButtonTwo"
        Me.ButtonTwo.Text = "ButtonTwo"
        Me.NamTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NamTx.Name = "NamTx"
        Me.ButtonThree.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonThree.Name = "ButtonThree"
        Me.ButtonThree.Text = "ButtonThree"
        Me.TsnifTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TsnifTx.Name = "TsnifTx"
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button4.Name = "Button4"
        Me.Button4.Text = "Button4"
        Me.AdresTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AdresTx.Name = "AdresTx"
        Me.ButtonFive.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonFive.Name = "ButtonFive"
        Me.ButtonFive.Text = "ButtonFive"
        Me.NotsTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NotsTx.Name = "NotsTx"
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Name = "Label1"
        'HomTbl: the properties grid and the category buttons
        Me.HomTbl.Controls.Add(Me.AqarDGV)
        Me.HomTbl.Controls.Add(Me.FlowPanel)
        Me.HomTbl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HomTbl.Name = "HomTbl"
        Me.AqarDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AqarDGV.Name = "AqarDGV"
        Me.AqarDGV.AllowUserToAddRows = False
        Me.AqarDGV.AllowUserToDeleteRows = False
        Me.AqarDGV.DataSource = Me.ItemBindings
        Me.AqarDGV.ReadOnly = True
        Me.FlowPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowPanel.Name = "FlowPanel"
        Me.FlowPanel.AutoScroll = True
        Me.FlowPanel.Visible = False
        Me.Panel2.Controls.Add(Me.ButBack)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Name = "Panel2"
        Me.ButBack.Dock = System.Windows.Forms.DockStyle.Right
        Me.ButBack.Name = "ButBack"
        Me.ButBack.Text = "ButBack"
        Me.ButBack.Width = 150
        'TlpHom
        Me.TlpHom.ColumnCount = 1
        Me.TlpHom.RowCount = 4
        Me.TlpHom.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Me.TlpHom.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TlpHom.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TlpHom.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TlpHom.Controls.Add(Me.barTitl, 0, 0)
        Me.TlpHom.Controls.Add(Me.Panel1, 0, 1)
        Me.TlpHom.Controls.Add(Me.HomTbl, 0, 2)
        Me.TlpHom.Controls.Add(Me.Panel2, 0, 3)
        Me.TlpHom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TlpHom.Name = "TlpHom"
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Width = 3
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Width = 3
        'AqrDataSet, ItemBindings and the adapter over the properties
        Me.AqrDataSet.DataSetName = "AQR_DS"
        Me.ItemBindings.DataMember = Me.AqrDataSet.Aqod.TableName
        Me.ItemBindings.DataSource = Me.AqrDataSet
        Me.FormDataAdapter.SelectCommand = Me.SelectCommand
        Me.FormDataAdapter.InsertCommand = Me.SecondCommand
        Me.FormDataAdapter.UpdateCommand = Me.ThirdCommand
        Me.FormDataAdapter.DeleteCommand = Me.FourthCommand
        'RowMenu: the views of the list, matched by FindBtn
        Me.RowMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExportMenuItem, Me.ReportMenuItem, Me.MenuItem14, Me.MenuItemB, Me.MenuItemB1, Me.MenuItemS, Me.MenuItemS1, Me.ToolStripSeparator1, Me.BClos})
        Me.RowMenu.Name = "RowMenu"
        Me.ExportMenuItem.Name = "ExportMenuItem"
        Me.ExportMenuItem.Text = ChrW(1593) & ChrW(1575) & ChrW(1602)
        Me.ReportMenuItem.Name = "ReportMenuItem"
        Me.ReportMenuItem.Text = ChrW(1605) & ChrW(1584) & ChrW(1603) & ChrW(1585) & ChrW(1607)
        Me.MenuItem14.Name = "MenuItem14"
        Me.MenuItem14.Text = ChrW(1610) & ChrW(1605) & ChrW(1578) & ChrW(1604) & ChrW(1603)
        Me.MenuItemB.Name = "MenuItemB"
        Me.MenuItemB.Text = ChrW(1605) & ChrW(1588) & ChrW(1578) & ChrW(1585) & ChrW(1603)
        Me.MenuItemB1.Name = "MenuItemB1"
        Me.MenuItemB1.Text = ChrW(1605) & ChrW(1582) & ChrW(1604) & ChrW(1609)
        Me.MenuItemS.Name = "MenuItemS"
        Me.MenuItemS.Text = ChrW(1605) & ChrW(1582) & ChrW(1604) & ChrW(1609) & ChrW(32) & ChrW(1605) & ChrW(1588) & ChrW(1578) & ChrW(1585) & ChrW(1603)
        Me.MenuItemS1.Name = "MenuItemS1"
        Me.MenuItemS1.Text = "MenuItemS1"
        Me.BClos.Name = "BClos"
        Me.BClos.Text = "BClos"
        'FilterContextMenu: the operators that BuildFieldText matches
        Me.FilterContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuItem1, Me.MenuItem2, Me.MenuItem3, Me.MenuItem4, Me.MenuItem5, Me.MenuItem6, Me.ToolStr, Me.MenuItemC})
        Me.FilterContextMenu.Name = "FilterContextMenu"
        Me.MenuItem1.Name = "MenuItem1"
        Me.MenuItem1.Text = ChrW(1593) & ChrW(1605) & ChrW(1575) & ChrW(1585) & ChrW(1577)
        Me.MenuItem2.Name = "MenuItem2"
        Me.MenuItem2.Text = "Area"
        Me.MenuItem3.Name = "MenuItem3"
        Me.MenuItem3.Text = ChrW(1580) & ChrW(1586) & ChrW(1585)
        Me.MenuItem4.Name = "MenuItem4"
        Me.MenuItem4.Text = ChrW(1607) & ChrW(1575) & ChrW(1578) & ChrW(1601)
        Me.MenuItem5.Name = "MenuItem5"
        Me.MenuItem5.Text = ChrW(1740) & ChrW(1745) & ChrW(1605) & ChrW(1610) & ChrW(1604)
        Me.MenuItem6.Name = "MenuItem6"
        Me.MenuItem6.Text = ChrW(1605) & ChrW(1576) & ChrW(1604) & ChrW(1594)
        Me.MenuItemC.Name = "MenuItemC"
        Me.MenuItemC.Text = "MenuItemC"
        'PrintContextMenu and ViewContextMenu
        Me.PrintContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintMenuItem1, Me.PrintMenuItem2, Me.ToolStripSeparator2})
        Me.PrintContextMenu.Name = "PrintContextMenu"
        Me.ViewContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Bvew, Me.MenuItemD, Me.WSUP, Me.ToolStripSeparator6, Me.ToolStripMenuItem8})
        Me.ViewContextMenu.Name = "ViewContextMenu"
        Me.PrintMenuItem1.Name = "TMprnt1"
        Me.PrintMenuItem1.Text = "TMprnt1"
        Me.PrintMenuItem2.Name = "TMprnt2"
        Me.PrintMenuItem2.Text = "TMprnt2"
        Me.Bvew.Name = "Bvew"
        Me.Bvew.Text = "Bvew"
        Me.MenuItemD.Name = "MenuItemD"
        Me.MenuItemD.Text = "MenuItemD"
        Me.WSUP.Name = "WSUP"
        Me.WSUP.Text = "WSUP"
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Text = "ToolStripMenuItem8"
        'Aqarat
        Me.ClientSize = New System.Drawing.Size(1200, 700)
        Me.Controls.Add(Me.TlpHom)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel6)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "Aqarat"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.Text = "Aqarat"
        CType(Me.AqarDGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AqrDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemBindings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

    Private Function GetContextMenuStrip1() As System.Windows.Forms.ContextMenuStrip
        Return FilterContextMenu
    End Function
    Private Function GetContextMenuStrip3() As System.Windows.Forms.ContextMenuStrip
        Return ViewContextMenu
    End Function
End Class
