<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PagSetup
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TLPanl = New System.Windows.Forms.TableLayoutPanel()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.ResetButton = New System.Windows.Forms.Button()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.PaperSizDeflt = New System.Windows.Forms.CheckBox()
        Me.PaperSizCB = New System.Windows.Forms.ComboBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.VirtclPag = New System.Windows.Forms.RadioButton()
        Me.HrozintlPag = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ReghtND = New System.Windows.Forms.NumericUpDown()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LeftND = New System.Windows.Forms.NumericUpDown()
        Me.TopND = New System.Windows.Forms.NumericUpDown()
        Me.ButonND = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CopyAddND = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PaperSourc = New System.Windows.Forms.ComboBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TLPanl.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.ReghtND, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeftND, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopND, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ButonND, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.CopyAddND, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(87, 221)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(51, 19)
        Me.Label3.TabIndex = 153
        Me.Label3.Text = "القاعدة"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(93, 34)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(49, 19)
        Me.Label10.TabIndex = 161
        Me.Label10.Text = "القمة :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 115)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 19)
        Me.Label1.TabIndex = 163
        Me.Label1.Text = "اليسار"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(179, 114)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 19)
        Me.Label4.TabIndex = 165
        Me.Label4.Text = "اليمين"
        '
        'TLPanl
        '
        Me.TLPanl.ColumnCount = 3
        Me.TLPanl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 39.81042!))
        Me.TLPanl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 41.94313!))
        Me.TLPanl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.48341!))
        Me.TLPanl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TLPanl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TLPanl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TLPanl.Controls.Add(Me.Cancel_Button, 0, 0)
        Me.TLPanl.Controls.Add(Me.OK_Button, 2, 0)
        Me.TLPanl.Controls.Add(Me.ResetButton, 1, 0)
        Me.TLPanl.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TLPanl.Location = New System.Drawing.Point(0, 394)
        Me.TLPanl.Margin = New System.Windows.Forms.Padding(4)
        Me.TLPanl.Name = "TLPanl"
        Me.TLPanl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TLPanl.RowCount = 1
        Me.TLPanl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLPanl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.TLPanl.Size = New System.Drawing.Size(486, 51)
        Me.TLPanl.TabIndex = 0
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cancel_Button.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Cancel_Button.ForeColor = System.Drawing.Color.White
        Me.Cancel_Button.Location = New System.Drawing.Point(42, 4)
        Me.Cancel_Button.Margin = New System.Windows.Forms.Padding(4)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Cancel_Button.Size = New System.Drawing.Size(109, 43)
        Me.Cancel_Button.TabIndex = 12
        Me.Cancel_Button.Text = "إلغاء الأمر"
        Me.Cancel_Button.UseVisualStyleBackColor = False
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.BackColor = System.Drawing.SystemColors.HotTrack
        Me.OK_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OK_Button.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.OK_Button.ForeColor = System.Drawing.Color.White
        Me.OK_Button.Location = New System.Drawing.Point(400, 4)
        Me.OK_Button.Margin = New System.Windows.Forms.Padding(4)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.OK_Button.Size = New System.Drawing.Size(82, 43)
        Me.OK_Button.TabIndex = 10
        Me.OK_Button.Text = "حفظ"
        Me.OK_Button.UseVisualStyleBackColor = False
        '
        'ResetButton
        '
        Me.ResetButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ResetButton.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ResetButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ResetButton.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ResetButton.ForeColor = System.Drawing.Color.White
        Me.ResetButton.Location = New System.Drawing.Point(197, 4)
        Me.ResetButton.Margin = New System.Windows.Forms.Padding(4)
        Me.ResetButton.Name = "ResetButton"
        Me.ResetButton.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ResetButton.Size = New System.Drawing.Size(195, 43)
        Me.ResetButton.TabIndex = 11
        Me.ResetButton.Text = "الإعدادات الافتراضية"
        Me.ResetButton.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(4)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 388.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(486, 388)
        Me.TableLayoutPanel2.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox5)
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(4, 4)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(478, 380)
        Me.Panel1.TabIndex = 0
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.PaperSizDeflt)
        Me.GroupBox5.Controls.Add(Me.PaperSizCB)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 89)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Size = New System.Drawing.Size(211, 90)
        Me.GroupBox5.TabIndex = 158
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "مقاس الورقة"
        '
        'PaperSizDeflt
        '
        Me.PaperSizDeflt.AutoSize = True
        Me.PaperSizDeflt.Location = New System.Drawing.Point(112, 60)
        Me.PaperSizDeflt.Margin = New System.Windows.Forms.Padding(4)
        Me.PaperSizDeflt.Name = "PaperSizDeflt"
        Me.PaperSizDeflt.Size = New System.Drawing.Size(88, 23)
        Me.PaperSizDeflt.TabIndex = 168
        Me.PaperSizDeflt.Text = "اعتماد دائم"
        Me.PaperSizDeflt.UseVisualStyleBackColor = True
        '
        'PaperSizCB
        '
        Me.PaperSizCB.BackColor = System.Drawing.Color.SkyBlue
        Me.PaperSizCB.DisplayMember = "Text"
        Me.PaperSizCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PaperSizCB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PaperSizCB.FormattingEnabled = True
        Me.PaperSizCB.Items.AddRange(New Object() {"A4", "A5", "Letter", "B5 (JIS)"})
        Me.PaperSizCB.Location = New System.Drawing.Point(8, 26)
        Me.PaperSizCB.Margin = New System.Windows.Forms.Padding(4)
        Me.PaperSizCB.Name = "PaperSizCB"
        Me.PaperSizCB.Size = New System.Drawing.Size(192, 26)
        Me.PaperSizCB.TabIndex = 7
        Me.PaperSizCB.ValueMember = "Text"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.PictureBox3)
        Me.GroupBox4.Controls.Add(Me.PictureBox2)
        Me.GroupBox4.Controls.Add(Me.VirtclPag)
        Me.GroupBox4.Controls.Add(Me.HrozintlPag)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Size = New System.Drawing.Size(458, 73)
        Me.GroupBox4.TabIndex = 157
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "اتجاه الورقة"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = Global.App.ImageAssets.ImageResources.BitmapResource34()
        Me.PictureBox3.Location = New System.Drawing.Point(132, 26)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(41, 33)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 169
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.App.ImageAssets.ImageResources.BitmapResource76()
        Me.PictureBox2.Location = New System.Drawing.Point(345, 19)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(36, 40)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 168
        Me.PictureBox2.TabStop = False
        '
        'VirtclPag
        '
        Me.VirtclPag.AutoSize = True
        Me.VirtclPag.Location = New System.Drawing.Point(62, 32)
        Me.VirtclPag.Margin = New System.Windows.Forms.Padding(4)
        Me.VirtclPag.Name = "VirtclPag"
        Me.VirtclPag.Size = New System.Drawing.Size(61, 23)
        Me.VirtclPag.TabIndex = 2
        Me.VirtclPag.Text = "عمودي"
        Me.VirtclPag.UseVisualStyleBackColor = True
        '
        'HrozintlPag
        '
        Me.HrozintlPag.AutoSize = True
        Me.HrozintlPag.Checked = True
        Me.HrozintlPag.Location = New System.Drawing.Point(247, 30)
        Me.HrozintlPag.Margin = New System.Windows.Forms.Padding(4)
        Me.HrozintlPag.Name = "HrozintlPag"
        Me.HrozintlPag.Size = New System.Drawing.Size(72, 23)
        Me.HrozintlPag.TabIndex = 1
        Me.HrozintlPag.TabStop = True
        Me.HrozintlPag.Text = "أفقي راسي"
        Me.HrozintlPag.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ReghtND)
        Me.GroupBox3.Controls.Add(Me.PictureBox1)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.LeftND)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.TopND)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.ButonND)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Location = New System.Drawing.Point(232, 87)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Size = New System.Drawing.Size(238, 277)
        Me.GroupBox3.TabIndex = 156
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "حجم الهوامش"
        '
        'ReghtND
        '
        Me.ReghtND.DecimalPlaces = 2
        Me.ReghtND.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.ReghtND.Location = New System.Drawing.Point(167, 136)
        Me.ReghtND.Margin = New System.Windows.Forms.Padding(4)
        Me.ReghtND.Name = "ReghtND"
        Me.ReghtND.Size = New System.Drawing.Size(64, 26)
        Me.ReghtND.TabIndex = 4
        Me.ReghtND.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.App.ImageAssets.ImageResources.BitmapResource48()
        Me.PictureBox1.Location = New System.Drawing.Point(69, 87)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(95, 133)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 167
        Me.PictureBox1.TabStop = False
        '
        'LeftND
        '
        Me.LeftND.DecimalPlaces = 2
        Me.LeftND.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.LeftND.Location = New System.Drawing.Point(0, 138)
        Me.LeftND.Margin = New System.Windows.Forms.Padding(4)
        Me.LeftND.Name = "LeftND"
        Me.LeftND.Size = New System.Drawing.Size(61, 26)
        Me.LeftND.TabIndex = 5
        Me.LeftND.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TopND
        '
        Me.TopND.DecimalPlaces = 2
        Me.TopND.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.TopND.Location = New System.Drawing.Point(86, 57)
        Me.TopND.Margin = New System.Windows.Forms.Padding(4)
        Me.TopND.Name = "TopND"
        Me.TopND.Size = New System.Drawing.Size(64, 26)
        Me.TopND.TabIndex = 3
        Me.TopND.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButonND
        '
        Me.ButonND.DecimalPlaces = 2
        Me.ButonND.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.ButonND.Location = New System.Drawing.Point(86, 244)
        Me.ButonND.Margin = New System.Windows.Forms.Padding(4)
        Me.ButonND.Name = "ButonND"
        Me.ButonND.Size = New System.Drawing.Size(64, 26)
        Me.ButonND.TabIndex = 6
        Me.ButonND.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CopyAddND)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 257)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(211, 75)
        Me.GroupBox2.TabIndex = 156
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "عدد النسخ"
        '
        'CopyAddND
        '
        Me.CopyAddND.Location = New System.Drawing.Point(15, 29)
        Me.CopyAddND.Margin = New System.Windows.Forms.Padding(4)
        Me.CopyAddND.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.CopyAddND.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.CopyAddND.Name = "CopyAddND"
        Me.CopyAddND.Size = New System.Drawing.Size(185, 26)
        Me.CopyAddND.TabIndex = 9
        Me.CopyAddND.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CopyAddND.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PaperSourc)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 187)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(211, 62)
        Me.GroupBox1.TabIndex = 155
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "المصدر"
        '
        'PaperSourc
        '
        Me.PaperSourc.BackColor = System.Drawing.Color.SkyBlue
        Me.PaperSourc.DisplayMember = "Text"
        Me.PaperSourc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PaperSourc.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PaperSourc.FormattingEnabled = True
        Me.PaperSourc.Location = New System.Drawing.Point(15, 26)
        Me.PaperSourc.Margin = New System.Windows.Forms.Padding(4)
        Me.PaperSourc.Name = "PaperSourc"
        Me.PaperSourc.Size = New System.Drawing.Size(185, 26)
        Me.PaperSourc.TabIndex = 8
        Me.PaperSourc.ValueMember = "Text"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 388)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(486, 6)
        Me.Panel2.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Black
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label2.Location = New System.Drawing.Point(0, 3)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(486, 3)
        Me.Label2.TabIndex = 0
        '
        'PagSetup
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(486, 445)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.TLPanl)
        Me.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PagSetup"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "إعدادات الصفحة"
        Me.TLPanl.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.ReghtND, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeftND, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopND, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ButonND, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.CopyAddND, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TLPanl As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PaperSourc As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents VirtclPag As System.Windows.Forms.RadioButton
    Friend WithEvents HrozintlPag As System.Windows.Forms.RadioButton
    Friend WithEvents LeftND As System.Windows.Forms.NumericUpDown
    Friend WithEvents TopND As System.Windows.Forms.NumericUpDown
    Friend WithEvents ButonND As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents PaperSizCB As System.Windows.Forms.ComboBox
    Friend WithEvents CopyAddND As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents ReghtND As System.Windows.Forms.NumericUpDown
    Friend WithEvents ResetButton As System.Windows.Forms.Button
    Friend WithEvents PaperSizDeflt As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
