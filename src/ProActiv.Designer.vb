<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProActiv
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.But_Send_Server = New System.Windows.Forms.Button()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TblCod = New System.Windows.Forms.TableLayoutPanel()
        Me.ImagMsg = New System.Windows.Forms.PictureBox()
        Me.ProgSerilTx = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.MotherboardNoL = New System.Windows.Forms.Label()
        Me.MotherboardNo = New System.Windows.Forms.TextBox()
        Me.MotherboardComL = New System.Windows.Forms.Label()
        Me.MotherboardCom = New System.Windows.Forms.TextBox()
        Me.MotherboardNamL = New System.Windows.Forms.Label()
        Me.MotherboardNam = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ProcessorNoL = New System.Windows.Forms.Label()
        Me.ProcessorNo = New System.Windows.Forms.TextBox()
        Me.ProcessorComL = New System.Windows.Forms.Label()
        Me.ProcessorCom = New System.Windows.Forms.TextBox()
        Me.ProcessorNamL = New System.Windows.Forms.Label()
        Me.ProcessorNam = New System.Windows.Forms.TextBox()
        Me.ProcessorTypL = New System.Windows.Forms.Label()
        Me.ProcessorTyp = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.MobilTx = New System.Windows.Forms.TextBox()
        Me.EmilTx = New System.Windows.Forms.TextBox()
        Me.EmilTxL = New System.Windows.Forms.Label()
        Me.AdresTx = New System.Windows.Forms.TextBox()
        Me.ComNamATx = New System.Windows.Forms.TextBox()
        Me.AdresTxL = New System.Windows.Forms.Label()
        Me.ComNamATxL = New System.Windows.Forms.Label()
        Me.MobilTxL = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TblCod.SuspendLayout()
        CType(Me.ImagMsg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.But_Send_Server)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 263)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(509, 38)
        Me.Panel1.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.AutoSize = True
        Me.Button1.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Image = CType(Global.App.ImageAssets.ImageResources.BitmapResource21, System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button1.Location = New System.Drawing.Point(8, 3)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(136, 37)
        Me.Button1.TabIndex = 190
        Me.Button1.Text = "مساعده"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button1.UseVisualStyleBackColor = False
        '
        'But_Send_Server
        '
        Me.But_Send_Server.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.But_Send_Server.BackColor = System.Drawing.SystemColors.HotTrack
        Me.But_Send_Server.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.But_Send_Server.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.But_Send_Server.ForeColor = System.Drawing.Color.White
        Me.But_Send_Server.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.But_Send_Server.Location = New System.Drawing.Point(376, 4)
        Me.But_Send_Server.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.But_Send_Server.Name = "But_Send_Server"
        Me.But_Send_Server.Size = New System.Drawing.Size(121, 32)
        Me.But_Send_Server.TabIndex = 190
        Me.But_Send_Server.Text = "تنشيط"
        Me.But_Send_Server.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.But_Send_Server.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.But_Send_Server.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TblCod, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel3, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel1, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel2, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 4
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 38.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(509, 391)
        Me.TableLayoutPanel2.TabIndex = 2
        '
        'TblCod
        '
        Me.TblCod.ColumnCount = 2
        Me.TblCod.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TblCod.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TblCod.Controls.Add(Me.ImagMsg, 1, 0)
        Me.TblCod.Controls.Add(Me.ProgSerilTx, 0, 0)
        Me.TblCod.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TblCod.Location = New System.Drawing.Point(1, 302)
        Me.TblCod.Margin = New System.Windows.Forms.Padding(1)
        Me.TblCod.Name = "TblCod"
        Me.TblCod.RowCount = 1
        Me.TblCod.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TblCod.Size = New System.Drawing.Size(507, 88)
        Me.TblCod.TabIndex = 4
        Me.TblCod.Visible = False
        '
        'ImagMsg
        '
        Me.ImagMsg.BackColor = System.Drawing.Color.White
        Me.ImagMsg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImagMsg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ImagMsg.Image = CType(Global.App.ImageAssets.ImageResources.BitmapResource41(), System.Drawing.Image)
        Me.ImagMsg.Location = New System.Drawing.Point(0, 0)
        Me.ImagMsg.Margin = New System.Windows.Forms.Padding(0)
        Me.ImagMsg.Name = "ImagMsg"
        Me.ImagMsg.Size = New System.Drawing.Size(60, 88)
        Me.ImagMsg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.ImagMsg.TabIndex = 13
        Me.ImagMsg.TabStop = False
        '
        'ProgSerilTx
        '
        Me.ProgSerilTx.BackColor = System.Drawing.SystemColors.Info
        Me.ProgSerilTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProgSerilTx.Location = New System.Drawing.Point(63, 3)
        Me.ProgSerilTx.Multiline = True
        Me.ProgSerilTx.Name = "ProgSerilTx"
        Me.ProgSerilTx.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ProgSerilTx.Size = New System.Drawing.Size(441, 82)
        Me.ProgSerilTx.TabIndex = 14
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.GroupBox2)
        Me.Panel3.Controls.Add(Me.GroupBox1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(3, 133)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(503, 127)
        Me.Panel3.TabIndex = 3
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox2.Controls.Add(Me.MotherboardNoL)
        Me.GroupBox2.Controls.Add(Me.MotherboardNo)
        Me.GroupBox2.Controls.Add(Me.MotherboardComL)
        Me.GroupBox2.Controls.Add(Me.MotherboardCom)
        Me.GroupBox2.Controls.Add(Me.MotherboardNamL)
        Me.GroupBox2.Controls.Add(Me.MotherboardNam)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox2.Font = New System.Drawing.Font("Cairo", 10.0!)
        Me.GroupBox2.Location = New System.Drawing.Point(0, 122)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox2.Size = New System.Drawing.Size(503, 95)
        Me.GroupBox2.TabIndex = 183
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "المني عربية العمل"
        '
        'MotherboardNoL
        '
        Me.MotherboardNoL.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MotherboardNoL.AutoSize = True
        Me.MotherboardNoL.Location = New System.Drawing.Point(420, 71)
        Me.MotherboardNoL.Name = "MotherboardNoL"
        Me.MotherboardNoL.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MotherboardNoL.Size = New System.Drawing.Size(74, 21)
        Me.MotherboardNoL.TabIndex = 174
        Me.MotherboardNoL.Text = "التسلسل :"
        '
        'MotherboardNo
        '
        Me.MotherboardNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MotherboardNo.BackColor = System.Drawing.Color.White
        Me.MotherboardNo.Location = New System.Drawing.Point(6, 66)
        Me.MotherboardNo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MotherboardNo.MaxLength = 50
        Me.MotherboardNo.Name = "MotherboardNo"
        Me.MotherboardNo.ReadOnly = True
        Me.MotherboardNo.Size = New System.Drawing.Size(410, 28)
        Me.MotherboardNo.TabIndex = 172
        Me.MotherboardNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MotherboardComL
        '
        Me.MotherboardComL.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MotherboardComL.AutoSize = True
        Me.MotherboardComL.Location = New System.Drawing.Point(420, 44)
        Me.MotherboardComL.Name = "MotherboardComL"
        Me.MotherboardComL.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MotherboardComL.Size = New System.Drawing.Size(97, 21)
        Me.MotherboardComL.TabIndex = 173
        Me.MotherboardComL.Text = "المصنعة   :"
        '
        'MotherboardCom
        '
        Me.MotherboardCom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MotherboardCom.BackColor = System.Drawing.Color.White
        Me.MotherboardCom.Location = New System.Drawing.Point(6, 40)
        Me.MotherboardCom.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MotherboardCom.MaxLength = 50
        Me.MotherboardCom.Name = "MotherboardCom"
        Me.MotherboardCom.ReadOnly = True
        Me.MotherboardCom.Size = New System.Drawing.Size(410, 28)
        Me.MotherboardCom.TabIndex = 171
        Me.MotherboardCom.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MotherboardNamL
        '
        Me.MotherboardNamL.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MotherboardNamL.AutoSize = True
        Me.MotherboardNamL.Location = New System.Drawing.Point(420, 18)
        Me.MotherboardNamL.Name = "MotherboardNamL"
        Me.MotherboardNamL.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MotherboardNamL.Size = New System.Drawing.Size(99, 21)
        Me.MotherboardNamL.TabIndex = 169
        Me.MotherboardNamL.Text = "اسم اللوحة  :"
        '
        'MotherboardNam
        '
        Me.MotherboardNam.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MotherboardNam.BackColor = System.Drawing.Color.White
        Me.MotherboardNam.Location = New System.Drawing.Point(6, 15)
        Me.MotherboardNam.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MotherboardNam.MaxLength = 50
        Me.MotherboardNam.Name = "MotherboardNam"
        Me.MotherboardNam.ReadOnly = True
        Me.MotherboardNam.Size = New System.Drawing.Size(410, 28)
        Me.MotherboardNam.TabIndex = 167
        Me.MotherboardNam.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.ProcessorNoL)
        Me.GroupBox1.Controls.Add(Me.ProcessorNo)
        Me.GroupBox1.Controls.Add(Me.ProcessorComL)
        Me.GroupBox1.Controls.Add(Me.ProcessorCom)
        Me.GroupBox1.Controls.Add(Me.ProcessorNamL)
        Me.GroupBox1.Controls.Add(Me.ProcessorNam)
        Me.GroupBox1.Controls.Add(Me.ProcessorTypL)
        Me.GroupBox1.Controls.Add(Me.ProcessorTyp)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Font = New System.Drawing.Font("Cairo", 10.0!)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(503, 122)
        Me.GroupBox1.TabIndex = 182
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "جهاز المعالجة"
        '
        'ProcessorNoL
        '
        Me.ProcessorNoL.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProcessorNoL.AutoSize = True
        Me.ProcessorNoL.Location = New System.Drawing.Point(428, 101)
        Me.ProcessorNoL.Name = "ProcessorNoL"
        Me.ProcessorNoL.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ProcessorNoL.Size = New System.Drawing.Size(80, 21)
        Me.ProcessorNoL.TabIndex = 174
        Me.ProcessorNoL.Text = "التسلسل  :"
        '
        'ProcessorNo
        '
        Me.ProcessorNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProcessorNo.BackColor = System.Drawing.Color.White
        Me.ProcessorNo.Location = New System.Drawing.Point(6, 96)
        Me.ProcessorNo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ProcessorNo.MaxLength = 50
        Me.ProcessorNo.Name = "ProcessorNo"
        Me.ProcessorNo.ReadOnly = True
        Me.ProcessorNo.Size = New System.Drawing.Size(418, 28)
        Me.ProcessorNo.TabIndex = 172
        Me.ProcessorNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ProcessorComL
        '
        Me.ProcessorComL.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProcessorComL.AutoSize = True
        Me.ProcessorComL.Location = New System.Drawing.Point(428, 74)
        Me.ProcessorComL.Name = "ProcessorComL"
        Me.ProcessorComL.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ProcessorComL.Size = New System.Drawing.Size(97, 21)
        Me.ProcessorComL.TabIndex = 173
        Me.ProcessorComL.Text = "المصنعة   :"
        '
        'ProcessorCom
        '
        Me.ProcessorCom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProcessorCom.BackColor = System.Drawing.Color.White
        Me.ProcessorCom.Location = New System.Drawing.Point(6, 70)
        Me.ProcessorCom.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ProcessorCom.MaxLength = 50
        Me.ProcessorCom.Name = "ProcessorCom"
        Me.ProcessorCom.ReadOnly = True
        Me.ProcessorCom.Size = New System.Drawing.Size(418, 28)
        Me.ProcessorCom.TabIndex = 171
        Me.ProcessorCom.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ProcessorNamL
        '
        Me.ProcessorNamL.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProcessorNamL.AutoSize = True
        Me.ProcessorNamL.Location = New System.Drawing.Point(428, 49)
        Me.ProcessorNamL.Name = "ProcessorNamL"
        Me.ProcessorNamL.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ProcessorNamL.Size = New System.Drawing.Size(83, 21)
        Me.ProcessorNamL.TabIndex = 170
        Me.ProcessorNamL.Text = "الوصف  :"
        '
        'ProcessorNam
        '
        Me.ProcessorNam.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProcessorNam.BackColor = System.Drawing.Color.White
        Me.ProcessorNam.Location = New System.Drawing.Point(6, 44)
        Me.ProcessorNam.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ProcessorNam.MaxLength = 50
        Me.ProcessorNam.Name = "ProcessorNam"
        Me.ProcessorNam.ReadOnly = True
        Me.ProcessorNam.Size = New System.Drawing.Size(418, 28)
        Me.ProcessorNam.TabIndex = 168
        Me.ProcessorNam.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ProcessorTypL
        '
        Me.ProcessorTypL.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProcessorTypL.AutoSize = True
        Me.ProcessorTypL.Location = New System.Drawing.Point(428, 22)
        Me.ProcessorTypL.Name = "ProcessorTypL"
        Me.ProcessorTypL.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ProcessorTypL.Size = New System.Drawing.Size(79, 21)
        Me.ProcessorTypL.TabIndex = 169
        Me.ProcessorTypL.Text = "النوع   :"
        '
        'ProcessorTyp
        '
        Me.ProcessorTyp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProcessorTyp.BackColor = System.Drawing.Color.White
        Me.ProcessorTyp.Location = New System.Drawing.Point(6, 18)
        Me.ProcessorTyp.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ProcessorTyp.MaxLength = 50
        Me.ProcessorTyp.Name = "ProcessorTyp"
        Me.ProcessorTyp.ReadOnly = True
        Me.ProcessorTyp.Size = New System.Drawing.Size(418, 28)
        Me.ProcessorTyp.TabIndex = 167
        Me.ProcessorTyp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.GroupBox3)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(509, 130)
        Me.Panel2.TabIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.MobilTx)
        Me.GroupBox3.Controls.Add(Me.EmilTx)
        Me.GroupBox3.Controls.Add(Me.EmilTxL)
        Me.GroupBox3.Controls.Add(Me.AdresTx)
        Me.GroupBox3.Controls.Add(Me.ComNamATx)
        Me.GroupBox3.Controls.Add(Me.AdresTxL)
        Me.GroupBox3.Controls.Add(Me.ComNamATxL)
        Me.GroupBox3.Controls.Add(Me.MobilTxL)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox3.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(509, 130)
        Me.GroupBox3.TabIndex = 178
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "معلومات العمل"
        '
        'MobilTx
        '
        Me.MobilTx.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MobilTx.BackColor = System.Drawing.Color.White
        Me.MobilTx.Location = New System.Drawing.Point(337, 52)
        Me.MobilTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MobilTx.MaxLength = 20
        Me.MobilTx.Name = "MobilTx"
        Me.MobilTx.Size = New System.Drawing.Size(114, 31)
        Me.MobilTx.TabIndex = 172
        '
        'EmilTx
        '
        Me.EmilTx.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmilTx.BackColor = System.Drawing.Color.White
        Me.EmilTx.Location = New System.Drawing.Point(8, 52)
        Me.EmilTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.EmilTx.MaxLength = 100
        Me.EmilTx.Name = "EmilTx"
        Me.EmilTx.Size = New System.Drawing.Size(269, 31)
        Me.EmilTx.TabIndex = 173
        '
        'EmilTxL
        '
        Me.EmilTxL.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmilTxL.AutoSize = True
        Me.EmilTxL.Location = New System.Drawing.Point(279, 56)
        Me.EmilTxL.Name = "EmilTxL"
        Me.EmilTxL.Size = New System.Drawing.Size(67, 25)
        Me.EmilTxL.TabIndex = 174
        Me.EmilTxL.Text = "البريد :"
        '
        'AdresTx
        '
        Me.AdresTx.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AdresTx.BackColor = System.Drawing.Color.White
        Me.AdresTx.Location = New System.Drawing.Point(8, 82)
        Me.AdresTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AdresTx.MaxLength = 100
        Me.AdresTx.Name = "AdresTx"
        Me.AdresTx.Size = New System.Drawing.Size(443, 31)
        Me.AdresTx.TabIndex = 176
        '
        'ComNamATx
        '
        Me.ComNamATx.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComNamATx.BackColor = System.Drawing.Color.White
        Me.ComNamATx.Location = New System.Drawing.Point(8, 23)
        Me.ComNamATx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComNamATx.MaxLength = 50
        Me.ComNamATx.Name = "ComNamATx"
        Me.ComNamATx.Size = New System.Drawing.Size(443, 31)
        Me.ComNamATx.TabIndex = 166
        '
        'AdresTxL
        '
        Me.AdresTxL.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AdresTxL.AutoSize = True
        Me.AdresTxL.Location = New System.Drawing.Point(452, 86)
        Me.AdresTxL.Name = "AdresTxL"
        Me.AdresTxL.Size = New System.Drawing.Size(67, 25)
        Me.AdresTxL.TabIndex = 177
        Me.AdresTxL.Text = "العنوان:"
        '
        'ComNamATxL
        '
        Me.ComNamATxL.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComNamATxL.AutoSize = True
        Me.ComNamATxL.Location = New System.Drawing.Point(454, 27)
        Me.ComNamATxL.Name = "ComNamATxL"
        Me.ComNamATxL.Size = New System.Drawing.Size(66, 25)
        Me.ComNamATxL.TabIndex = 167
        Me.ComNamATxL.Text = "الاسم :"
        '
        'MobilTxL
        '
        Me.MobilTxL.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MobilTxL.AutoSize = True
        Me.MobilTxL.Location = New System.Drawing.Point(452, 56)
        Me.MobilTxL.Name = "MobilTxL"
        Me.MobilTxL.Size = New System.Drawing.Size(61, 25)
        Me.MobilTxL.TabIndex = 175
        Me.MobilTxL.Text = "الهاتف :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(145, 120)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(251, 25)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "   معلومات الاجهزة والبرنامج   "
        '
        'ProActiv
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 25.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(509, 391)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Font = New System.Drawing.Font("Cairo", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ProActiv"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تنشيط نسخة برو"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TblCod.ResumeLayout(False)
        Me.TblCod.PerformLayout()
        CType(Me.ImagMsg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents MotherboardNoL As Label
    Friend WithEvents MotherboardNo As TextBox
    Friend WithEvents MotherboardComL As Label
    Friend WithEvents MotherboardCom As TextBox
    Friend WithEvents MotherboardNamL As Label
    Friend WithEvents MotherboardNam As TextBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents ProcessorNoL As Label
    Friend WithEvents ProcessorNo As TextBox
    Friend WithEvents ProcessorComL As Label
    Friend WithEvents ProcessorCom As TextBox
    Friend WithEvents ProcessorNamL As Label
    Friend WithEvents ProcessorNam As TextBox
    Friend WithEvents ProcessorTypL As Label
    Friend WithEvents ProcessorTyp As TextBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents But_Send_Server As Button
    Friend WithEvents MobilTx As TextBox
    Friend WithEvents EmilTx As TextBox
    Friend WithEvents EmilTxL As Label
    Friend WithEvents MobilTxL As Label
    Friend WithEvents ComNamATxL As Label
    Friend WithEvents ComNamATx As TextBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents AdresTx As TextBox
    Friend WithEvents AdresTxL As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents TblCod As TableLayoutPanel
    Friend WithEvents ImagMsg As PictureBox
    Friend WithEvents ProgSerilTx As TextBox
End Class
