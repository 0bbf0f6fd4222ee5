' Designer code of Home: creates the controls, menus, grid columns, binding sources and adapters
' that Home.vb and Home.*.Designer.vb declare (one copy where a part is declared twice).
Partial Class Home
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Me.AqrDataSet = New EjarPro.LeaseDataSet()
        Me.MainBindingSource = New BindingSource(Me._components)
        Me.DetailBindingSource = New BindingSource(Me._components)
        Me.HrkaBindingSource = New BindingSource(Me._components)
        Me.HelpHints = New ToolTip(Me._components)
        Me.RefreshTimer = New Timer(Me._components)
        Me._oleDbDataAdapter1 = New OleDb.OleDbDataAdapter()
        Me._contractDofTableAdapter = New OleDb.OleDbDataAdapter()
        Me._selectCommand = New OleDb.OleDbCommand()
        Me._insertCommand = New OleDb.OleDbCommand()
        Me._updateCommand = New OleDb.OleDbCommand()
        Me._deleteCommand = New OleDb.OleDbCommand()
        Me._oleDbCommand1 = New OleDb.OleDbCommand()
        Me.PrimaryCommand = New OleDb.OleDbCommand()
        Me.SecondaryCommand = New OleDb.OleDbCommand()
        Me.TertiaryCommand = New OleDb.OleDbCommand()
        Me.QuaternaryCommand = New OleDb.OleDbCommand()
        Me.QuinaryCommand = New OleDb.OleDbCommand()
        Me.SenderCommand = New OleDb.OleDbCommand()
        Me.RefreshCommand = New OleDb.OleDbCommand()
        Me.TlpHom = New TableLayoutPanel()
        Me.TlpNav = New TableLayoutPanel()
        Me.PictureBox1 = New PictureBox()
        Me.titlForm = New Label()
        Me.ButMinimize = New Button()
        Me.ButNormal = New Button()
        Me.ButMaximize = New Button()
        Me.ButClose = New Button()
        Me.TablConten = New TableLayoutPanel()
        Me.Panel1 = New Panel()
        Me.TableLayoutPanel1 = New TableLayoutPanel()
        Me.BNew = New Button()
        Me.EditButton = New Button()
        Me.SaveButton = New Button()
        Me.BDelt = New Button()
        Me.BFind = New Button()
        Me.BPrnt = New Button()
        Me.BReNew = New Button()
        Me.BEndAkd = New Button()
        Me.ExitButton = New Button()
        Me.FlpPanel = New Panel()
        Me.FLPnl = New FlowLayoutPanel()
        Me.Panel11 = New Panel()
        Me.findTx = New TextBox()
        Me.Label19 = New Label()
        Me.PnlShqa = New Panel()
        Me.FLShqa = New FlowLayoutPanel()
        Me.TableLayoutPanel11 = New TableLayoutPanel()
        Me.Panel9 = New Panel()
        Me.BildTitl = New Label()
        Me.ButBack = New Button()
        Me.TableLayoutPanel17 = New TableLayoutPanel()
        Me.Label20 = New Label()
        Me.UntLb = New LinkLabel()
        Me.Label21 = New Label()
        Me.ManagerLinkFirst = New LinkLabel()
        Me.Label22 = New Label()
        Me.ManagerLinkSecond = New LinkLabel()
        Me.Label23 = New Label()
        Me.TbqLinkLabel = New LinkLabel()
        Me.Label28 = New Label()
        Me.MontT = New Label()
        Me.Label30 = New Label()
        Me.MontP = New Label()
        Me.Label32 = New Label()
        Me.Montb = New Label()
        Me.SearchPanel = New Panel()
        Me.ResultsGrid = New DataGridView()
        Me.Panel7 = New Panel()
        Me.SerchTx = New TextBox()
        Me.Label4 = New Label()
        Me.TableLayoutPanel13 = New TableLayoutPanel()
        Me.TableLayoutPanel2 = New TableLayoutPanel()
        Me.TableLayoutPanel12 = New TableLayoutPanel()
        Me.TableLayoutPanel4 = New TableLayoutPanel()
        Me.Label7 = New Label()
        Me.AqarNamALabel = New Label()
        Me.AqarNamTx = New Label()
        Me.Label15 = New Label()
        Me.TableLayoutPanel6 = New TableLayoutPanel()
        Me.BuildNamTx = New TextBox()
        Me.TypCB = New ComboBox()
        Me.AqarNoTx = New TextBox()
        Me.TabqCB = New ComboBox()
        Me.TableLayoutPanel8 = New TableLayoutPanel()
        Me.MalkNamTx = New TextBox()
        Me.MalkMobilTx = New TextBox()
        Me.MalkBros = New Button()
        Me.TableLayoutPanel7 = New TableLayoutPanel()
        Me.Label17 = New Label()
        Me.Elec3dadTx = New TextBox()
        Me.Label16 = New Label()
        Me.Watr3dadTx = New TextBox()
        Me.TableLayoutPanel14 = New TableLayoutPanel()
        Me.Label12 = New Label()
        Me.AdresTx = New TextBox()
        Me.Label3 = New Label()
        Me.NotsTx = New TextBox()
        Me.Panel6 = New Panel()
        Me.TypeComboBox = New ComboBox()
        Me.Label13 = New Label()
        Me.CBrepet = New CheckBox()
        Me.IdLabel = New Label()
        Me.IdMTLabel = New Label()
        Me.IdATLabel = New Label()
        Me.Pnl_Cust = New Panel()
        Me.TLCust = New TableLayoutPanel()
        Me.MoagrCB = New CheckBox()
        Me.TableLayoutPanel15 = New TableLayoutPanel()
        Me.Label1 = New Label()
        Me.Panel3 = New Panel()
        Me.DatTx = New TextBox()
        Me.DatDb = New DateTimePicker()
        Me.TableLayoutPanel16 = New TableLayoutPanel()
        Me.AmelNamLb = New Label()
        Me.AmelNamTx = New TextBox()
        Me.AmelMobilLb = New Label()
        Me.AmelMobilTx = New TextBox()
        Me.AmelBros = New Button()
        Me.TableLayoutPanel18 = New TableLayoutPanel()
        Me.Label2 = New Label()
        Me.AkdNoTx = New TextBox()
        Me.PricEgarBtn = New Button()
        Me.PricEgarTx = New TextBox()
        Me.PricEgar_Prv = New TextBox()
        Me.TL1 = New TableLayoutPanel()
        Me.Label5 = New Label()
        Me.Panel4 = New Panel()
        Me.StartEgarTx = New TextBox()
        Me.StartEgarDP = New DateTimePicker()
        Me.StartEgar_Prv = New DateTimePicker()
        Me.BMdh = New Button()
        Me.TL2 = New TableLayoutPanel()
        Me.Label10 = New Label()
        Me.Panel5 = New Panel()
        Me.EndEgarTx = New TextBox()
        Me.EndEgarDP = New DateTimePicker()
        Me.EndEgar_Prv = New DateTimePicker()
        Me.TL3 = New TableLayoutPanel()
        Me.PirodRqmTx = New NumericUpDown()
        Me.PirodTypCB = New ComboBox()
        Me.PirodB = New Button()
        Me.BPirod = New Button()
        Me.TableLayoutPanel3 = New TableLayoutPanel()
        Me.Label6 = New Label()
        Me.TaminMontTx = New TextBox()
        Me.Label18 = New Label()
        Me.ZydaNsbaTx = New TextBox()
        Me.PrintButton = New Button()
        Me.SelectionGroupBox = New Panel()
        Me.NotSelTx = New TextBox()
        Me.PnlDgv1 = New Panel()
        Me.PanelEdt = New Panel()
        Me.TableLayoutPanel9 = New TableLayoutPanel()
        Me.DofatNoTx = New TextBox()
        Me.DatMnP = New DateTimePicker()
        Me.DatToP = New DateTimePicker()
        Me.MonteTx = New TextBox()
        Me.Panel8 = New Panel()
        Me.WsfTextBox = New TextBox()
        Me.TextBox1 = New TextBox()
        Me.TableLayoutPanel10 = New TableLayoutPanel()
        Me.OkBut = New Button()
        Me.DeltBut = New Button()
        Me.Aqod_DofDGV = New DataGridView()
        Me.TableLayoutPanel5 = New TableLayoutPanel()
        Me.Label8 = New Label()
        Me.ContDG = New Label()
        Me.MonteDG = New Label()
        Me.PaidDG = New Label()
        Me.BaqyDG = New Label()
        Me.Panel2 = New Panel()
        Me.DateManualLabel = New Label()
        Me.DateToLabel = New Label()
        Me.SendNumberLabel = New Label()
        Me.SendDateLabel = New Label()
        Me.Tnql = New BindingNavigator(Me._components)
        Me.ToolStripLabel1 = New ToolStripLabel()
        Me.Add_New = New ToolStripLabel()
        Me.MovFrst = New ToolStripButton()
        Me.Movprv = New ToolStripButton()
        Me.ToolStripSeparator7 = New ToolStripSeparator()
        Me.ToolStripTextBox1 = New ToolStripTextBox()
        Me.ToolStripSeparator8 = New ToolStripSeparator()
        Me.MovNxt = New ToolStripButton()
        Me.MovLast = New ToolStripButton()
        Me.ToolStripLabel4 = New ToolStripLabel()
        Me.ViowRowLbl = New ToolStripLabel()
        Me.TSDViowRow = New ToolStripDropDownButton()
        Me.ContextMenu = New ContextMenuStrip(Me._components)
        Me.Find_1 = New ToolStripMenuItem()
        Me.Find_2 = New ToolStripMenuItem()
        Me.Find_3 = New ToolStripMenuItem()
        Me.Find_4 = New ToolStripMenuItem()
        Me.Find_5 = New ToolStripMenuItem()
        Me.Find_6 = New ToolStripMenuItem()
        Me.Find_7 = New ToolStripMenuItem()
        Me.ToolStripSeparator3 = New ToolStripSeparator()
        Me.ToolStripMenuItem12 = New ToolStripMenuItem()
        Me.MenuStrip = New ContextMenuStrip(Me._components)
        Me.SadadP = New ToolStripMenuItem()
        Me.SadadF = New ToolStripMenuItem()
        Me.SandK = New ToolStripMenuItem()
        Me.SandS = New ToolStripMenuItem()
        Me.Bill = New ToolStripMenuItem()
        Me.ToolStripSeparator6 = New ToolStripSeparator()
        Me.WSUP = New ToolStripMenuItem()
        Me.BSms = New ToolStripMenuItem()
        Me.ToolStripSeparator4 = New ToolStripSeparator()
        Me.ToolStripMenuItem8 = New ToolStripMenuItem()
        Me.TrayMenu = New ContextMenuStrip(Me._components)
        Me.MenuItemOne = New ToolStripMenuItem()
        Me.MenuItemTwo = New ToolStripMenuItem()
        Me.MenuItemThree = New ToolStripMenuItem()
        Me.MenuItemFour = New ToolStripMenuItem()
        Me.MenuItemFive2 = New ToolStripMenuItem()
        Me.PrimaryMenuItem = New ToolStripMenuItem()
        Me.SeparatorMain = New ToolStripSeparator()
        Me.Custm = New ToolStripMenuItem()
        Me._renewContextMenu = New ContextMenuStrip(Me._components)
        Me.ListMenuItemOne = New ToolStripMenuItem()
        Me.ListMenuItemTwo = New ToolStripMenuItem()
        Me.ListMenuItemThree = New ToolStripMenuItem()
        Me.ListMenuItemFour = New ToolStripMenuItem()
        Me.ListMenuItemSix = New ToolStripMenuItem()
        Me.ListMenuItemFive = New ToolStripMenuItem()
        Me.ListMenuItemSeven = New ToolStripMenuItem()
        Me.ListMenuItemEight = New ToolStripMenuItem()
        Me.ListMenuItemNine = New ToolStripMenuItem()
        Me.ListMenuItemTen = New ToolStripMenuItem()
        Me.ToolStripSeparator2 = New ToolStripSeparator()
        Me.LstCustom = New ToolStripMenuItem()
        Me._renewMenu = New ContextMenuStrip(Me._components)
        Me.ReNew_Add = New ToolStripMenuItem()
        Me.ReNew_Dlt = New ToolStripMenuItem()
        Me.ToolStripSeparator1 = New ToolStripSeparator()
        Me.ToolStripMenuItem4 = New ToolStripMenuItem()
        Me.PrintContextMenu = New ContextMenuStrip(Me._components)
        Me.PrintAddMenuItem = New ToolStripMenuItem()
        Me.PrntDitls = New ToolStripMenuItem()
        Me.ToolStripSeparator5 = New ToolStripSeparator()
        Me.ToolStripMenuItem3 = New ToolStripMenuItem()
        Me.CustomMsContextMenu = New ContextMenuStrip(Me._components)
        Me.SearchMenuItem = New ToolStripMenuItem()
        Me.DetailMenuItem = New ToolStripMenuItem()
        Me.ToolStripSeparator9 = New ToolStripSeparator()
        Me.ToolStripMenuItem5 = New ToolStripMenuItem()
        Me.ViewContextMenu = New ContextMenuStrip(Me._components)
        Me.ViewMenuItem = New ToolStripMenuItem()
        Me.AppraisalContextMenu = New ContextMenuStrip(Me._components)
        Me.PricEgarT1 = New ToolStripMenuItem()
        Me.PricEgarT2 = New ToolStripMenuItem()
        Me._yearContextMenu = New ContextMenuStrip(Me._components)
        Me.YearT1 = New ToolStripMenuItem()
        Me.YearT2 = New ToolStripMenuItem()
        Me.YearT3 = New ToolStripMenuItem()
        Me.YearT4 = New ToolStripMenuItem()
        Me.YearT5 = New ToolStripMenuItem()
        Me._sortContextMenu = New ContextMenuStrip(Me._components)
        Me.sortid = New ToolStripMenuItem()
        Me.sortid2 = New ToolStripMenuItem()
        Me._customerContextMenu = New ContextMenuStrip(Me._components)
        Me.TMserch = New ToolStripMenuItem()
        Me.TMadd = New ToolStripMenuItem()
        Me.TMDetlis = New ToolStripMenuItem()
        Me.TSMAll = New ToolStripMenuItem()
        Me.TSM1000 = New ToolStripMenuItem()
        Me.TSM500 = New ToolStripMenuItem()
        Me.TSM100 = New ToolStripMenuItem()
        Me.TSM50 = New ToolStripMenuItem()
        Me.TSM25 = New ToolStripMenuItem()
        Me.MenuItemTen = New ToolStripMenuItem()
        Me.MenuItemFive = New ToolStripMenuItem()
        Me.MenuItemOne2 = New ToolStripMenuItem()
        Me.IdColumn = New DataGridViewTextBoxColumn()
        Me.OwnerIdColumn = New DataGridViewTextBoxColumn()
        Me.DofatNo = New DataGridViewTextBoxColumn()
        Me.FromDateColumn = New DataGridViewTextBoxColumn()
        Me.FromMonthColumn = New DataGridViewTextBoxColumn()
        Me.ToDateColumn = New DataGridViewTextBoxColumn()
        Me.ToDateTextColumn = New DataGridViewTextBoxColumn()
        Me.Monte = New DataGridViewTextBoxColumn()
        Me.Paid = New DataGridViewTextBoxColumn()
        Me.BalanceColumn = New DataGridViewTextBoxColumn()
        Me.ServiceFeeColumn = New DataGridViewTextBoxColumn()
        Me.DueDateColumn = New DataGridViewTextBoxColumn()
        Me.SecondDateTextColumn = New DataGridViewTextBoxColumn()
        Me.SecondNumberColumn = New DataGridViewTextBoxColumn()
        Me.Nots = New DataGridViewTextBoxColumn()
        Me.PayTyp = New DataGridViewTextBoxColumn()
        Me.Bank = New DataGridViewTextBoxColumn()
        Me.ID2 = New DataGridViewTextBoxColumn()
        Me.AkdNo2 = New DataGridViewTextBoxColumn()
        Me.AqarNam2 = New DataGridViewTextBoxColumn()
        Me.MalkNam2 = New DataGridViewTextBoxColumn()
        Me.MalkMobil2 = New DataGridViewTextBoxColumn()
        Me.AmelNam2 = New DataGridViewTextBoxColumn()
        Me.AmelMobil2 = New DataGridViewTextBoxColumn()
        Me.Adres2 = New DataGridViewTextBoxColumn()
        Me.Nots2 = New DataGridViewTextBoxColumn()
        Me.NotSel2 = New DataGridViewTextBoxColumn()
        CType(Me.AqrDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AqrDataSet, binding sources (Aqod and its Aqod_Dof rows) and adapters
        '
        Me.AqrDataSet.DataSetName = "LeaseDataSet"
        Me.MainBindingSource.DataSource = Me.AqrDataSet
        Me.MainBindingSource.DataMember = ResourceStrings.StringTable.GetString(4186)
        Me.DetailBindingSource.DataSource = Me.MainBindingSource
        Me.DetailBindingSource.DataMember = ResourceStrings.StringTable.GetString(13096)
        Me._oleDbDataAdapter1.SelectCommand = Me._selectCommand
        Me._oleDbDataAdapter1.InsertCommand = Me._insertCommand
        Me._oleDbDataAdapter1.UpdateCommand = Me._updateCommand
        Me._oleDbDataAdapter1.DeleteCommand = Me._deleteCommand
        Me._contractDofTableAdapter.SelectCommand = Me._oleDbCommand1
        Me.ContextMenu.Items.AddRange(New ToolStripItem() {Me.Find_1, Me.Find_2, Me.Find_3, Me.Find_4, Me.Find_5, Me.Find_6, Me.Find_7, Me.ToolStripSeparator3, Me.ToolStripMenuItem12})
        Me.ContextMenu.Name = "ContextMenu"
        Me.ContextMenu.RightToLeft = RightToLeft.Yes
        Me.Find_1.Name = "Find_1"
        Me.Find_1.Text = "اسم العقار"
        Me.Find_2.Name = "Find_2"
        Me.Find_2.Text = "رقم العقد"
        Me.Find_3.Name = "Find_3"
        Me.Find_3.Text = "اسم المستأجر"
        Me.Find_4.Name = "Find_4"
        Me.Find_4.Text = "جوال المستأجر"
        Me.Find_5.Name = "Find_5"
        Me.Find_5.Text = "اسم المالك"
        Me.Find_6.Name = "Find_6"
        Me.Find_6.Text = "جوال المالك"
        Me.Find_7.Name = "Find_7"
        Me.Find_7.Text = "ملاحظات"
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Text = "غلق القائمة"
        Me.MenuStrip.Items.AddRange(New ToolStripItem() {Me.SadadP, Me.SadadF, Me.SandK, Me.SandS, Me.Bill, Me.ToolStripSeparator6, Me.WSUP, Me.BSms, Me.ToolStripSeparator4, Me.ToolStripMenuItem8})
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.RightToLeft = RightToLeft.Yes
        Me.SadadP.Name = "SadadP"
        Me.SadadP.Text = "سداد"
        Me.SadadF.Name = "SadadF"
        Me.SadadF.Text = "إلغاء السداد"
        Me.SandK.Name = "SandK"
        Me.SandK.Text = "سند قبض"
        Me.SandS.Name = "SandS"
        Me.SandS.Text = "سند صرف"
        Me.Bill.Name = "Bill"
        Me.Bill.Text = "فاتورة"
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.WSUP.Name = ResourceStrings.StringTable.GetString(1316)
        Me.WSUP.Text = "واتساب"
        Me.BSms.Name = ResourceStrings.StringTable.GetString(1202)
        Me.BSms.Text = "رسالة نصية"
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Text = "غلق القائمة"
        Me.TrayMenu.Items.AddRange(New ToolStripItem() {Me.MenuItemOne, Me.MenuItemTwo, Me.MenuItemThree, Me.MenuItemFour, Me.MenuItemFive2, Me.PrimaryMenuItem, Me.SeparatorMain, Me.Custm})
        Me.TrayMenu.Name = "TrayMenu"
        Me.TrayMenu.RightToLeft = RightToLeft.Yes
        Me.MenuItemOne.Name = "MenuItemOne"
        Me.MenuItemOne.Text = "شهر"
        Me.MenuItemTwo.Name = "MenuItemTwo"
        Me.MenuItemTwo.Text = "شهران"
        Me.MenuItemThree.Name = "MenuItemThree"
        Me.MenuItemThree.Text = "3 أشهر"
        Me.MenuItemFour.Name = "MenuItemFour"
        Me.MenuItemFour.Text = "4 أشهر"
        Me.MenuItemFive2.Name = "MenuItemFive2"
        Me.MenuItemFive2.Text = "6 أشهر"
        Me.PrimaryMenuItem.Name = "PrimaryMenuItem"
        Me.PrimaryMenuItem.Text = "سنة"
        Me.SeparatorMain.Name = "SeparatorMain"
        Me.Custm.Name = "Custm"
        Me.Custm.Text = "مخصص"
        Me._renewContextMenu.Items.AddRange(New ToolStripItem() {Me.ListMenuItemOne, Me.ListMenuItemTwo, Me.ListMenuItemThree, Me.ListMenuItemFour, Me.ListMenuItemSix, Me.ListMenuItemFive, Me.ListMenuItemSeven, Me.ListMenuItemEight, Me.ListMenuItemNine, Me.ListMenuItemTen, Me.ToolStripSeparator2, Me.LstCustom})
        Me._renewContextMenu.Name = "_renewContextMenu"
        Me._renewContextMenu.RightToLeft = RightToLeft.Yes
        Me.ListMenuItemOne.Name = "ListMenuItemOne"
        Me.ListMenuItemOne.Text = "شهر"
        Me.ListMenuItemTwo.Name = "ListMenuItemTwo"
        Me.ListMenuItemTwo.Text = "شهران"
        Me.ListMenuItemThree.Name = "ListMenuItemThree"
        Me.ListMenuItemThree.Text = "3 أشهر"
        Me.ListMenuItemFour.Name = "ListMenuItemFour"
        Me.ListMenuItemFour.Text = "4 أشهر"
        Me.ListMenuItemSix.Name = "ListMenuItemSix"
        Me.ListMenuItemSix.Text = "6 أشهر"
        Me.ListMenuItemFive.Name = "ListMenuItemFive"
        Me.ListMenuItemFive.Text = "سنة"
        Me.ListMenuItemSeven.Name = "ListMenuItemSeven"
        Me.ListMenuItemSeven.Text = "سنتان"
        Me.ListMenuItemEight.Name = "ListMenuItemEight"
        Me.ListMenuItemEight.Text = "3 سنوات"
        Me.ListMenuItemNine.Name = "ListMenuItemNine"
        Me.ListMenuItemNine.Text = "4 سنوات"
        Me.ListMenuItemTen.Name = "ListMenuItemTen"
        Me.ListMenuItemTen.Text = "5 سنوات"
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.LstCustom.Name = "LstCustom"
        Me.LstCustom.Text = "مخصص"
        Me._renewMenu.Items.AddRange(New ToolStripItem() {Me.ReNew_Add, Me.ReNew_Dlt, Me.ToolStripSeparator1, Me.ToolStripMenuItem4})
        Me._renewMenu.Name = "_renewMenu"
        Me._renewMenu.RightToLeft = RightToLeft.Yes
        Me.ReNew_Add.Name = "ReNew_Add"
        Me.ReNew_Add.Text = "تمديد العقد"
        Me.ReNew_Dlt.Name = "ReNew_Dlt"
        Me.ReNew_Dlt.Text = "تجديد العقد"
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Text = "غلق القائمة"
        Me.PrintContextMenu.Items.AddRange(New ToolStripItem() {Me.PrintAddMenuItem, Me.PrntDitls, Me.ToolStripSeparator5, Me.ToolStripMenuItem3})
        Me.PrintContextMenu.Name = "PrintContextMenu"
        Me.PrintContextMenu.RightToLeft = RightToLeft.Yes
        Me.PrintAddMenuItem.Name = "PrintAddMenuItem"
        Me.PrintAddMenuItem.Text = "طباعة العقد"
        Me.PrntDitls.Name = "PrntDitls"
        Me.PrntDitls.Text = "طباعة التفاصيل"
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Text = "غلق القائمة"
        Me.CustomMsContextMenu.Items.AddRange(New ToolStripItem() {Me.SearchMenuItem, Me.DetailMenuItem, Me.ToolStripSeparator9, Me.ToolStripMenuItem5})
        Me.CustomMsContextMenu.Name = "CustomMsContextMenu"
        Me.CustomMsContextMenu.RightToLeft = RightToLeft.Yes
        Me.SearchMenuItem.Name = "SearchMenuItem"
        Me.SearchMenuItem.Text = "بحث"
        Me.DetailMenuItem.Name = "DetailMenuItem"
        Me.DetailMenuItem.Text = "التفاصيل"
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Text = "غلق القائمة"
        Me.ViewContextMenu.Items.AddRange(New ToolStripItem() {Me.ViewMenuItem})
        Me.ViewContextMenu.Name = "ViewContextMenu"
        Me.ViewContextMenu.RightToLeft = RightToLeft.Yes
        Me.ViewMenuItem.Name = "ViewMenuItem"
        Me.ViewMenuItem.Text = "عرض"
        Me.AppraisalContextMenu.Items.AddRange(New ToolStripItem() {Me.PricEgarT1, Me.PricEgarT2})
        Me.AppraisalContextMenu.Name = "AppraisalContextMenu"
        Me.AppraisalContextMenu.RightToLeft = RightToLeft.Yes
        Me.PricEgarT1.Name = "PricEgarT1"
        Me.PricEgarT1.Text = "قيمة ثابتة"
        Me.PricEgarT2.Name = "PricEgarT2"
        Me.PricEgarT2.Text = "نسبة للأفراد"
        Me._yearContextMenu.Items.AddRange(New ToolStripItem() {Me.YearT1, Me.YearT2, Me.YearT3, Me.YearT4, Me.YearT5})
        Me._yearContextMenu.Name = "_yearContextMenu"
        Me._yearContextMenu.RightToLeft = RightToLeft.Yes
        Me.YearT1.Name = "YearT1"
        Me.YearT1.Text = "كل سنة"
        Me.YearT2.Name = "YearT2"
        Me.YearT2.Text = "كل سنتين"
        Me.YearT3.Name = "YearT3"
        Me.YearT3.Text = "كل 3 سنوات"
        Me.YearT4.Name = "YearT4"
        Me.YearT4.Text = "كل 4 سنوات"
        Me.YearT5.Name = "YearT5"
        Me.YearT5.Text = "كل 5 سنوات"
        Me._sortContextMenu.Items.AddRange(New ToolStripItem() {Me.sortid, Me.sortid2})
        Me._sortContextMenu.Name = "_sortContextMenu"
        Me._sortContextMenu.RightToLeft = RightToLeft.Yes
        Me.sortid.Name = "sortid"
        Me.sortid.Text = "ترتيب بالاسم"
        Me.sortid2.Name = "sortid2"
        Me.sortid2.Text = "ترتيب بالرقم"
        Me._customerContextMenu.Items.AddRange(New ToolStripItem() {Me.TMserch, Me.TMadd, Me.TMDetlis})
        Me._customerContextMenu.Name = "_customerContextMenu"
        Me._customerContextMenu.RightToLeft = RightToLeft.Yes
        Me.TMserch.Name = "TMserch"
        Me.TMserch.Text = "بحث"
        Me.TMadd.Name = "TMadd"
        Me.TMadd.Text = "إضافة"
        Me.TMDetlis.Name = "TMDetlis"
        Me.TMDetlis.Text = "التفاصيل"
        '
        'TSDViowRow
        '
        Me.TSDViowRow.DropDownItems.AddRange(New ToolStripItem() {Me.TSMAll, Me.TSM1000, Me.TSM500, Me.TSM100, Me.TSM50, Me.TSM25, Me.MenuItemTen, Me.MenuItemFive, Me.MenuItemOne2})
        Me.TSMAll.Name = "TSMAll"
        Me.TSMAll.Text = "الكل"
        Me.TSM1000.Name = "TSM1000"
        Me.TSM1000.Text = "1000"
        Me.TSM500.Name = "TSM500"
        Me.TSM500.Text = "500"
        Me.TSM100.Name = "TSM100"
        Me.TSM100.Text = "100"
        Me.TSM50.Name = "TSM50"
        Me.TSM50.Text = "50"
        Me.TSM25.Name = "TSM25"
        Me.TSM25.Text = "25"
        Me.MenuItemTen.Name = "MenuItemTen"
        Me.MenuItemTen.Text = "10"
        Me.MenuItemFive.Name = "MenuItemFive"
        Me.MenuItemFive.Text = "5"
        Me.MenuItemOne2.Name = "MenuItemOne2"
        Me.MenuItemOne2.Text = "1"
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.Add_New.Name = "Add_New"
        Me.MovFrst.Name = "MovFrst"
        Me.MovFrst.Text = "|<"
        Me.Movprv.Name = "Movprv"
        Me.Movprv.Text = "<"
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.MovNxt.Name = "MovNxt"
        Me.MovNxt.Text = ">"
        Me.MovLast.Name = "MovLast"
        Me.MovLast.Text = ">|"
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Text = "عرض"
        Me.ViowRowLbl.Name = "ViowRowLbl"
        Me.TSDViowRow.Name = "TSDViowRow"
        Me.TSDViowRow.Text = "السجلات"
        Me.TlpHom.Name = "TlpHom"
        Me.TlpHom.Dock = DockStyle.Fill
        Me.TlpHom.ColumnCount = 1
        Me.TlpHom.AutoSize = True
        Me.TlpHom.RowCount = 3
        Me.TlpHom.AutoSize = False
        Me.TlpHom.RowStyles.Add(New RowStyle(SizeType.Absolute, 40.0!))
        Me.TlpHom.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
        Me.TlpHom.RowStyles.Add(New RowStyle(SizeType.AutoSize))
        Me.TlpHom.Controls.Add(Me.TlpNav)
        Me.TlpNav.Name = "TlpNav"
        Me.TlpNav.Dock = DockStyle.Fill
        Me.TlpNav.ColumnCount = 6
        Me.TlpNav.AutoSize = True
        Me.TlpNav.AutoSize = False
        Me.TlpNav.Controls.Add(Me.PictureBox1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Size(32, 32)
        Me.TlpNav.Controls.Add(Me.titlForm)
        Me.titlForm.Name = "titlForm"
        Me.titlForm.AutoSize = True
        Me.titlForm.Text = "شاشة العرض"
        Me.TlpNav.Controls.Add(Me.ButMinimize)
        Me.ButMinimize.Name = "ButMinimize"
        Me.ButMinimize.AutoSize = True
        Me.ButMinimize.Text = "_"
        Me.TlpNav.Controls.Add(Me.ButNormal)
        Me.ButNormal.Name = "ButNormal"
        Me.ButNormal.AutoSize = True
        Me.ButNormal.Text = "❐"
        Me.ButNormal.Visible = False
        Me.TlpNav.Controls.Add(Me.ButMaximize)
        Me.ButMaximize.Name = "ButMaximize"
        Me.ButMaximize.AutoSize = True
        Me.ButMaximize.Text = "□"
        Me.TlpNav.Controls.Add(Me.ButClose)
        Me.ButClose.Name = "ButClose"
        Me.ButClose.AutoSize = True
        Me.ButClose.Text = "X"
        Me.TlpHom.Controls.Add(Me.TablConten)
        Me.TablConten.Name = "TablConten"
        Me.TablConten.Dock = DockStyle.Fill
        Me.TablConten.ColumnCount = 1
        Me.TablConten.AutoSize = True
        Me.TablConten.RowCount = 2
        Me.TablConten.AutoSize = False
        Me.TablConten.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
        Me.TablConten.RowStyles.Add(New RowStyle(SizeType.AutoSize))
        Me.TablConten.Controls.Add(Me.Panel1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Dock = DockStyle.Fill
        Me.TlpHom.Controls.Add(Me.TableLayoutPanel1)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.Dock = DockStyle.Fill
        Me.TableLayoutPanel1.ColumnCount = 9
        Me.TableLayoutPanel1.AutoSize = True
        Me.TableLayoutPanel1.Controls.Add(Me.BNew)
        Me.BNew.Name = "BNew"
        Me.BNew.AutoSize = True
        Me.BNew.Text = "جديد"
        Me.TableLayoutPanel1.Controls.Add(Me.EditButton)
        Me.EditButton.Name = "EditButton"
        Me.EditButton.AutoSize = True
        Me.EditButton.Text = "تعديل"
        Me.TableLayoutPanel1.Controls.Add(Me.SaveButton)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.AutoSize = True
        Me.SaveButton.Text = "حفظ"
        Me.TableLayoutPanel1.Controls.Add(Me.BDelt)
        Me.BDelt.Name = "BDelt"
        Me.BDelt.AutoSize = True
        Me.BDelt.Text = "حذف"
        Me.TableLayoutPanel1.Controls.Add(Me.BFind)
        Me.BFind.Name = "BFind"
        Me.BFind.AutoSize = True
        Me.BFind.Text = "بحث"
        Me.BFind.ContextMenuStrip = Me.ContextMenu
        Me.TableLayoutPanel1.Controls.Add(Me.BPrnt)
        Me.BPrnt.Name = "BPrnt"
        Me.BPrnt.AutoSize = True
        Me.BPrnt.Text = "طباعة"
        Me.TableLayoutPanel1.Controls.Add(Me.BReNew)
        Me.BReNew.Name = "BReNew"
        Me.BReNew.AutoSize = True
        Me.BReNew.Text = "تجديد"
        Me.TableLayoutPanel1.Controls.Add(Me.BEndAkd)
        Me.BEndAkd.Name = "BEndAkd"
        Me.BEndAkd.AutoSize = True
        Me.BEndAkd.Text = "إنهاء العقد"
        Me.TableLayoutPanel1.Controls.Add(Me.ExitButton)
        Me.ExitButton.Name = "ExitButton"
        Me.ExitButton.AutoSize = True
        Me.ExitButton.Text = "رجوع"
        Me.Panel1.Controls.Add(Me.FlpPanel)
        Me.FlpPanel.Name = "FlpPanel"
        Me.FlpPanel.Dock = DockStyle.Fill
        Me.FlpPanel.Visible = False
        Me.FlpPanel.Controls.Add(Me.FLPnl)
        Me.FLPnl.Name = "FLPnl"
        Me.FLPnl.Dock = DockStyle.Fill
        Me.FLPnl.AutoScroll = True
        Me.FlpPanel.Controls.Add(Me.Panel11)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Dock = DockStyle.Top
        Me.Panel11.Height = 32
        Me.Panel11.Controls.Add(Me.findTx)
        Me.findTx.Name = "findTx"
        Me.findTx.Dock = DockStyle.Fill
        Me.Panel11.Controls.Add(Me.Label19)
        Me.Label19.Name = "Label19"
        Me.Label19.AutoSize = True
        Me.Label19.Text = "بحث"
        Me.Label19.Dock = DockStyle.Right
        Me.Panel1.Controls.Add(Me.PnlShqa)
        Me.PnlShqa.Name = "PnlShqa"
        Me.PnlShqa.Dock = DockStyle.Fill
        Me.PnlShqa.Visible = False
        Me.PnlShqa.Controls.Add(Me.FLShqa)
        Me.FLShqa.Name = "FLShqa"
        Me.FLShqa.Dock = DockStyle.Fill
        Me.FLShqa.AutoScroll = True
        Me.PnlShqa.Controls.Add(Me.TableLayoutPanel11)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.Dock = DockStyle.Top
        Me.TableLayoutPanel11.ColumnCount = 1
        Me.TableLayoutPanel11.AutoSize = True
        Me.TableLayoutPanel11.Controls.Add(Me.Panel9)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Dock = DockStyle.Fill
        Me.Panel9.Height = 36
        Me.Panel9.Controls.Add(Me.BildTitl)
        Me.BildTitl.Name = "BildTitl"
        Me.BildTitl.AutoSize = True
        Me.BildTitl.Dock = DockStyle.Fill
        Me.BildTitl.AutoSize = False
        Me.Panel9.Controls.Add(Me.ButBack)
        Me.ButBack.Name = "ButBack"
        Me.ButBack.AutoSize = True
        Me.ButBack.Text = "رجوع"
        Me.ButBack.Dock = DockStyle.Right
        Me.TableLayoutPanel11.Controls.Add(Me.TableLayoutPanel17)
        Me.TableLayoutPanel17.Name = "TableLayoutPanel17"
        Me.TableLayoutPanel17.Dock = DockStyle.Fill
        Me.TableLayoutPanel17.ColumnCount = 8
        Me.TableLayoutPanel17.AutoSize = True
        Me.TableLayoutPanel17.Controls.Add(Me.Label20)
        Me.Label20.Name = "Label20"
        Me.Label20.AutoSize = True
        Me.TableLayoutPanel17.Controls.Add(Me.UntLb)
        Me.UntLb.Name = "UntLb"
        Me.UntLb.AutoSize = True
        Me.TableLayoutPanel17.Controls.Add(Me.Label21)
        Me.Label21.Name = "Label21"
        Me.Label21.AutoSize = True
        Me.TableLayoutPanel17.Controls.Add(Me.ManagerLinkFirst)
        Me.ManagerLinkFirst.Name = "ManagerLinkFirst"
        Me.ManagerLinkFirst.AutoSize = True
        Me.TableLayoutPanel17.Controls.Add(Me.Label22)
        Me.Label22.Name = "Label22"
        Me.Label22.AutoSize = True
        Me.TableLayoutPanel17.Controls.Add(Me.ManagerLinkSecond)
        Me.ManagerLinkSecond.Name = "ManagerLinkSecond"
        Me.ManagerLinkSecond.AutoSize = True
        Me.TableLayoutPanel17.Controls.Add(Me.Label23)
        Me.Label23.Name = "Label23"
        Me.Label23.AutoSize = True
        Me.TableLayoutPanel17.Controls.Add(Me.TbqLinkLabel)
        Me.TbqLinkLabel.Name = "TbqLinkLabel"
        Me.TbqLinkLabel.AutoSize = True
        Me.TableLayoutPanel17.Controls.Add(Me.Label28)
        Me.Label28.Name = "Label28"
        Me.Label28.AutoSize = True
        Me.TableLayoutPanel17.Controls.Add(Me.MontT)
        Me.MontT.Name = "MontT"
        Me.MontT.AutoSize = True
        Me.TableLayoutPanel17.Controls.Add(Me.Label30)
        Me.Label30.Name = "Label30"
        Me.Label30.AutoSize = True
        Me.TableLayoutPanel17.Controls.Add(Me.MontP)
        Me.MontP.Name = "MontP"
        Me.MontP.AutoSize = True
        Me.TableLayoutPanel17.Controls.Add(Me.Label32)
        Me.Label32.Name = "Label32"
        Me.Label32.AutoSize = True
        Me.TableLayoutPanel17.Controls.Add(Me.Montb)
        Me.Montb.Name = "Montb"
        Me.Montb.AutoSize = True
        Me.Panel1.Controls.Add(Me.SearchPanel)
        Me.SearchPanel.Name = "SearchPanel"
        Me.SearchPanel.Dock = DockStyle.Fill
        Me.SearchPanel.Visible = False
        Me.SearchPanel.Controls.Add(Me.ResultsGrid)
        Me.ResultsGrid.Name = "ResultsGrid"
        Me.ResultsGrid.Dock = DockStyle.Fill
        Me.ResultsGrid.AutoGenerateColumns = False
        Me.ResultsGrid.ReadOnly = True
        Me.ResultsGrid.AllowUserToAddRows = False
        Me.ResultsGrid.DataSource = Me.MainBindingSource
        Me.ResultsGrid.Columns.AddRange(New DataGridViewColumn() {Me.ID2, Me.AkdNo2, Me.AqarNam2, Me.MalkNam2, Me.MalkMobil2, Me.AmelNam2, Me.AmelMobil2, Me.Adres2, Me.Nots2, Me.NotSel2})
        Me.SearchPanel.Controls.Add(Me.Panel7)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Dock = DockStyle.Top
        Me.Panel7.Height = 32
        Me.Panel7.Controls.Add(Me.SerchTx)
        Me.SerchTx.Name = "SerchTx"
        Me.SerchTx.Dock = DockStyle.Fill
        Me.Panel7.Controls.Add(Me.Label4)
        Me.Label4.Name = "Label4"
        Me.Label4.AutoSize = True
        Me.Label4.Text = "بحث"
        Me.Label4.Dock = DockStyle.Right
        Me.Panel1.Controls.Add(Me.TableLayoutPanel13)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.Dock = DockStyle.Fill
        Me.TableLayoutPanel13.ColumnCount = 1
        Me.TableLayoutPanel13.AutoSize = True
        Me.TableLayoutPanel13.RowCount = 2
        Me.TableLayoutPanel13.AutoSize = False
        Me.TableLayoutPanel13.RowStyles.Add(New RowStyle(SizeType.Percent, 50.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New RowStyle(SizeType.Percent, 50.0!))
        Me.TableLayoutPanel13.Controls.Add(Me.TableLayoutPanel2)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.Dock = DockStyle.Fill
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.AutoSize = True
        Me.TableLayoutPanel2.AutoSize = False
        Me.TableLayoutPanel2.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel12)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.Dock = DockStyle.Fill
        Me.TableLayoutPanel12.ColumnCount = 1
        Me.TableLayoutPanel12.AutoSize = True
        Me.TableLayoutPanel12.AutoSize = False
        Me.TableLayoutPanel12.AutoScroll = True
        Me.TableLayoutPanel12.Controls.Add(Me.TableLayoutPanel4)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.Dock = DockStyle.Fill
        Me.TableLayoutPanel4.ColumnCount = 4
        Me.TableLayoutPanel4.AutoSize = True
        Me.TableLayoutPanel4.Controls.Add(Me.Label7)
        Me.Label7.Name = "Label7"
        Me.Label7.AutoSize = True
        Me.Label7.Text = "العقار"
        Me.TableLayoutPanel4.Controls.Add(Me.AqarNamALabel)
        Me.AqarNamALabel.Name = "AqarNamALabel"
        Me.AqarNamALabel.AutoSize = True
        Me.AqarNamALabel.Text = "الاسم"
        Me.TableLayoutPanel4.Controls.Add(Me.AqarNamTx)
        Me.AqarNamTx.Name = "AqarNamTx"
        Me.AqarNamTx.AutoSize = True
        Me.TableLayoutPanel4.Controls.Add(Me.Label15)
        Me.Label15.Name = "Label15"
        Me.Label15.AutoSize = True
        Me.TableLayoutPanel12.Controls.Add(Me.TableLayoutPanel6)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.Dock = DockStyle.Fill
        Me.TableLayoutPanel6.ColumnCount = 4
        Me.TableLayoutPanel6.AutoSize = True
        Me.TableLayoutPanel6.Controls.Add(Me.BuildNamTx)
        Me.BuildNamTx.Name = "BuildNamTx"
        Me.BuildNamTx.Dock = DockStyle.Fill
        Me.BuildNamTx.AutoCompleteMode = AutoCompleteMode.SuggestAppend
        Me.BuildNamTx.AutoCompleteSource = AutoCompleteSource.CustomSource
        Me.TableLayoutPanel6.Controls.Add(Me.TypCB)
        Me.TypCB.Name = "TypCB"
        Me.TypCB.AutoCompleteMode = AutoCompleteMode.SuggestAppend
        Me.TypCB.AutoCompleteSource = AutoCompleteSource.CustomSource
        Me.TableLayoutPanel6.Controls.Add(Me.AqarNoTx)
        Me.AqarNoTx.Name = "AqarNoTx"
        Me.AqarNoTx.Dock = DockStyle.Fill
        Me.TableLayoutPanel6.Controls.Add(Me.TabqCB)
        Me.TabqCB.Name = "TabqCB"
        Me.TableLayoutPanel12.Controls.Add(Me.TableLayoutPanel8)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.Dock = DockStyle.Fill
        Me.TableLayoutPanel8.ColumnCount = 3
        Me.TableLayoutPanel8.AutoSize = True
        Me.TableLayoutPanel8.Controls.Add(Me.MalkNamTx)
        Me.MalkNamTx.Name = "MalkNamTx"
        Me.MalkNamTx.Dock = DockStyle.Fill
        Me.MalkNamTx.AutoCompleteMode = AutoCompleteMode.SuggestAppend
        Me.MalkNamTx.AutoCompleteSource = AutoCompleteSource.CustomSource
        Me.TableLayoutPanel8.Controls.Add(Me.MalkMobilTx)
        Me.MalkMobilTx.Name = "MalkMobilTx"
        Me.MalkMobilTx.Dock = DockStyle.Fill
        Me.MalkMobilTx.AutoCompleteMode = AutoCompleteMode.SuggestAppend
        Me.MalkMobilTx.AutoCompleteSource = AutoCompleteSource.CustomSource
        Me.TableLayoutPanel8.Controls.Add(Me.MalkBros)
        Me.MalkBros.Name = "MalkBros"
        Me.MalkBros.AutoSize = True
        Me.MalkBros.Text = "..."
        Me.TableLayoutPanel12.Controls.Add(Me.TableLayoutPanel7)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.Dock = DockStyle.Fill
        Me.TableLayoutPanel7.ColumnCount = 4
        Me.TableLayoutPanel7.AutoSize = True
        Me.TableLayoutPanel7.Controls.Add(Me.Label17)
        Me.Label17.Name = "Label17"
        Me.Label17.AutoSize = True
        Me.Label17.Text = "الكهرباء"
        Me.TableLayoutPanel7.Controls.Add(Me.Elec3dadTx)
        Me.Elec3dadTx.Name = "Elec3dadTx"
        Me.Elec3dadTx.Dock = DockStyle.Fill
        Me.TableLayoutPanel7.Controls.Add(Me.Label16)
        Me.Label16.Name = "Label16"
        Me.Label16.AutoSize = True
        Me.Label16.Text = "الماء"
        Me.TableLayoutPanel7.Controls.Add(Me.Watr3dadTx)
        Me.Watr3dadTx.Name = "Watr3dadTx"
        Me.Watr3dadTx.Dock = DockStyle.Fill
        Me.TableLayoutPanel12.Controls.Add(Me.TableLayoutPanel14)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel14.Dock = DockStyle.Fill
        Me.TableLayoutPanel14.ColumnCount = 2
        Me.TableLayoutPanel14.AutoSize = True
        Me.TableLayoutPanel14.Controls.Add(Me.Label12)
        Me.Label12.Name = "Label12"
        Me.Label12.AutoSize = True
        Me.Label12.Text = "العنوان"
        Me.TableLayoutPanel14.Controls.Add(Me.AdresTx)
        Me.AdresTx.Name = "AdresTx"
        Me.AdresTx.Dock = DockStyle.Fill
        Me.AdresTx.AutoCompleteMode = AutoCompleteMode.SuggestAppend
        Me.AdresTx.AutoCompleteSource = AutoCompleteSource.CustomSource
        Me.TableLayoutPanel14.Controls.Add(Me.Label3)
        Me.Label3.Name = "Label3"
        Me.Label3.AutoSize = True
        Me.Label3.Text = "ملاحظات"
        Me.TableLayoutPanel14.Controls.Add(Me.NotsTx)
        Me.NotsTx.Name = "NotsTx"
        Me.NotsTx.Dock = DockStyle.Fill
        Me.TableLayoutPanel12.Controls.Add(Me.Panel6)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Dock = DockStyle.Fill
        Me.Panel6.Height = 30
        Me.Panel6.Controls.Add(Me.TypeComboBox)
        Me.TypeComboBox.Name = "TypeComboBox"
        Me.TypeComboBox.Dock = DockStyle.Left
        Me.TypeComboBox.DropDownStyle = ComboBoxStyle.DropDownList
        Me.TypeComboBox.Items.AddRange(New Object() {"عقد إيجار", "إيجار من الباطن", "تأجير من الباطن"})
        Me.Panel6.Controls.Add(Me.Label13)
        Me.Label13.Name = "Label13"
        Me.Label13.AutoSize = True
        Me.Label13.Dock = DockStyle.Left
        Me.Panel6.Controls.Add(Me.CBrepet)
        Me.CBrepet.Name = "CBrepet"
        Me.CBrepet.Dock = DockStyle.Left
        Me.CBrepet.Text = "تكرار"
        Me.Panel6.Controls.Add(Me.IdLabel)
        Me.IdLabel.Name = "IdLabel"
        Me.IdLabel.AutoSize = True
        Me.IdLabel.Visible = False
        Me.Panel6.Controls.Add(Me.IdMTLabel)
        Me.IdMTLabel.Name = "IdMTLabel"
        Me.IdMTLabel.AutoSize = True
        Me.IdMTLabel.Visible = False
        Me.Panel6.Controls.Add(Me.IdATLabel)
        Me.IdATLabel.Name = "IdATLabel"
        Me.IdATLabel.AutoSize = True
        Me.IdATLabel.Visible = False
        Me.TableLayoutPanel2.Controls.Add(Me.Pnl_Cust)
        Me.Pnl_Cust.Name = "Pnl_Cust"
        Me.Pnl_Cust.Dock = DockStyle.Fill
        Me.Pnl_Cust.Controls.Add(Me.TLCust)
        Me.TLCust.Name = "TLCust"
        Me.TLCust.Dock = DockStyle.Fill
        Me.TLCust.ColumnCount = 1
        Me.TLCust.AutoSize = True
        Me.TLCust.AutoSize = False
        Me.TLCust.AutoScroll = True
        Me.TLCust.Controls.Add(Me.MoagrCB)
        Me.MoagrCB.Name = "MoagrCB"
        Me.MoagrCB.AutoSize = True
        Me.MoagrCB.Text = "المؤجرالاصلي"
        Me.TLCust.Controls.Add(Me.TableLayoutPanel15)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        Me.TableLayoutPanel15.Dock = DockStyle.Fill
        Me.TableLayoutPanel15.ColumnCount = 2
        Me.TableLayoutPanel15.AutoSize = True
        Me.TableLayoutPanel15.Controls.Add(Me.Label1)
        Me.Label1.Name = "Label1"
        Me.Label1.AutoSize = True
        Me.Label1.Text = "التاريخ"
        Me.TableLayoutPanel15.Controls.Add(Me.Panel3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Dock = DockStyle.Fill
        Me.Panel3.Height = 26
        Me.Panel3.Controls.Add(Me.DatTx)
        Me.DatTx.Name = "DatTx"
        Me.DatTx.Dock = DockStyle.Fill
        Me.DatTx.ReadOnly = True
        Me.Panel3.Controls.Add(Me.DatDb)
        Me.DatDb.Name = "DatDb"
        Me.DatDb.Dock = DockStyle.Fill
        Me.TLCust.Controls.Add(Me.TableLayoutPanel16)
        Me.TableLayoutPanel16.Name = "TableLayoutPanel16"
        Me.TableLayoutPanel16.Dock = DockStyle.Fill
        Me.TableLayoutPanel16.ColumnCount = 5
        Me.TableLayoutPanel16.AutoSize = True
        Me.TableLayoutPanel16.Controls.Add(Me.AmelNamLb)
        Me.AmelNamLb.Name = "AmelNamLb"
        Me.AmelNamLb.AutoSize = True
        Me.AmelNamLb.Text = "مستأجر"
        Me.TableLayoutPanel16.Controls.Add(Me.AmelNamTx)
        Me.AmelNamTx.Name = "AmelNamTx"
        Me.AmelNamTx.Dock = DockStyle.Fill
        Me.AmelNamTx.AutoCompleteMode = AutoCompleteMode.SuggestAppend
        Me.AmelNamTx.AutoCompleteSource = AutoCompleteSource.CustomSource
        Me.TableLayoutPanel16.Controls.Add(Me.AmelMobilLb)
        Me.AmelMobilLb.Name = "AmelMobilLb"
        Me.AmelMobilLb.AutoSize = True
        Me.AmelMobilLb.Text = "الجوال"
        Me.TableLayoutPanel16.Controls.Add(Me.AmelMobilTx)
        Me.AmelMobilTx.Name = "AmelMobilTx"
        Me.AmelMobilTx.Dock = DockStyle.Fill
        Me.AmelMobilTx.AutoCompleteMode = AutoCompleteMode.SuggestAppend
        Me.AmelMobilTx.AutoCompleteSource = AutoCompleteSource.CustomSource
        Me.TableLayoutPanel16.Controls.Add(Me.AmelBros)
        Me.AmelBros.Name = "AmelBros"
        Me.AmelBros.AutoSize = True
        Me.AmelBros.Text = "..."
        Me.TLCust.Controls.Add(Me.TableLayoutPanel18)
        Me.TableLayoutPanel18.Name = "TableLayoutPanel18"
        Me.TableLayoutPanel18.Dock = DockStyle.Fill
        Me.TableLayoutPanel18.ColumnCount = 5
        Me.TableLayoutPanel18.AutoSize = True
        Me.TableLayoutPanel18.Controls.Add(Me.Label2)
        Me.Label2.Name = "Label2"
        Me.Label2.AutoSize = True
        Me.Label2.Text = "رقم العقد"
        Me.TableLayoutPanel18.Controls.Add(Me.AkdNoTx)
        Me.AkdNoTx.Name = "AkdNoTx"
        Me.AkdNoTx.Dock = DockStyle.Fill
        Me.TableLayoutPanel18.Controls.Add(Me.PricEgarBtn)
        Me.PricEgarBtn.Name = "PricEgarBtn"
        Me.PricEgarBtn.AutoSize = True
        Me.PricEgarBtn.Text = "قيمة ثابتة"
        Me.TableLayoutPanel18.Controls.Add(Me.PricEgarTx)
        Me.PricEgarTx.Name = "PricEgarTx"
        Me.PricEgarTx.Dock = DockStyle.Fill
        Me.TableLayoutPanel18.Controls.Add(Me.PricEgar_Prv)
        Me.PricEgar_Prv.Name = "PricEgar_Prv"
        Me.PricEgar_Prv.Dock = DockStyle.Fill
        Me.PricEgar_Prv.Visible = False
        Me.TLCust.Controls.Add(Me.TL1)
        Me.TL1.Name = "TL1"
        Me.TL1.Dock = DockStyle.Fill
        Me.TL1.ColumnCount = 3
        Me.TL1.AutoSize = True
        Me.TL1.Controls.Add(Me.Label5)
        Me.Label5.Name = "Label5"
        Me.Label5.AutoSize = True
        Me.Label5.Text = "بداية الإيجار"
        Me.TL1.Controls.Add(Me.Panel4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Dock = DockStyle.Fill
        Me.Panel4.Height = 26
        Me.Panel4.Controls.Add(Me.StartEgarTx)
        Me.StartEgarTx.Name = "StartEgarTx"
        Me.StartEgarTx.Dock = DockStyle.Fill
        Me.StartEgarTx.ReadOnly = True
        Me.Panel4.Controls.Add(Me.StartEgarDP)
        Me.StartEgarDP.Name = "StartEgarDP"
        Me.StartEgarDP.Dock = DockStyle.Fill
        Me.Panel4.Controls.Add(Me.StartEgar_Prv)
        Me.StartEgar_Prv.Name = "StartEgar_Prv"
        Me.StartEgar_Prv.Visible = False
        Me.TL1.Controls.Add(Me.BMdh)
        Me.BMdh.Name = "BMdh"
        Me.BMdh.AutoSize = True
        Me.BMdh.Text = "المدة"
        Me.TLCust.Controls.Add(Me.TL2)
        Me.TL2.Name = "TL2"
        Me.TL2.Dock = DockStyle.Fill
        Me.TL2.ColumnCount = 2
        Me.TL2.AutoSize = True
        Me.TL2.Controls.Add(Me.Label10)
        Me.Label10.Name = "Label10"
        Me.Label10.AutoSize = True
        Me.Label10.Text = "نهاية الإيجار"
        Me.TL2.Controls.Add(Me.Panel5)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Dock = DockStyle.Fill
        Me.Panel5.Height = 26
        Me.Panel5.Controls.Add(Me.EndEgarTx)
        Me.EndEgarTx.Name = "EndEgarTx"
        Me.EndEgarTx.Dock = DockStyle.Fill
        Me.EndEgarTx.ReadOnly = True
        Me.Panel5.Controls.Add(Me.EndEgarDP)
        Me.EndEgarDP.Name = "EndEgarDP"
        Me.EndEgarDP.Dock = DockStyle.Fill
        Me.Panel5.Controls.Add(Me.EndEgar_Prv)
        Me.EndEgar_Prv.Name = "EndEgar_Prv"
        Me.EndEgar_Prv.Visible = False
        Me.TLCust.Controls.Add(Me.TL3)
        Me.TL3.Name = "TL3"
        Me.TL3.Dock = DockStyle.Fill
        Me.TL3.ColumnCount = 4
        Me.TL3.AutoSize = True
        Me.TL3.Controls.Add(Me.PirodRqmTx)
        Me.PirodRqmTx.Name = "PirodRqmTx"
        Me.PirodRqmTx.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.PirodRqmTx.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.TL3.Controls.Add(Me.PirodTypCB)
        Me.PirodTypCB.Name = "PirodTypCB"
        Me.PirodTypCB.DropDownStyle = ComboBoxStyle.DropDownList
        Me.PirodTypCB.Items.AddRange(New Object() {ResourceStrings.StringTable.GetString(55448), ResourceStrings.StringTable.GetString(65138), ResourceStrings.StringTable.GetString(55472), ResourceStrings.StringTable.GetString(55482)})
        Me.TL3.Controls.Add(Me.PirodB)
        Me.PirodB.Name = "PirodB"
        Me.PirodB.AutoSize = True
        Me.PirodB.Text = "تطبيق"
        Me.TL3.Controls.Add(Me.BPirod)
        Me.BPirod.Name = "BPirod"
        Me.BPirod.AutoSize = True
        Me.BPirod.Text = "الدفعات"
        Me.TLCust.Controls.Add(Me.TableLayoutPanel3)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.Dock = DockStyle.Fill
        Me.TableLayoutPanel3.ColumnCount = 5
        Me.TableLayoutPanel3.AutoSize = True
        Me.TableLayoutPanel3.Controls.Add(Me.Label6)
        Me.Label6.Name = "Label6"
        Me.Label6.AutoSize = True
        Me.Label6.Text = "التأمين"
        Me.TableLayoutPanel3.Controls.Add(Me.TaminMontTx)
        Me.TaminMontTx.Name = "TaminMontTx"
        Me.TaminMontTx.Dock = DockStyle.Fill
        Me.TableLayoutPanel3.Controls.Add(Me.Label18)
        Me.Label18.Name = "Label18"
        Me.Label18.AutoSize = True
        Me.Label18.Text = "الزيادة %"
        Me.TableLayoutPanel3.Controls.Add(Me.ZydaNsbaTx)
        Me.ZydaNsbaTx.Name = "ZydaNsbaTx"
        Me.ZydaNsbaTx.Dock = DockStyle.Fill
        Me.ZydaNsbaTx.Tag = "0"
        Me.TableLayoutPanel3.Controls.Add(Me.PrintButton)
        Me.PrintButton.Name = "PrintButton"
        Me.PrintButton.AutoSize = True
        Me.PrintButton.Text = "كل"
        Me.TLCust.Controls.Add(Me.SelectionGroupBox)
        Me.SelectionGroupBox.Name = "SelectionGroupBox"
        Me.SelectionGroupBox.Dock = DockStyle.Fill
        Me.SelectionGroupBox.Height = 26
        Me.SelectionGroupBox.Visible = False
        Me.SelectionGroupBox.Controls.Add(Me.NotSelTx)
        Me.NotSelTx.Name = "NotSelTx"
        Me.NotSelTx.Dock = DockStyle.Fill
        Me.TableLayoutPanel13.Controls.Add(Me.PnlDgv1)
        Me.PnlDgv1.Name = "PnlDgv1"
        Me.PnlDgv1.Dock = DockStyle.Fill
        Me.PnlDgv1.Controls.Add(Me.PanelEdt)
        Me.PanelEdt.Name = "PanelEdt"
        Me.PanelEdt.Size = New Size(700, 36)
        Me.PanelEdt.Visible = False
        Me.PanelEdt.Controls.Add(Me.TableLayoutPanel9)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.Dock = DockStyle.Fill
        Me.TableLayoutPanel9.ColumnCount = 7
        Me.TableLayoutPanel9.AutoSize = True
        ' Columns that fit the panel's 700 pixels, so that OK and Delete lie inside it.
        For Each w In {50.0!, 150.0!, 150.0!, 80.0!, 100.0!, 0.0!, 170.0!}
            Me.TableLayoutPanel9.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, w))
        Next
        Me.TableLayoutPanel9.Controls.Add(Me.DofatNoTx)
        Me.DofatNoTx.Name = "DofatNoTx"
        Me.DofatNoTx.Dock = DockStyle.Fill
        Me.TableLayoutPanel9.Controls.Add(Me.DatMnP)
        Me.DatMnP.Name = "DatMnP"
        Me.DatMnP.Dock = DockStyle.Fill
        Me.TableLayoutPanel9.Controls.Add(Me.DatToP)
        Me.DatToP.Name = "DatToP"
        Me.DatToP.Dock = DockStyle.Fill
        Me.TableLayoutPanel9.Controls.Add(Me.MonteTx)
        Me.MonteTx.Name = "MonteTx"
        Me.MonteTx.Dock = DockStyle.Fill
        Me.TableLayoutPanel9.Controls.Add(Me.Panel8)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Dock = DockStyle.Fill
        Me.Panel8.Height = 26
        Me.Panel8.Controls.Add(Me.WsfTextBox)
        Me.WsfTextBox.Name = "WsfTextBox"
        Me.WsfTextBox.Dock = DockStyle.Fill
        Me.TableLayoutPanel9.Controls.Add(Me.TextBox1)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Dock = DockStyle.Fill
        Me.TextBox1.Visible = False
        Me.TableLayoutPanel9.Controls.Add(Me.TableLayoutPanel10)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.Dock = DockStyle.Fill
        Me.TableLayoutPanel10.ColumnCount = 2
        Me.TableLayoutPanel10.AutoSize = True
        Me.TableLayoutPanel10.Controls.Add(Me.OkBut)
        Me.OkBut.Name = "OkBut"
        Me.OkBut.AutoSize = True
        Me.OkBut.Text = "موافق"
        Me.TableLayoutPanel10.Controls.Add(Me.DeltBut)
        Me.DeltBut.Name = "DeltBut"
        Me.DeltBut.AutoSize = True
        Me.DeltBut.Text = "حذف"
        Me.PnlDgv1.Controls.Add(Me.Aqod_DofDGV)
        Me.Aqod_DofDGV.Name = "Aqod_DofDGV"
        Me.Aqod_DofDGV.Dock = DockStyle.Fill
        Me.Aqod_DofDGV.AutoGenerateColumns = False
        Me.Aqod_DofDGV.DataSource = Me.DetailBindingSource
        Me.Aqod_DofDGV.Columns.AddRange(New DataGridViewColumn() {Me.IdColumn, Me.OwnerIdColumn, Me.DofatNo, Me.FromDateColumn, Me.FromMonthColumn, Me.ToDateColumn, Me.ToDateTextColumn, Me.Monte, Me.Paid, Me.BalanceColumn, Me.ServiceFeeColumn, Me.DueDateColumn, Me.SecondDateTextColumn, Me.SecondNumberColumn})
        ' Columns 14 to 21: the tenant's values SaveRecord reads by index and writes to Aqod.
        For Each c In {"TenentAqr", "TenentBrthDate", "IDEXDate", "Monthly", "AqodMonthVal", "EgarMont", "MstndMadad", "TaznNsba"}
            Me.AqrDataSet.Aqod_Dof.Columns.Add(c)
            Me.Aqod_DofDGV.Columns.Add(New DataGridViewTextBoxColumn With {.Name = c, .DataPropertyName = c, .Visible = False})
        Next
        Me.Aqod_DofDGV.Columns.AddRange(New DataGridViewColumn() {Me.Nots, Me.PayTyp, Me.Bank})
        Me.Aqod_DofDGV.Columns.Add(New DataGridViewTextBoxColumn With {.Name = ResourceStrings.StringTable.GetString(13680), .DataPropertyName = ResourceStrings.StringTable.GetString(13680), .Visible = False})
        Me.PnlDgv1.Controls.Add(Me.TableLayoutPanel5)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.Dock = DockStyle.Fill
        Me.TableLayoutPanel5.ColumnCount = 5
        Me.TableLayoutPanel5.AutoSize = True
        Me.TableLayoutPanel5.Dock = DockStyle.Bottom
        Me.TableLayoutPanel5.Controls.Add(Me.Label8)
        Me.Label8.Name = "Label8"
        Me.Label8.AutoSize = True
        Me.Label8.Text = "الإجمالي"
        Me.TableLayoutPanel5.Controls.Add(Me.ContDG)
        Me.ContDG.Name = "ContDG"
        Me.ContDG.AutoSize = True
        Me.TableLayoutPanel5.Controls.Add(Me.MonteDG)
        Me.MonteDG.Name = "MonteDG"
        Me.MonteDG.AutoSize = True
        Me.TableLayoutPanel5.Controls.Add(Me.PaidDG)
        Me.PaidDG.Name = "PaidDG"
        Me.PaidDG.AutoSize = True
        Me.TableLayoutPanel5.Controls.Add(Me.BaqyDG)
        Me.BaqyDG.Name = "BaqyDG"
        Me.BaqyDG.AutoSize = True
        Me.PnlDgv1.Controls.Add(Me.Panel2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Dock = DockStyle.Bottom
        Me.Panel2.Height = 0
        Me.Panel2.Visible = False
        Me.Panel2.Controls.Add(Me.DateManualLabel)
        Me.DateManualLabel.Name = "DateManualLabel"
        Me.DateManualLabel.AutoSize = True
        Me.Panel2.Controls.Add(Me.DateToLabel)
        Me.DateToLabel.Name = "DateToLabel"
        Me.DateToLabel.AutoSize = True
        Me.Panel2.Controls.Add(Me.SendNumberLabel)
        Me.SendNumberLabel.Name = "SendNumberLabel"
        Me.SendNumberLabel.AutoSize = True
        Me.Panel2.Controls.Add(Me.SendDateLabel)
        Me.SendDateLabel.Name = "SendDateLabel"
        Me.SendDateLabel.AutoSize = True
        Me.TablConten.Controls.Add(Me.Tnql)
        Me.Tnql.Name = "Tnql"
        Me.Tnql.Dock = DockStyle.Fill
        Me.Tnql.BindingSource = Me.MainBindingSource
        Me.Tnql.AddNewItem = Nothing
        Me.Tnql.DeleteItem = Nothing
        Me.Tnql.CountItem = Me.ToolStripLabel1
        Me.Tnql.MoveFirstItem = Me.MovFrst
        Me.Tnql.MovePreviousItem = Me.Movprv
        Me.Tnql.MoveNextItem = Me.MovNxt
        Me.Tnql.MoveLastItem = Me.MovLast
        Me.Tnql.PositionItem = Me.ToolStripTextBox1
        Me.Tnql.Items.AddRange(New ToolStripItem() {Me.MovFrst, Me.Movprv, Me.ToolStripSeparator7, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator8, Me.MovNxt, Me.MovLast, Me.Add_New, Me.ToolStripLabel4, Me.ViowRowLbl, Me.TSDViowRow})
        '
        'grid columns: DataPropertyName is the Aqod_Dof / Aqod column each shows
        '
        Me.IdColumn.DataPropertyName = ResourceStrings.StringTable.GetString(1856)
        Me.IdColumn.Name = ResourceStrings.StringTable.GetString(1856)
        Me.IdColumn.Visible = False
        Me.OwnerIdColumn.DataPropertyName = ResourceStrings.StringTable.GetString(14122)
        Me.OwnerIdColumn.Name = ResourceStrings.StringTable.GetString(14122)
        Me.OwnerIdColumn.Visible = False
        Me.DofatNo.DataPropertyName = ResourceStrings.StringTable.GetString(14138)
        Me.DofatNo.Name = ResourceStrings.StringTable.GetString(14138)
        Me.FromDateColumn.DataPropertyName = ResourceStrings.StringTable.GetString(14156)
        Me.FromDateColumn.Name = ResourceStrings.StringTable.GetString(14156)
        Me.FromDateColumn.Visible = False
        Me.FromMonthColumn.DataPropertyName = ResourceStrings.StringTable.GetString(14170)
        Me.FromMonthColumn.Name = ResourceStrings.StringTable.GetString(14170)
        Me.ToDateColumn.DataPropertyName = ResourceStrings.StringTable.GetString(14188)
        Me.ToDateColumn.Name = ResourceStrings.StringTable.GetString(14188)
        Me.ToDateColumn.Visible = False
        Me.ToDateTextColumn.DataPropertyName = ResourceStrings.StringTable.GetString(14202)
        Me.ToDateTextColumn.Name = ResourceStrings.StringTable.GetString(14202)
        Me.Monte.DataPropertyName = ResourceStrings.StringTable.GetString(14220)
        Me.Monte.Name = ResourceStrings.StringTable.GetString(14220)
        Me.Paid.DataPropertyName = ResourceStrings.StringTable.GetString(14234)
        Me.Paid.Name = ResourceStrings.StringTable.GetString(14234)
        Me.BalanceColumn.DataPropertyName = ResourceStrings.StringTable.GetString(14346)
        Me.BalanceColumn.Name = ResourceStrings.StringTable.GetString(14346)
        Me.ServiceFeeColumn.DataPropertyName = ResourceStrings.StringTable.GetString(14246)
        Me.ServiceFeeColumn.Name = ResourceStrings.StringTable.GetString(14246)
        Me.ServiceFeeColumn.Visible = False
        Me.DueDateColumn.DataPropertyName = ResourceStrings.StringTable.GetString(14258)
        Me.DueDateColumn.Name = ResourceStrings.StringTable.GetString(14258)
        Me.DueDateColumn.Visible = False
        Me.SecondDateTextColumn.DataPropertyName = ResourceStrings.StringTable.GetString(14274)
        Me.SecondDateTextColumn.Name = ResourceStrings.StringTable.GetString(14274)
        Me.SecondNumberColumn.DataPropertyName = ResourceStrings.StringTable.GetString(14294)
        Me.SecondNumberColumn.Name = ResourceStrings.StringTable.GetString(14294)
        Me.Nots.DataPropertyName = ResourceStrings.StringTable.GetString(14308)
        Me.Nots.Name = ResourceStrings.StringTable.GetString(14308)
        Me.PayTyp.DataPropertyName = ResourceStrings.StringTable.GetString(14318)
        Me.PayTyp.Name = ResourceStrings.StringTable.GetString(14318)
        Me.Bank.DataPropertyName = ResourceStrings.StringTable.GetString(14334)
        Me.Bank.Name = ResourceStrings.StringTable.GetString(14334)
        Me.ID2.DataPropertyName = ResourceStrings.StringTable.GetString(1856)
        Me.ID2.Name = ResourceStrings.StringTable.GetString(63552)
        Me.ID2.Visible = False
        Me.AkdNo2.DataPropertyName = ResourceStrings.StringTable.GetString(13350)
        Me.AkdNo2.Name = "AkdNo2"
        Me.AqarNam2.DataPropertyName = ResourceStrings.StringTable.GetString(13230)
        Me.AqarNam2.Name = "AqarNam2"
        Me.MalkNam2.DataPropertyName = ResourceStrings.StringTable.GetString(13770)
        Me.MalkNam2.Name = "MalkNam2"
        Me.MalkMobil2.DataPropertyName = ResourceStrings.StringTable.GetString(13748)
        Me.MalkMobil2.Name = "MalkMobil2"
        Me.AmelNam2.DataPropertyName = ResourceStrings.StringTable.GetString(13730)
        Me.AmelNam2.Name = "AmelNam2"
        Me.AmelMobil2.DataPropertyName = ResourceStrings.StringTable.GetString(13708)
        Me.AmelMobil2.Name = "AmelMobil2"
        Me.Adres2.DataPropertyName = ResourceStrings.StringTable.GetString(13306)
        Me.Adres2.Name = "Adres2"
        Me.Nots2.DataPropertyName = ResourceStrings.StringTable.GetString(13680)
        Me.Nots2.Name = "Nots2"
        Me.NotSel2.DataPropertyName = ResourceStrings.StringTable.GetString(13692)
        Me.NotSel2.Name = "NotSel2"
        '
        'data bindings
        '
        Me.IdLabel.DataBindings.Add(New Binding("Text", Me.MainBindingSource, ResourceStrings.StringTable.GetString(1856), True))
        Me.AqarNamTx.DataBindings.Add(New Binding("Text", Me.MainBindingSource, ResourceStrings.StringTable.GetString(13230), True))
        Me.BuildNamTx.DataBindings.Add(New Binding("Text", Me.MainBindingSource, ResourceStrings.StringTable.GetString(13248), True))
        Me.TypCB.DataBindings.Add(New Binding("Text", Me.MainBindingSource, ResourceStrings.StringTable.GetString(13268), True))
        Me.AqarNoTx.DataBindings.Add(New Binding("Text", Me.MainBindingSource, ResourceStrings.StringTable.GetString(13278), True, DataSourceUpdateMode.Never))
        Me.TabqCB.DataBindings.Add(New Binding("Text", Me.MainBindingSource, ResourceStrings.StringTable.GetString(13294), True))
        Me.AdresTx.DataBindings.Add(New Binding("Text", Me.MainBindingSource, ResourceStrings.StringTable.GetString(13306), True))
        Me.MoagrCB.DataBindings.Add(New Binding("Checked", Me.MainBindingSource, ResourceStrings.StringTable.GetString(13336), True))
        Me.AkdNoTx.DataBindings.Add(New Binding("Text", Me.MainBindingSource, ResourceStrings.StringTable.GetString(13350), True))
        Me.DatTx.DataBindings.Add(New Binding("Text", Me.MainBindingSource, ResourceStrings.StringTable.GetString(13374), True))
        Me.PricEgarTx.DataBindings.Add(New Binding("Text", Me.MainBindingSource, ResourceStrings.StringTable.GetString(13388), True, DataSourceUpdateMode.Never))
        Me.PricEgar_Prv.DataBindings.Add(New Binding("Text", Me.MainBindingSource, ResourceStrings.StringTable.GetString(13388), True))
        Me.StartEgar_Prv.DataBindings.Add(New Binding("Value", Me.MainBindingSource, ResourceStrings.StringTable.GetString(13512), True))
        Me.EndEgar_Prv.DataBindings.Add(New Binding("Value", Me.MainBindingSource, ResourceStrings.StringTable.GetString(13560), True))
        Me.TaminMontTx.DataBindings.Add(New Binding("Text", Me.MainBindingSource, ResourceStrings.StringTable.GetString(13426), True, DataSourceUpdateMode.Never))
        Me.ZydaNsbaTx.DataBindings.Add(New Binding("Text", Me.MainBindingSource, ResourceStrings.StringTable.GetString(13448), True, DataSourceUpdateMode.Never))
        Me.ZydaNsbaTx.DataBindings.Add(New Binding("Tag", Me.MainBindingSource, ResourceStrings.StringTable.GetString(13468), True))
        Me.StartEgarTx.DataBindings.Add(New Binding("Text", Me.MainBindingSource, ResourceStrings.StringTable.GetString(13534), True))
        Me.EndEgarTx.DataBindings.Add(New Binding("Text", Me.MainBindingSource, ResourceStrings.StringTable.GetString(13578), True))
        Me.PirodTypCB.DataBindings.Add(New Binding("Text", Me.MainBindingSource, ResourceStrings.StringTable.GetString(13620), True))
        Me.Elec3dadTx.DataBindings.Add(New Binding("Text", Me.MainBindingSource, ResourceStrings.StringTable.GetString(13640), True))
        Me.Watr3dadTx.DataBindings.Add(New Binding("Text", Me.MainBindingSource, ResourceStrings.StringTable.GetString(13660), True))
        Me.NotsTx.DataBindings.Add(New Binding("Text", Me.MainBindingSource, ResourceStrings.StringTable.GetString(13680), True))
        Me.NotSelTx.DataBindings.Add(New Binding("Text", Me.MainBindingSource, ResourceStrings.StringTable.GetString(13692), True))
        Me.AmelMobilTx.DataBindings.Add(New Binding("Text", Me.MainBindingSource, ResourceStrings.StringTable.GetString(13708), True))
        Me.AmelNamTx.DataBindings.Add(New Binding("Text", Me.MainBindingSource, ResourceStrings.StringTable.GetString(13730), True))
        Me.MalkMobilTx.DataBindings.Add(New Binding("Text", Me.MainBindingSource, ResourceStrings.StringTable.GetString(13748), True))
        Me.MalkNamTx.DataBindings.Add(New Binding("Text", Me.MainBindingSource, ResourceStrings.StringTable.GetString(13770), True))
        Me.DateManualLabel.DataBindings.Add(New Binding("Text", Me.DetailBindingSource, ResourceStrings.StringTable.GetString(14170), True))
        Me.DateToLabel.DataBindings.Add(New Binding("Text", Me.DetailBindingSource, ResourceStrings.StringTable.GetString(14202), True))
        '
        'Home
        '
        Me.ClientSize = New Size(1200, 720)
        Me.Controls.Add(Me.TlpHom)
        Me.FormBorderStyle = FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "Home"
        Me.RightToLeft = RightToLeft.Yes
        Me.Text = "شاشة العرض"
        AddHandler Me.AqarNoTx.KeyPress, AddressOf Me.FilterKeyPress
        AddHandler Me.AkdNoTx.KeyPress, AddressOf Me.FilterKeyPress
        AddHandler Me.PricEgarTx.KeyPress, AddressOf Me.FilterKeyPress
        AddHandler Me.TaminMontTx.KeyPress, AddressOf Me.FilterKeyPress
        AddHandler Me.ZydaNsbaTx.KeyPress, AddressOf Me.FilterKeyPress
        AddHandler Me.MalkMobilTx.KeyPress, AddressOf Me.FilterKeyPress
        AddHandler Me.AmelMobilTx.KeyPress, AddressOf Me.FilterKeyPress
        AddHandler Me.DofatNoTx.KeyPress, AddressOf Me.FilterKeyPress
        AddHandler Me.MonteTx.KeyPress, AddressOf Me.FilterKeyPress
        CType(Me.AqrDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>Id of the property (Aqar) whose buildings and units are shown.</summary>
    Public ID_Aqar As Integer

    Private Function GetDataAdapter() As OleDb.OleDbDataAdapter
        Return _oleDbDataAdapter1
    End Function

    Private Function GetDataAdapter2() As OleDb.OleDbDataAdapter
        Return _contractDofTableAdapter
    End Function

    Private Function GetContextMenu() As ContextMenuStrip
        Return _renewContextMenu
    End Function

    Private Function GetContextMenu2() As ContextMenuStrip
        Return _renewMenu
    End Function

    Private Function GetPersonMenu() As ContextMenuStrip
        Return _customerContextMenu
    End Function

    Private Function GetMainMenu() As ContextMenuStrip
        Return ViewContextMenu
    End Function

    Private Function GetMainContextMenu() As ContextMenuStrip
        Return PrintContextMenu
    End Function

    Private Function GetDetailMenu() As ContextMenuStrip
        Return AppraisalContextMenu
    End Function

    Private Function GetZydaMenu() As ContextMenuStrip
        Return _yearContextMenu
    End Function

    Private Function GetSortMenu() As ContextMenuStrip
        Return _sortContextMenu
    End Function

End Class
