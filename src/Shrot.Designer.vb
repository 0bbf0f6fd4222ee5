<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Shrot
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
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TlpHom = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel17 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.BExt = New System.Windows.Forms.Button()
        Me.BSav = New System.Windows.Forms.Button()
        Me.BEdt = New System.Windows.Forms.Button()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TypCb = New System.Windows.Forms.ComboBox()
        Me.TypBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.TypDS = New EjarPro.LeaseDataSet()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.TypAkdCb = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FromDGV = New System.Windows.Forms.DataGridView()
        Me.FormBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.AQRDS = New EjarPro.LeaseDataSet()
        Me.barTitl = New System.Windows.Forms.TableLayoutPanel()
        Me.ButClose = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.titlForm = New System.Windows.Forms.Label()
        Me.ButMaximize = New System.Windows.Forms.Button()
        Me.ButNormal = New System.Windows.Forms.Button()
        Me.ButMinimize = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.FormTA = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbCommand17 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand18 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand19 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand20 = New System.Data.OleDb.OleDbCommand()
        Me.TypTA = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand4 = New System.Data.OleDb.OleDbCommand()
        Me.CM_Sadad = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.BDelt = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NoTx = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bayan = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TlpHom.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel17.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.TypBS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TypDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.FromDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormBS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AQRDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.barTitl.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CM_Sadad.SuspendLayout()
        Me.SuspendLayout()
        '
        'TlpHom
        '
        Me.TlpHom.ColumnCount = 1
        Me.TlpHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TlpHom.Controls.Add(Me.Panel1, 0, 1)
        Me.TlpHom.Controls.Add(Me.barTitl, 0, 0)
        Me.TlpHom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TlpHom.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TlpHom.Location = New System.Drawing.Point(3, 3)
        Me.TlpHom.Name = "TlpHom"
        Me.TlpHom.RowCount = 2
        Me.TlpHom.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TlpHom.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TlpHom.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TlpHom.Size = New System.Drawing.Size(1108, 594)
        Me.TlpHom.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.TableLayoutPanel17)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Font = New System.Drawing.Font("Times New Roman", 10.0!)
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
        Me.TableLayoutPanel17.Controls.Add(Me.FromDGV, 0, 1)
        Me.TableLayoutPanel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel17.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel17.Name = "TableLayoutPanel17"
        Me.TableLayoutPanel17.RowCount = 2
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel17.Size = New System.Drawing.Size(1108, 568)
        Me.TableLayoutPanel17.TabIndex = 2
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Silver
        Me.TableLayoutPanel1.ColumnCount = 9
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 95.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.BExt, 7, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BSav, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BEdt, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1102, 61)
        Me.TableLayoutPanel1.TabIndex = 14
        '
        'BExt
        '
        Me.BExt.AutoSize = True
        Me.BExt.Image = Global.App.ImageAssets.ImageResources.BitmapResource31()
        Me.BExt.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BExt.Location = New System.Drawing.Point(21, 3)
        Me.BExt.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.BExt.Name = "BExt"
        Me.BExt.Size = New System.Drawing.Size(98, 55)
        Me.BExt.TabIndex = 102
        Me.BExt.Text = "خروج"
        Me.BExt.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BExt.UseVisualStyleBackColor = True
        '
        'BSav
        '
        Me.BSav.AutoSize = True
        Me.BSav.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BSav.Image = Global.App.ImageAssets.ImageResources.BitmapResource64()
        Me.BSav.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BSav.Location = New System.Drawing.Point(705, 3)
        Me.BSav.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.BSav.Name = "BSav"
        Me.BSav.Size = New System.Drawing.Size(98, 55)
        Me.BSav.TabIndex = 100
        Me.BSav.Text = "تنفيذ"
        Me.BSav.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BSav.UseVisualStyleBackColor = True
        '
        'BEdt
        '
        Me.BEdt.AutoSize = True
        Me.BEdt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BEdt.Image = Global.App.ImageAssets.ImageResources.BitmapResource28()
        Me.BEdt.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BEdt.Location = New System.Drawing.Point(805, 3)
        Me.BEdt.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.BEdt.Name = "BEdt"
        Me.BEdt.Size = New System.Drawing.Size(98, 55)
        Me.BEdt.TabIndex = 101
        Me.BEdt.Text = "تعديل"
        Me.BEdt.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BEdt.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TypCb, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(907, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(94, 55)
        Me.TableLayoutPanel2.TabIndex = 8
        '
        'TypCb
        '
        Me.TypCb.BackColor = System.Drawing.SystemColors.Info
        Me.TypCb.DataSource = Me.TypBS
        Me.TypCb.DisplayMember = "Text"
        Me.TypCb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TypCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TypCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.TypCb.FormattingEnabled = True
        Me.TypCb.Location = New System.Drawing.Point(1, 28)
        Me.TypCb.Margin = New System.Windows.Forms.Padding(1)
        Me.TypCb.Name = "TypCb"
        Me.TypCb.Size = New System.Drawing.Size(92, 26)
        Me.TypCb.TabIndex = 7
        Me.TypCb.ValueMember = "Text"
        '
        'TypBS
        '
        Me.TypBS.DataMember = Me.TypDS.Aqod.TableName
        Me.TypBS.DataSource = Me.TypDS
        '
        'TypDS
        '
        Me.TypDS.DataSetName = "AQR_DS"
        Me.TypDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Location = New System.Drawing.Point(3, 3)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 21)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "نوع التسوية"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.TypAkdCb, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(1007, 3)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(89, 55)
        Me.TableLayoutPanel3.TabIndex = 8
        '
        'TypAkdCb
        '
        Me.TypAkdCb.BackColor = System.Drawing.SystemColors.Info
        Me.TypAkdCb.DisplayMember = "Text"
        Me.TypAkdCb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TypAkdCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TypAkdCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.TypAkdCb.FormattingEnabled = True
        Me.TypAkdCb.Items.AddRange(New Object() {"تسوية خطاء ادخال", "التسوية العقارية"})
        Me.TypAkdCb.Location = New System.Drawing.Point(1, 28)
        Me.TypAkdCb.Margin = New System.Windows.Forms.Padding(1)
        Me.TypAkdCb.Name = "TypAkdCb"
        Me.TypAkdCb.Size = New System.Drawing.Size(87, 26)
        Me.TypAkdCb.TabIndex = 7
        Me.TypAkdCb.ValueMember = "Text"
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(3, 3)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 21)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "نوع التسوية"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FromDGV
        '
        Me.FromDGV.AutoGenerateColumns = False
        Me.FromDGV.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.FromDGV.BackgroundColor = System.Drawing.Color.White
        Me.FromDGV.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FromDGV.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.FromDGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.FromDGV.ColumnHeadersHeight = 35
        Me.FromDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.FromDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.NoTx, Me.Bayan})
        Me.FromDGV.DataSource = Me.FormBS
        Me.FromDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FromDGV.EnableHeadersVisualStyles = False
        Me.FromDGV.Location = New System.Drawing.Point(2, 67)
        Me.FromDGV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.FromDGV.MultiSelect = False
        Me.FromDGV.Name = "FromDGV"
        Me.FromDGV.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.HotTrack
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.FromDGV.RowHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.FromDGV.RowHeadersWidth = 25
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.FromDGV.RowsDefaultCellStyle = DataGridViewCellStyle15
        Me.FromDGV.RowTemplate.Height = 28
        Me.FromDGV.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.FromDGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.FromDGV.Size = New System.Drawing.Size(1104, 501)
        Me.FromDGV.TabIndex = 11
        '
        'FormBS
        '
        Me.FormBS.DataMember = Me.AQRDS.Shrot.TableName
        Me.FormBS.DataSource = Me.AQRDS
        Me.FormBS.Sort = ""
        '
        'AQRDS
        '
        Me.AQRDS.DataSetName = "AQR_DS"
        Me.AQRDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'barTitl
        '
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
        Me.titlForm.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.titlForm.Location = New System.Drawing.Point(103, 0)
        Me.titlForm.Name = "titlForm"
        Me.titlForm.Size = New System.Drawing.Size(970, 26)
        Me.titlForm.TabIndex = 0
        Me.titlForm.Text = "تسويات"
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
        'FormTA
        '
        Me.FormTA.DeleteCommand = Me.OleDbCommand17
        Me.FormTA.InsertCommand = Me.OleDbCommand18
        Me.FormTA.SelectCommand = Me.OleDbCommand19
        Me.FormTA.UpdateCommand = Me.OleDbCommand20
        '
        'TypTA
        '
        Me.TypTA.DeleteCommand = Me.OleDbCommand1
        Me.TypTA.InsertCommand = Me.OleDbCommand2
        Me.TypTA.SelectCommand = Me.OleDbCommand3
        Me.TypTA.UpdateCommand = Me.OleDbCommand4
        '
        'CM_Sadad
        '
        Me.CM_Sadad.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CM_Sadad.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.CM_Sadad.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BDelt, Me.ToolStripSeparator4, Me.ToolStripMenuItem8})
        Me.CM_Sadad.Name = "CM_Sadad"
        Me.CM_Sadad.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CM_Sadad.ShowCheckMargin = True
        Me.CM_Sadad.ShowImageMargin = False
        Me.CM_Sadad.Size = New System.Drawing.Size(135, 58)
        '
        'BDelt
        '
        Me.BDelt.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BDelt.ForeColor = System.Drawing.Color.Black
        Me.BDelt.Name = "BDelt"
        Me.BDelt.Size = New System.Drawing.Size(134, 24)
        Me.BDelt.Text = "حذف السطر"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(131, 6)
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ToolStripMenuItem8.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(134, 24)
        Me.ToolStripMenuItem8.Text = "طباعة"
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        Me.ID.HeaderText = ""
        Me.ID.MinimumWidth = 2
        Me.ID.Name = "ID"
        Me.ID.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ID.Width = 2
        '
        'NoTx
        '
        Me.NoTx.DataPropertyName = "NoTx"
        Me.NoTx.HeaderText = "رقم"
        Me.NoTx.Name = "NoTx"
        Me.NoTx.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.NoTx.Width = 60
        '
        'Bayan
        '
        Me.Bayan.DataPropertyName = "Bayan"
        Me.Bayan.HeaderText = "البيــــــــــان"
        Me.Bayan.Name = "Bayan"
        Me.Bayan.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Bayan.Width = 950
        '
        'Shrot
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ClientSize = New System.Drawing.Size(1114, 600)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.TlpHom)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "Shrot"
        Me.Padding = New System.Windows.Forms.Padding(3)
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تسويات"
        Me.TlpHom.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel17.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.TypBS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TypDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        CType(Me.FromDGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormBS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AQRDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.barTitl.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CM_Sadad.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TlpHom As TableLayoutPanel
    Friend WithEvents ButClose As Button
    Friend WithEvents ButMaximize As Button
    Friend WithEvents ButMinimize As Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents titlForm As Label
    Friend WithEvents barTitl As TableLayoutPanel
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Panel6 As Panel
    Friend WithEvents ButNormal As Button
    Friend WithEvents IDdgv As DataGridViewTextBoxColumn
    Friend WithEvents No As DataGridViewTextBoxColumn
    Friend WithEvents NameA As DataGridViewTextBoxColumn
    Friend WithEvents NamTasnif As DataGridViewTextBoxColumn
    Friend WithEvents NamUnt As DataGridViewTextBoxColumn
    Friend WithEvents QtyUnt As DataGridViewTextBoxColumn
    Friend WithEvents CostPrice As DataGridViewTextBoxColumn
    Friend WithEvents SierAlbay As DataGridViewTextBoxColumn
    Friend WithEvents AdnaSier As DataGridViewTextBoxColumn
    Friend WithEvents AQRDS As LeaseDataSet
    Friend WithEvents Panel1 As Panel
    Friend WithEvents FormBS As BindingSource
    Friend WithEvents TableLayoutPanel17 As TableLayoutPanel
    Friend WithEvents FromDGV As DataGridView
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents TypBS As BindingSource
    Friend WithEvents TypDS As LeaseDataSet
    Friend WithEvents TypCb As ComboBox
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents Label2 As Label
    Friend WithEvents BEdt As Button
    Friend WithEvents BSav As Button
    Friend WithEvents BExt As Button
    Friend WithEvents FormTA As OleDb.OleDbDataAdapter
    Friend WithEvents OleDbCommand17 As OleDb.OleDbCommand
    Friend WithEvents OleDbCommand18 As OleDb.OleDbCommand
    Friend WithEvents OleDbCommand19 As OleDb.OleDbCommand
    Friend WithEvents OleDbCommand20 As OleDb.OleDbCommand
    Friend WithEvents TypTA As OleDb.OleDbDataAdapter
    Friend WithEvents OleDbCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbCommand2 As OleDb.OleDbCommand
    Friend WithEvents OleDbCommand3 As OleDb.OleDbCommand
    Friend WithEvents OleDbCommand4 As OleDb.OleDbCommand
    Friend WithEvents CM_Sadad As ContextMenuStrip
    Friend WithEvents BDelt As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents ToolStripMenuItem8 As ToolStripMenuItem
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents TypAkdCb As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents ID As DataGridViewTextBoxColumn
    Friend WithEvents NoTx As DataGridViewTextBoxColumn
    Friend WithEvents Bayan As DataGridViewTextBoxColumn
End Class
