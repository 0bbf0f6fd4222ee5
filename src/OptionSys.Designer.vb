Partial Class OptionSys
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Me.QR_lb = New System.Windows.Forms.Label()
        Me.ComNamAlb = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SetPrintDocument(New System.Drawing.Printing.PrintDocument())
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.NoApptx = New System.Windows.Forms.NumericUpDown()
        Me.BEdt = New System.Windows.Forms.Button()
        Me.UpdateAppCB = New System.Windows.Forms.CheckBox()
        Me.ButSavClos = New System.Windows.Forms.Button()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.HigryRB = New System.Windows.Forms.RadioButton()
        Me.SetSelectCommand(New System.Data.OleDb.OleDbCommand())
        Me.SetInsertCommand(New System.Data.OleDb.OleDbCommand())
        Me.SetUpdateCommand(New System.Data.OleDb.OleDbCommand())
        Me.SetDeleteCommand(New System.Data.OleDb.OleDbCommand())
        Me.SetDataAdapter(New System.Data.OleDb.OleDbDataAdapter())
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.PrintReportCB = New System.Windows.Forms.ComboBox()
        Me.ButPrinterReports = New System.Windows.Forms.Button()
        Me.Currency2 = New System.Windows.Forms.TextBox()
        Me.Currency1 = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.DofatInt = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AkodEndInt = New System.Windows.Forms.NumericUpDown()
        Me.IDTx = New System.Windows.Forms.TextBox()
        Me.SetBindingSource(New System.Windows.Forms.BindingSource(Me._components))
        Me.AppDataSet = New EjarPro.LeaseDataSet()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Delet_H = New System.Windows.Forms.Button()
        Me.Uplod_H = New System.Windows.Forms.Button()
        Me.header_img = New System.Windows.Forms.PictureBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CurCbox = New System.Windows.Forms.ComboBox()
        Me.PnlCur1 = New System.Windows.Forms.Panel()
        Me.MySubCb = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.QR_Sa = New System.Windows.Forms.CheckBox()
        Me.QR_Img = New System.Windows.Forms.PictureBox()
        Me.ComNamATx = New System.Windows.Forms.TextBox()
        Me.QR_Tx = New System.Windows.Forms.TextBox()
        Me.BillNoTx = New System.Windows.Forms.TextBox()
        Me.TaxTx = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.BakMdh = New System.Windows.Forms.ComboBox()
        Me.PatchBukbTx = New System.Windows.Forms.TextBox()
        Me.BrosCopy = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CodD = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.NumM = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.DBPtchTx = New System.Windows.Forms.TextBox()
        Me.BrosDB = New System.Windows.Forms.Button()
        Me.Bbackup = New System.Windows.Forms.Button()
        Me.BRestor = New System.Windows.Forms.Button()
        Me.SecWaTx = New System.Windows.Forms.NumericUpDown()
        Me.DefltForm = New System.Windows.Forms.ComboBox()
        Me.SetToolTip1(New System.Windows.Forms.ToolTip(Me._components))
        Me.Battch = New System.Windows.Forms.Button()
        Me.attchTx = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Dim Label14 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label10 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label13 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label4 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lbbr As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label5 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label7 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label8 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Me.Panel6.SuspendLayout()
        CType(Me.NoApptx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DofatInt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AkodEndInt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetBindingSource(), System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AppDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.header_img, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.PnlCur1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.QR_Img, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxTx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.NumM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.SecWaTx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(1, 46)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(30, 17)
        Label14.TabIndex = 147
        Label14.Text = "اسم"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(2, 18)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(30, 17)
        Label10.TabIndex = 144
        Label10.Text = "اسم"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Label13.Location = New System.Drawing.Point(304, 95)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(139, 17)
        Label13.TabIndex = 167
        Label13.Text = "الرقم الضريبي للنظام"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(223, 93)
        Label4.Margin = New System.Windows.Forms.Padding(0)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(22, 19)
        Label4.TabIndex = 166
        Label4.Text = "٪"
        '
        'lbbr
        '
        lbbr.Font = New System.Drawing.Font("Arial", 9.0!)
        lbbr.ForeColor = System.Drawing.Color.DimGray
        lbbr.Location = New System.Drawing.Point(167, 204)
        lbbr.Name = "lbbr"
        lbbr.Size = New System.Drawing.Size(132, 19)
        lbbr.TabIndex = 171
        lbbr.Text = "الطباعة بعد الحفظ ثانية"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.ForeColor = System.Drawing.Color.DimGray
        Label5.Location = New System.Drawing.Point(347, 204)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(34, 19)
        Label5.TabIndex = 172
        Label5.Text = "ثانية"
        Label5.UseMnemonic = False
        '
        'Label7
        '
        Label7.Font = New System.Drawing.Font("Arial", 9.0!)
        Label7.ForeColor = System.Drawing.Color.DimGray
        Label7.Location = New System.Drawing.Point(162, 234)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(102, 19)
        Label7.TabIndex = 171
        Label7.Text = "النظام الامامي"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Label8.Location = New System.Drawing.Point(166, 169)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(96, 17)
        Label8.TabIndex = 174
        Label8.Text = "خيارات اضافية"
        '
        'QR_lb
        '
        Me.QR_lb.AutoSize = True
        Me.QR_lb.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.QR_lb.Location = New System.Drawing.Point(343, 67)
        Me.QR_lb.Name = "QR_lb"
        Me.QR_lb.Size = New System.Drawing.Size(103, 17)
        Me.QR_lb.TabIndex = 167
        Me.QR_lb.Text = "بيانات الباركود"
        '
        'ComNamAlb
        '
        Me.ComNamAlb.AutoSize = True
        Me.ComNamAlb.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ComNamAlb.Location = New System.Drawing.Point(343, 37)
        Me.ComNamAlb.Name = "ComNamAlb"
        Me.ComNamAlb.Size = New System.Drawing.Size(89, 17)
        Me.ComNamAlb.TabIndex = 175
        Me.ComNamAlb.Text = "اسم الشركة"
        '
        'Label12
        '
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.Location = New System.Drawing.Point(19, 387)
        Me.Label12.Name = "Label9"
        Me.Label12.Size = New System.Drawing.Size(85, 19)
        Me.Label12.TabIndex = 148
        Me.Label12.Text = "حفظ المحدد"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Cancel_Button.ForeColor = System.Drawing.Color.Black
        Me.Cancel_Button.Location = New System.Drawing.Point(343, 9)
        Me.Cancel_Button.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(143, 38)
        Me.Cancel_Button.TabIndex = 2
        Me.Cancel_Button.Text = "خروج"
        Me.Cancel_Button.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Black
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(834, 6)
        Me.Label2.TabIndex = 0
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.NoApptx)
        Me.Panel6.Controls.Add(Me.BEdt)
        Me.Panel6.Controls.Add(Me.UpdateAppCB)
        Me.Panel6.Controls.Add(Me.ButSavClos)
        Me.Panel6.Controls.Add(Me.Cancel_Button)
        Me.Panel6.Controls.Add(Me.Label2)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel6.Location = New System.Drawing.Point(0, 414)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(834, 51)
        Me.Panel6.TabIndex = 7
        '
        'NoApptx
        '
        Me.NoApptx.Location = New System.Drawing.Point(266, 17)
        Me.NoApptx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.NoApptx.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NoApptx.Name = "NoApptx"
        Me.NoApptx.Size = New System.Drawing.Size(46, 26)
        Me.NoApptx.TabIndex = 170
        Me.NoApptx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NoApptx.Visible = False
        '
        'BEdt
        '
        Me.BEdt.AutoSize = True
        Me.BEdt.ForeColor = System.Drawing.Color.Black
        Me.BEdt.Image = CType(Global.App.ImageAssets.ImageResources.BitmapResource28(), System.Drawing.Image)
        Me.BEdt.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BEdt.Location = New System.Drawing.Point(682, 9)
        Me.BEdt.Margin = New System.Windows.Forms.Padding(0, 0, 8, 0)
        Me.BEdt.Name = "BEdt"
        Me.BEdt.Size = New System.Drawing.Size(158, 38)
        Me.BEdt.TabIndex = 169
        Me.BEdt.Text = "ايقاف الانذار"
        Me.BEdt.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BEdt.UseVisualStyleBackColor = True
        '
        'UpdateAppCB
        '
        Me.UpdateAppCB.AutoSize = True
        Me.UpdateAppCB.BackColor = System.Drawing.SystemColors.HotTrack
        Me.UpdateAppCB.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.UpdateAppCB.ForeColor = System.Drawing.Color.White
        Me.UpdateAppCB.Location = New System.Drawing.Point(21, 17)
        Me.UpdateAppCB.Name = "UpdateAppCB"
        Me.UpdateAppCB.Size = New System.Drawing.Size(196, 23)
        Me.UpdateAppCB.TabIndex = 168
        Me.UpdateAppCB.Text = "التنبية عند وجود تحديث"
        Me.UpdateAppCB.UseVisualStyleBackColor = False
        '
        'ButSavClos
        '
        Me.ButSavClos.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ButSavClos.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ButSavClos.ForeColor = System.Drawing.Color.Black
        Me.ButSavClos.Location = New System.Drawing.Point(494, 9)
        Me.ButSavClos.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButSavClos.Name = "ButSavClos"
        Me.ButSavClos.Size = New System.Drawing.Size(161, 38)
        Me.ButSavClos.TabIndex = 3
        Me.ButSavClos.Text = "حفظ وغلق"
        Me.ButSavClos.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Checked = True
        Me.RadioButton2.ForeColor = System.Drawing.Color.Blue
        Me.RadioButton2.Location = New System.Drawing.Point(112, 385)
        Me.RadioButton2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(71, 23)
        Me.RadioButton2.TabIndex = 10
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "دينار"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'HigryRB
        '
        Me.HigryRB.AutoSize = True
        Me.HigryRB.ForeColor = System.Drawing.Color.Green
        Me.HigryRB.Location = New System.Drawing.Point(189, 385)
        Me.HigryRB.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.HigryRB.Name = "HigryRB"
        Me.HigryRB.Size = New System.Drawing.Size(65, 23)
        Me.HigryRB.TabIndex = 9
        Me.HigryRB.Text = "هجري"
        Me.HigryRB.UseVisualStyleBackColor = True
        '
        'OleDbDataAdapter3
        '
        Me.GetDataAdapter().DeleteCommand = Me.GetDeleteCommand()
        Me.GetDataAdapter().InsertCommand = Me.GetInsertCommand()
        Me.GetDataAdapter().SelectCommand = Me.GetSelectCommand()
        Me.GetDataAdapter().UpdateCommand = Me.GetUpdateCommand()
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.White
        Me.GroupBox7.Controls.Add(Me.PrintReportCB)
        Me.GroupBox7.Controls.Add(Me.ButPrinterReports)
        Me.GroupBox7.Location = New System.Drawing.Point(4, 261)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox7.Size = New System.Drawing.Size(374, 58)
        Me.GroupBox7.TabIndex = 5
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "نوع طباعة التقارير"
        '
        'PrintReportCB
        '
        Me.PrintReportCB.BackColor = System.Drawing.Color.SkyBlue
        Me.PrintReportCB.DisplayMember = "ID"
        Me.PrintReportCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PrintReportCB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PrintReportCB.FormattingEnabled = True
        Me.PrintReportCB.Location = New System.Drawing.Point(110, 24)
        Me.PrintReportCB.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PrintReportCB.Name = "PrintReportCB"
        Me.PrintReportCB.Size = New System.Drawing.Size(260, 26)
        Me.PrintReportCB.TabIndex = 1
        Me.PrintReportCB.ValueMember = "ID"
        '
        'ButPrinterReports
        '
        Me.ButPrinterReports.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ButPrinterReports.ForeColor = System.Drawing.Color.Black
        Me.ButPrinterReports.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButPrinterReports.Location = New System.Drawing.Point(6, 23)
        Me.ButPrinterReports.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButPrinterReports.Name = "ButPrinterReports"
        Me.ButPrinterReports.Size = New System.Drawing.Size(103, 28)
        Me.ButPrinterReports.TabIndex = 2
        Me.ButPrinterReports.Text = "تحديث الطابعة"
        Me.ButPrinterReports.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButPrinterReports.UseVisualStyleBackColor = True
        '
        'Currency2
        '
        Me.Currency2.BackColor = System.Drawing.Color.White
        Me.Currency2.Location = New System.Drawing.Point(2, 2)
        Me.Currency2.MaxLength = 30
        Me.Currency2.Name = "Currency2"
        Me.Currency2.Size = New System.Drawing.Size(73, 26)
        Me.Currency2.TabIndex = 2
        Me.Currency2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Currency1
        '
        Me.Currency1.BackColor = System.Drawing.Color.White
        Me.Currency1.Location = New System.Drawing.Point(77, 2)
        Me.Currency1.MaxLength = 30
        Me.Currency1.Name = "Currency1"
        Me.Currency1.Size = New System.Drawing.Size(95, 26)
        Me.Currency1.TabIndex = 1
        Me.Currency1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.DofatInt)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.AkodEndInt)
        Me.GroupBox2.Controls.Add(Label14)
        Me.GroupBox2.Controls.Add(Label10)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupBox2.ForeColor = System.Drawing.Color.DimGray
        Me.GroupBox2.Location = New System.Drawing.Point(4, 112)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(191, 74)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = " الاعداد "
        '
        'DofatInt
        '
        Me.DofatInt.Location = New System.Drawing.Point(29, 42)
        Me.DofatInt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DofatInt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DofatInt.Name = "DofatInt"
        Me.DofatInt.Size = New System.Drawing.Size(47, 25)
        Me.DofatInt.TabIndex = 2
        Me.DofatInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DofatInt.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(79, 46)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(102, 17)
        Me.Label3.TabIndex = 152
        Me.Label3.Text = "عدد النسخ"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(79, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 17)
        Me.Label1.TabIndex = 152
        Me.Label1.Text = "عدد الاكواد"
        '
        'AkodEndInt
        '
        Me.AkodEndInt.Location = New System.Drawing.Point(29, 14)
        Me.AkodEndInt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AkodEndInt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.AkodEndInt.Name = "AkodEndInt"
        Me.AkodEndInt.Size = New System.Drawing.Size(47, 25)
        Me.AkodEndInt.TabIndex = 1
        Me.AkodEndInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AkodEndInt.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'IDTx
        '
        Me.IDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.IDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetBindingSource(), "ID", True))
        Me.IDTx.Enabled = False
        Me.IDTx.Font = New System.Drawing.Font("Arial", 6.0!)
        Me.IDTx.Location = New System.Drawing.Point(90, 47)
        Me.IDTx.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.IDTx.Name = "IDTx"
        Me.IDTx.ReadOnly = True
        Me.IDTx.Size = New System.Drawing.Size(26, 10)
        Me.IDTx.TabIndex = 164
        '
        'My_BS
        '
        Me.GetBindingSource().DataMember = Me.AppDataSet.Company.TableName
        Me.GetBindingSource().DataSource = Me.AppDataSet
        '
        'AppDataSet
        '
        Me.AppDataSet.DataSetName = "AQR_DS"
        Me.AppDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Delet_H)
        Me.GroupBox1.Controls.Add(Me.Uplod_H)
        Me.GroupBox1.Controls.Add(Me.header_img)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(834, 108)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "شعار الشركة"
        '
        'Delet_H
        '
        Me.Delet_H.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Delet_H.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Delet_H.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Delet_H.ForeColor = System.Drawing.Color.White
        Me.Delet_H.Location = New System.Drawing.Point(8, 63)
        Me.Delet_H.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Delet_H.Name = "Delet_H"
        Me.Delet_H.Size = New System.Drawing.Size(64, 33)
        Me.Delet_H.TabIndex = 2
        Me.Delet_H.Text = "حذف"
        Me.Delet_H.UseVisualStyleBackColor = False
        '
        'Uplod_H
        '
        Me.Uplod_H.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Uplod_H.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Uplod_H.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Uplod_H.ForeColor = System.Drawing.Color.White
        Me.Uplod_H.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Uplod_H.Location = New System.Drawing.Point(8, 27)
        Me.Uplod_H.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Uplod_H.Name = "Uplod_H"
        Me.Uplod_H.Size = New System.Drawing.Size(64, 33)
        Me.Uplod_H.TabIndex = 1
        Me.Uplod_H.Text = "اضافة"
        Me.Uplod_H.UseVisualStyleBackColor = False
        '
        'header_img
        '
        Me.header_img.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.GetBindingSource(), "header_img", True))
        Me.header_img.Dock = System.Windows.Forms.DockStyle.Fill
        Me.header_img.Location = New System.Drawing.Point(3, 23)
        Me.header_img.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.header_img.Name = "header_img"
        Me.header_img.Size = New System.Drawing.Size(828, 81)
        Me.header_img.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.header_img.TabIndex = 158
        Me.header_img.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.CurCbox)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupBox3.ForeColor = System.Drawing.Color.DimGray
        Me.GroupBox3.Location = New System.Drawing.Point(201, 112)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox3.Size = New System.Drawing.Size(175, 52)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "العملة الرئيسية"
        '
        'CurCbox
        '
        Me.CurCbox.BackColor = System.Drawing.Color.Khaki
        Me.CurCbox.DisplayMember = "ID"
        Me.CurCbox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CurCbox.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CurCbox.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.CurCbox.FormattingEnabled = True
        Me.CurCbox.Items.AddRange(New Object() {"ريال", "دولار", "اليورو", "جنيه", "جنيه استرليني", "يوان صيني", "يرة ليرة تركية", "يرة ليرة لبنانية", "دراهم اماراتي", "فرنك سويسري", "دينار", "روبل روسي"})
        Me.CurCbox.Location = New System.Drawing.Point(6, 18)
        Me.CurCbox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CurCbox.Name = "CurCbox"
        Me.CurCbox.Size = New System.Drawing.Size(160, 26)
        Me.CurCbox.TabIndex = 2
        '
        'PnlCur1
        '
        Me.PnlCur1.BackColor = System.Drawing.Color.White
        Me.PnlCur1.Controls.Add(Me.Currency2)
        Me.PnlCur1.Controls.Add(Me.Currency1)
        Me.PnlCur1.Controls.Add(Me.MySubCb)
        Me.PnlCur1.Location = New System.Drawing.Point(201, 164)
        Me.PnlCur1.Name = "PnlCur1"
        Me.PnlCur1.Size = New System.Drawing.Size(175, 29)
        Me.PnlCur1.TabIndex = 159
        '
        'MySubCb
        '
        Me.MySubCb.AutoSize = True
        Me.MySubCb.Location = New System.Drawing.Point(26, 11)
        Me.MySubCb.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MySubCb.Name = "MySubCb"
        Me.MySubCb.Size = New System.Drawing.Size(15, 14)
        Me.MySubCb.TabIndex = 151
        Me.MySubCb.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.White
        Me.GroupBox4.Controls.Add(Me.QR_Sa)
        Me.GroupBox4.Controls.Add(Me.QR_Img)
        Me.GroupBox4.Controls.Add(Me.ComNamATx)
        Me.GroupBox4.Controls.Add(Me.QR_Tx)
        Me.GroupBox4.Controls.Add(Me.BillNoTx)
        Me.GroupBox4.Controls.Add(Me.TaxTx)
        Me.GroupBox4.Controls.Add(Label4)
        Me.GroupBox4.Controls.Add(Label8)
        Me.GroupBox4.Controls.Add(Me.ComNamAlb)
        Me.GroupBox4.Controls.Add(Me.QR_lb)
        Me.GroupBox4.Controls.Add(Label13)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox4.ForeColor = System.Drawing.Color.DimGray
        Me.GroupBox4.Location = New System.Drawing.Point(380, 116)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox4.Size = New System.Drawing.Size(448, 195)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "الرقم الضريبي"
        '
        'QR_Sa
        '
        Me.QR_Sa.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.QR_Sa.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.QR_Sa.Location = New System.Drawing.Point(223, 123)
        Me.QR_Sa.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.QR_Sa.Name = "QR_Sa"
        Me.QR_Sa.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.QR_Sa.Size = New System.Drawing.Size(217, 42)
        Me.QR_Sa.TabIndex = 151
        Me.QR_Sa.Text = "الإفصاح عن حالة الفاتورة / الفاتورة غير المعتمدة ضريبيا"
        Me.QR_Sa.UseVisualStyleBackColor = True
        '
        'QR_Img
        '
        Me.QR_Img.BackColor = System.Drawing.Color.White
        Me.QR_Img.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.GetBindingSource(), "header_img", True))
        Me.QR_Img.Location = New System.Drawing.Point(3, 28)
        Me.QR_Img.Name = "QR_Img"
        Me.QR_Img.Size = New System.Drawing.Size(160, 133)
        Me.QR_Img.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.QR_Img.TabIndex = 162
        Me.QR_Img.TabStop = False
        '
        'ComNamATx
        '
        Me.ComNamATx.AcceptsReturn = True
        Me.ComNamATx.AllowDrop = True
        Me.ComNamATx.BackColor = System.Drawing.Color.White
        Me.ComNamATx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetBindingSource(), "ComAlsam", True))
        Me.ComNamATx.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.ComNamATx.Location = New System.Drawing.Point(170, 32)
        Me.ComNamATx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComNamATx.MaxLength = 200
        Me.ComNamATx.Name = "ComNamATx"
        Me.ComNamATx.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ComNamATx.Size = New System.Drawing.Size(179, 26)
        Me.ComNamATx.TabIndex = 1
        '
        'QR_Tx
        '
        Me.QR_Tx.AcceptsReturn = True
        Me.QR_Tx.AllowDrop = True
        Me.QR_Tx.BackColor = System.Drawing.Color.White
        Me.QR_Tx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetBindingSource(), "QR", True))
        Me.QR_Tx.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.QR_Tx.Location = New System.Drawing.Point(170, 62)
        Me.QR_Tx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.QR_Tx.MaxLength = 200
        Me.QR_Tx.Name = "QR_Tx"
        Me.QR_Tx.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.QR_Tx.Size = New System.Drawing.Size(179, 26)
        Me.QR_Tx.TabIndex = 1
        '
        'BillNoTx
        '
        Me.BillNoTx.BackColor = System.Drawing.Color.White
        Me.BillNoTx.Location = New System.Drawing.Point(2, 164)
        Me.BillNoTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BillNoTx.MaxLength = 30
        Me.BillNoTx.Name = "BillNoTx"
        Me.BillNoTx.Size = New System.Drawing.Size(161, 26)
        Me.BillNoTx.TabIndex = 173
        Me.BillNoTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TaxTx
        '
        Me.TaxTx.DecimalPlaces = 2
        Me.TaxTx.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TaxTx.Location = New System.Drawing.Point(248, 91)
        Me.TaxTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TaxTx.Name = "TaxTx"
        Me.TaxTx.Size = New System.Drawing.Size(58, 24)
        Me.TaxTx.TabIndex = 165
        Me.TaxTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.LightYellow
        Me.GroupBox5.Controls.Add(Me.BakMdh)
        Me.GroupBox5.Controls.Add(Me.PatchBukbTx)
        Me.GroupBox5.Controls.Add(Me.BrosCopy)
        Me.GroupBox5.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupBox5.Location = New System.Drawing.Point(380, 319)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox5.Size = New System.Drawing.Size(345, 63)
        Me.GroupBox5.TabIndex = 6
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "مسار النسخ الاحتياطيالتلقائي"
        '
        'BakMdh
        '
        Me.BakMdh.BackColor = System.Drawing.Color.SkyBlue
        Me.BakMdh.DisplayMember = "ID"
        Me.BakMdh.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BakMdh.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BakMdh.FormattingEnabled = True
        Me.BakMdh.Items.AddRange(New Object() {"لا توجد", "كل يوم", "اسبوعيا", "شهريا"})
        Me.BakMdh.Location = New System.Drawing.Point(263, 24)
        Me.BakMdh.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BakMdh.Name = "BakMdh"
        Me.BakMdh.Size = New System.Drawing.Size(77, 25)
        Me.BakMdh.TabIndex = 1
        '
        'PatchBukbTx
        '
        Me.PatchBukbTx.BackColor = System.Drawing.Color.White
        Me.PatchBukbTx.Location = New System.Drawing.Point(32, 24)
        Me.PatchBukbTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PatchBukbTx.MaxLength = 1000
        Me.PatchBukbTx.Name = "PatchBukbTx"
        Me.PatchBukbTx.ReadOnly = True
        Me.PatchBukbTx.Size = New System.Drawing.Size(228, 25)
        Me.PatchBukbTx.TabIndex = 2
        Me.PatchBukbTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BrosCopy
        '
        Me.BrosCopy.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BrosCopy.ForeColor = System.Drawing.Color.White
        Me.BrosCopy.Image = CType(Global.App.ImageAssets.ImageResources.BitmapResource65(), System.Drawing.Image)
        Me.BrosCopy.Location = New System.Drawing.Point(4, 24)
        Me.BrosCopy.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BrosCopy.Name = "BrosCopy"
        Me.BrosCopy.Size = New System.Drawing.Size(26, 26)
        Me.BrosCopy.TabIndex = 3
        Me.BrosCopy.UseVisualStyleBackColor = False
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.White
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Controls.Add(Me.CodD)
        Me.GroupBox6.Controls.Add(Me.Label6)
        Me.GroupBox6.Controls.Add(Me.NumM)
        Me.GroupBox6.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupBox6.ForeColor = System.Drawing.Color.DimGray
        Me.GroupBox6.Location = New System.Drawing.Point(4, 189)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox6.Size = New System.Drawing.Size(148, 73)
        Me.GroupBox6.TabIndex = 153
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "ترقيم الكود واحجامة"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(54, 45)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(90, 17)
        Me.Label11.TabIndex = 166
        Me.Label11.Text = "بادئة الكود"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CodD
        '
        Me.CodD.BackColor = System.Drawing.Color.White
        Me.CodD.Location = New System.Drawing.Point(5, 16)
        Me.CodD.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CodD.MaxLength = 30
        Me.CodD.Name = "CodD"
        Me.CodD.Size = New System.Drawing.Size(46, 25)
        Me.CodD.TabIndex = 153
        Me.CodD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(54, 21)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(69, 17)
        Me.Label6.TabIndex = 165
        Me.Label6.Text = "عدد الرقم"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumM
        '
        Me.NumM.Location = New System.Drawing.Point(5, 41)
        Me.NumM.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.NumM.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumM.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumM.Name = "NumM"
        Me.NumM.Size = New System.Drawing.Size(46, 25)
        Me.NumM.TabIndex = 2
        Me.NumM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumM.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.White
        Me.GroupBox8.Controls.Add(Me.DBPtchTx)
        Me.GroupBox8.Controls.Add(Me.BrosDB)
        Me.GroupBox8.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.GroupBox8.Location = New System.Drawing.Point(4, 319)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox8.Size = New System.Drawing.Size(374, 63)
        Me.GroupBox8.TabIndex = 168
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "مسار قاعده البيانات"
        '
        'DBPtchTx
        '
        Me.DBPtchTx.BackColor = System.Drawing.Color.White
        Me.DBPtchTx.Location = New System.Drawing.Point(32, 28)
        Me.DBPtchTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DBPtchTx.MaxLength = 1000
        Me.DBPtchTx.Name = "DBPtchTx"
        Me.DBPtchTx.ReadOnly = True
        Me.DBPtchTx.Size = New System.Drawing.Size(334, 25)
        Me.DBPtchTx.TabIndex = 2
        Me.DBPtchTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BrosDB
        '
        Me.BrosDB.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BrosDB.ForeColor = System.Drawing.Color.White
        Me.BrosDB.Image = CType(Global.App.ImageAssets.ImageResources.BitmapResource65(), System.Drawing.Image)
        Me.BrosDB.Location = New System.Drawing.Point(4, 28)
        Me.BrosDB.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BrosDB.Name = "BrosDB"
        Me.BrosDB.Size = New System.Drawing.Size(26, 26)
        Me.BrosDB.TabIndex = 3
        Me.BrosDB.UseVisualStyleBackColor = False
        '
        'Bbackup
        '
        Me.Bbackup.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Bbackup.ForeColor = System.Drawing.Color.Black
        Me.Bbackup.Location = New System.Drawing.Point(728, 319)
        Me.Bbackup.Margin = New System.Windows.Forms.Padding(0)
        Me.Bbackup.Name = "Bbackup"
        Me.Bbackup.Size = New System.Drawing.Size(100, 30)
        Me.Bbackup.TabIndex = 2
        Me.Bbackup.Text = "نسخ احتياطي"
        Me.Bbackup.UseVisualStyleBackColor = True
        '
        'BRestor
        '
        Me.BRestor.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.BRestor.ForeColor = System.Drawing.Color.Black
        Me.BRestor.Location = New System.Drawing.Point(728, 351)
        Me.BRestor.Margin = New System.Windows.Forms.Padding(0)
        Me.BRestor.Name = "BRestor"
        Me.BRestor.Size = New System.Drawing.Size(100, 30)
        Me.BRestor.TabIndex = 2
        Me.BRestor.Text = "استعادة"
        Me.BRestor.UseVisualStyleBackColor = True
        '
        'SecWaTx
        '
        Me.SecWaTx.DecimalPlaces = 1
        Me.SecWaTx.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SecWaTx.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.SecWaTx.Location = New System.Drawing.Point(301, 202)
        Me.SecWaTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SecWaTx.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.SecWaTx.Name = "SecWaTx"
        Me.SecWaTx.Size = New System.Drawing.Size(43, 24)
        Me.SecWaTx.TabIndex = 169
        Me.SecWaTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SecWaTx.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'DefltForm
        '
        Me.DefltForm.BackColor = System.Drawing.Color.SkyBlue
        Me.DefltForm.DisplayMember = "ID"
        Me.DefltForm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DefltForm.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DefltForm.FormattingEnabled = True
        Me.DefltForm.Items.AddRange(New Object() {"كل النماذج", "عقود ايجار", "عقود بيع"})
        Me.DefltForm.Location = New System.Drawing.Point(265, 231)
        Me.DefltForm.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DefltForm.Name = "DefltForm"
        Me.DefltForm.Size = New System.Drawing.Size(109, 26)
        Me.DefltForm.TabIndex = 1
        '
        'ToolTip1
        '
        Me.GetToolTip1().ToolTipTitle = "اختيار الصورة المناسبة"
        '
        'Battch
        '
        Me.Battch.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Battch.ForeColor = System.Drawing.Color.White
        Me.Battch.Image = CType(Global.App.ImageAssets.ImageResources.BitmapResource65(), System.Drawing.Image)
        Me.Battch.Location = New System.Drawing.Point(696, 386)
        Me.Battch.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Battch.Name = "Battch"
        Me.Battch.Size = New System.Drawing.Size(26, 26)
        Me.Battch.TabIndex = 3
        Me.Battch.UseVisualStyleBackColor = False
        '
        'attchTx
        '
        Me.attchTx.BackColor = System.Drawing.Color.White
        Me.attchTx.Location = New System.Drawing.Point(465, 387)
        Me.attchTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.attchTx.MaxLength = 1000
        Me.attchTx.Name = "attchTx"
        Me.attchTx.ReadOnly = True
        Me.attchTx.Size = New System.Drawing.Size(228, 26)
        Me.attchTx.TabIndex = 2
        Me.attchTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label16.Location = New System.Drawing.Point(345, 391)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(117, 19)
        Me.Label16.TabIndex = 173
        Me.Label16.Text = "صندوق الملحقات"
        '
        'OptionSys
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(834, 465)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.PnlCur1)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.attchTx)
        Me.Controls.Add(Me.Battch)
        Me.Controls.Add(Me.DefltForm)
        Me.Controls.Add(Me.HigryRB)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.BRestor)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Bbackup)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.IDTx)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Me.SecWaTx)
        Me.Controls.Add(Label7)
        Me.Controls.Add(lbbr)
        Me.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "OptionSys"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "تعديل الاعدادات"
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.NoApptx, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DofatInt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AkodEndInt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetBindingSource(), System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AppDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.header_img, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.PnlCur1.ResumeLayout(False)
        Me.PnlCur1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.QR_Img, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxTx, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.NumM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.SecWaTx, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
