<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VoucherEntryForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            App.Persistence.SharedState.StartConnectionTest(False)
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
        Me.components = New System.ComponentModel.Container()
        Me.TabEnbl = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.DatDP = New System.Windows.Forms.DateTimePicker()
        Me.FormBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.AQR_DS = New LeaseDataSet()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MontTx = New System.Windows.Forms.TextBox()
        Me.M_La = New System.Windows.Forms.Label()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.IDTx = New System.Windows.Forms.Label()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.MobilTx = New System.Windows.Forms.TextBox()
        Me.GBros = New System.Windows.Forms.Button()
        Me.NamTx = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.AqarNamTx = New System.Windows.Forms.TextBox()
        Me.QBros = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PayTypCb = New System.Windows.Forms.ComboBox()
        Me.PnlSdad = New System.Windows.Forms.Panel()
        Me.BankTx = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NotsTx = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SndNoTx = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.titlForm = New System.Windows.Forms.Label()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.AqarIDTx = New System.Windows.Forms.Label()
        Me.ID_CTx = New System.Windows.Forms.Label()
        Me.BNew = New System.Windows.Forms.Button()
        Me.BSav = New System.Windows.Forms.Button()
        Me.BPrnt = New System.Windows.Forms.Button()
        Me.BExt = New System.Windows.Forms.Button()
        Me.TlpHom = New System.Windows.Forms.TableLayoutPanel()
        Me.FormTA = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbCommand17 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand18 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand19 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand20 = New System.Data.OleDb.OleDbCommand()
        Me.TabEnbl.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.FormBS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AQR_DS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.PnlSdad.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel13.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.TlpHom.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabEnbl
        '
        Me.TabEnbl.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabEnbl.ColumnCount = 1
        Me.TabEnbl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TabEnbl.Controls.Add(Me.TableLayoutPanel3, 0, 0)
        Me.TabEnbl.Controls.Add(Me.TableLayoutPanel4, 0, 1)
        Me.TabEnbl.Controls.Add(Me.TableLayoutPanel5, 0, 2)
        Me.TabEnbl.Controls.Add(Me.TableLayoutPanel6, 0, 3)
        Me.TabEnbl.Controls.Add(Me.TableLayoutPanel1, 0, 4)
        Me.TabEnbl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabEnbl.Location = New System.Drawing.Point(5, 37)
        Me.TabEnbl.Margin = New System.Windows.Forms.Padding(5)
        Me.TabEnbl.Name = "TabEnbl"
        Me.TabEnbl.RowCount = 5
        Me.TabEnbl.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TabEnbl.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TabEnbl.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TabEnbl.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TabEnbl.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TabEnbl.Size = New System.Drawing.Size(604, 263)
        Me.TabEnbl.TabIndex = 6
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 5
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 161.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.DatDP, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label2, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.MontTx, 4, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.M_La, 3, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(598, 35)
        Me.TableLayoutPanel3.TabIndex = 2
        '
        'DatDP
        '
        Me.DatDP.CalendarFont = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.DatDP.CustomFormat = "dd/MM/yyyy"
        Me.DatDP.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FormBS, "SndDate", True))
        Me.DatDP.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DatDP.Location = New System.Drawing.Point(409, 5)
        Me.DatDP.Margin = New System.Windows.Forms.Padding(3, 5, 3, 3)
        Me.DatDP.Name = "DatDP"
        Me.DatDP.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DatDP.Size = New System.Drawing.Size(123, 26)
        Me.DatDP.TabIndex = 1
        Me.DatDP.Value = New Date(2022, 2, 26, 0, 0, 0, 0)
        '
        'FormBS
        '
        Me.FormBS.DataMember = Me.AQR_DS.SndS.TableName
        Me.FormBS.DataSource = Me.AQR_DS
        '
        'AQR_DS
        '
        Me.AQR_DS.DataSetName = "LeaseDataSet"
        Me.AQR_DS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(538, 7)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3, 7, 3, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 22)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "التاريخ"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MontTx
        '
        Me.MontTx.BackColor = System.Drawing.Color.White
        Me.MontTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "Mont", True))
        Me.MontTx.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.MontTx.ForeColor = System.Drawing.Color.Green
        Me.MontTx.Location = New System.Drawing.Point(2, 3)
        Me.MontTx.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.MontTx.Name = "MontTx"
        Me.MontTx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MontTx.Size = New System.Drawing.Size(157, 30)
        Me.MontTx.TabIndex = 2
        Me.MontTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M_La
        '
        Me.M_La.AutoSize = True
        Me.M_La.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.M_La.ForeColor = System.Drawing.Color.Black
        Me.M_La.Location = New System.Drawing.Point(164, 7)
        Me.M_La.Margin = New System.Windows.Forms.Padding(3, 7, 3, 3)
        Me.M_La.Name = "M_La"
        Me.M_La.Size = New System.Drawing.Size(56, 22)
        Me.M_La.TabIndex = 16
        Me.M_La.Text = "المبلغ"
        Me.M_La.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 3
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 149.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 8.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.Label5, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label4, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.IDTx, 2, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(3, 44)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(598, 26)
        Me.TableLayoutPanel4.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(450, 1)
        Me.Label5.Margin = New System.Windows.Forms.Padding(1)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(147, 24)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "الجوال"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(9, 1)
        Me.Label4.Margin = New System.Windows.Forms.Padding(1)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(439, 24)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "اسم المستأجر"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'IDTx
        '
        Me.IDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "Snd_ID", True))
        Me.IDTx.Font = New System.Drawing.Font("Times New Roman", 2.0!, System.Drawing.FontStyle.Bold)
        Me.IDTx.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.IDTx.Location = New System.Drawing.Point(3, 0)
        Me.IDTx.Name = "IDTx"
        Me.IDTx.Size = New System.Drawing.Size(2, 5)
        Me.IDTx.TabIndex = 15
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 3
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 148.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.MobilTx, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.GBros, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.NamTx, 1, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(0, 73)
        Me.TableLayoutPanel5.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(604, 31)
        Me.TableLayoutPanel5.TabIndex = 4
        '
        'MobilTx
        '
        Me.MobilTx.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.MobilTx.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.MobilTx.BackColor = System.Drawing.Color.White
        Me.MobilTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "Mobil", True))
        Me.MobilTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MobilTx.Location = New System.Drawing.Point(457, 3)
        Me.MobilTx.Margin = New System.Windows.Forms.Padding(1, 3, 1, 1)
        Me.MobilTx.MaxLength = 60
        Me.MobilTx.Name = "MobilTx"
        Me.MobilTx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MobilTx.Size = New System.Drawing.Size(146, 26)
        Me.MobilTx.TabIndex = 1
        Me.MobilTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GBros
        '
        Me.GBros.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GBros.Image = App.ImageAssets.ImageResources.BitmapResource65()
        Me.GBros.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GBros.Location = New System.Drawing.Point(1, 1)
        Me.GBros.Margin = New System.Windows.Forms.Padding(1)
        Me.GBros.Name = "GBros"
        Me.GBros.Size = New System.Drawing.Size(28, 29)
        Me.GBros.TabIndex = 3
        Me.GBros.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.GBros.UseVisualStyleBackColor = True
        '
        'NamTx
        '
        Me.NamTx.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.NamTx.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.NamTx.BackColor = System.Drawing.Color.White
        Me.NamTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "CustNam", True))
        Me.NamTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NamTx.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.NamTx.Location = New System.Drawing.Point(31, 3)
        Me.NamTx.Margin = New System.Windows.Forms.Padding(1, 3, 1, 1)
        Me.NamTx.MaxLength = 60
        Me.NamTx.Name = "NamTx"
        Me.NamTx.Size = New System.Drawing.Size(424, 26)
        Me.NamTx.TabIndex = 2
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 3
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.AqarNamTx, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.QBros, 2, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label6, 0, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(0, 104)
        Me.TableLayoutPanel6.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(604, 31)
        Me.TableLayoutPanel6.TabIndex = 5
        '
        'AqarNamTx
        '
        Me.AqarNamTx.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.AqarNamTx.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.AqarNamTx.BackColor = System.Drawing.Color.Beige
        Me.AqarNamTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "AqarNam", True))
        Me.AqarNamTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AqarNamTx.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.AqarNamTx.Location = New System.Drawing.Point(31, 3)
        Me.AqarNamTx.Margin = New System.Windows.Forms.Padding(1, 3, 1, 1)
        Me.AqarNamTx.MaxLength = 60
        Me.AqarNamTx.Name = "AqarNamTx"
        Me.AqarNamTx.Size = New System.Drawing.Size(483, 26)
        Me.AqarNamTx.TabIndex = 1
        '
        'QBros
        '
        Me.QBros.Dock = System.Windows.Forms.DockStyle.Fill
        Me.QBros.Image = App.ImageAssets.ImageResources.BitmapResource65()
        Me.QBros.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.QBros.Location = New System.Drawing.Point(1, 1)
        Me.QBros.Margin = New System.Windows.Forms.Padding(1)
        Me.QBros.Name = "QBros"
        Me.QBros.Size = New System.Drawing.Size(28, 29)
        Me.QBros.TabIndex = 2
        Me.QBros.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.QBros.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(517, 3)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 25)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "العقار"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel8, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 138)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 35.45454!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 64.54546!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(598, 122)
        Me.TableLayoutPanel1.TabIndex = 6
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 3
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.Label7, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.PayTypCb, 1, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.PnlSdad, 2, 0)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 1
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(592, 37)
        Me.TableLayoutPanel8.TabIndex = 3
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(494, 3)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 31)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "طريقة الدفع"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PayTypCb
        '
        Me.PayTypCb.BackColor = System.Drawing.Color.MistyRose
        Me.PayTypCb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "PayTyp", True))
        Me.PayTypCb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PayTypCb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PayTypCb.FormattingEnabled = True
        Me.PayTypCb.Items.AddRange(New Object() {"نقدا", "شيك", "تحويل بنكي", "شبكة", "إيداع", "أخرى"})
        Me.PayTypCb.Location = New System.Drawing.Point(391, 3)
        Me.PayTypCb.Margin = New System.Windows.Forms.Padding(1, 3, 1, 1)
        Me.PayTypCb.Name = "PayTypCb"
        Me.PayTypCb.Size = New System.Drawing.Size(100, 27)
        Me.PayTypCb.TabIndex = 2
        '
        'PnlSdad
        '
        Me.PnlSdad.Controls.Add(Me.BankTx)
        Me.PnlSdad.Controls.Add(Me.Label8)
        Me.PnlSdad.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlSdad.Location = New System.Drawing.Point(0, 0)
        Me.PnlSdad.Margin = New System.Windows.Forms.Padding(0)
        Me.PnlSdad.Name = "PnlSdad"
        Me.PnlSdad.Size = New System.Drawing.Size(390, 37)
        Me.PnlSdad.TabIndex = 3
        Me.PnlSdad.Visible = False
        '
        'BankTx
        '
        Me.BankTx.BackColor = System.Drawing.Color.White
        Me.BankTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "Bank", True))
        Me.BankTx.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BankTx.Location = New System.Drawing.Point(0, 1)
        Me.BankTx.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BankTx.Name = "BankTx"
        Me.BankTx.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BankTx.Size = New System.Drawing.Size(319, 27)
        Me.BankTx.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(318, 7)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(68, 19)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "البنك"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.NotsTx, 1, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 43)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(598, 79)
        Me.TableLayoutPanel2.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(531, 3)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 73)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "البيان"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NotsTx
        '
        Me.NotsTx.AcceptsReturn = True
        Me.NotsTx.BackColor = System.Drawing.Color.White
        Me.NotsTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "Nots", True))
        Me.NotsTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NotsTx.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.NotsTx.ForeColor = System.Drawing.Color.Black
        Me.NotsTx.Location = New System.Drawing.Point(2, 3)
        Me.NotsTx.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.NotsTx.Multiline = True
        Me.NotsTx.Name = "NotsTx"
        Me.NotsTx.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.NotsTx.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NotsTx.Size = New System.Drawing.Size(525, 73)
        Me.NotsTx.TabIndex = 1
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.BackColor = System.Drawing.Color.DarkRed
        Me.TableLayoutPanel13.ColumnCount = 4
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel13.Controls.Add(Me.Label3, 2, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.SndNoTx, 3, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.PictureBox1, 0, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.titlForm, 1, 0)
        Me.TableLayoutPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel13.ForeColor = System.Drawing.Color.White
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel13.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 1
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(614, 32)
        Me.TableLayoutPanel13.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(102, 3)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(91, 26)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "رقم السند"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SndNoTx
        '
        Me.SndNoTx.BackColor = System.Drawing.Color.White
        Me.SndNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "SndNo", True))
        Me.SndNoTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SndNoTx.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SndNoTx.ForeColor = System.Drawing.Color.Red
        Me.SndNoTx.Location = New System.Drawing.Point(5, 2)
        Me.SndNoTx.Margin = New System.Windows.Forms.Padding(0, 2, 5, 2)
        Me.SndNoTx.Name = "SndNoTx"
        Me.SndNoTx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SndNoTx.Size = New System.Drawing.Size(95, 30)
        Me.SndNoTx.TabIndex = 1
        Me.SndNoTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = App.ImageAssets.ImageResources.BitmapResource35()
        Me.PictureBox1.Location = New System.Drawing.Point(585, 0)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(29, 32)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'titlForm
        '
        Me.titlForm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.titlForm.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.titlForm.Location = New System.Drawing.Point(197, 0)
        Me.titlForm.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.titlForm.Name = "titlForm"
        Me.titlForm.Size = New System.Drawing.Size(386, 32)
        Me.titlForm.TabIndex = 0
        Me.titlForm.Text = "سند"
        Me.titlForm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 7
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.Panel6, 4, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.BNew, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.BSav, 2, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.BPrnt, 3, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.BExt, 5, 0)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(0, 305)
        Me.TableLayoutPanel7.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 1
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(614, 46)
        Me.TableLayoutPanel7.TabIndex = 7
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.AqarIDTx)
        Me.Panel6.Controls.Add(Me.ID_CTx)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(128, 3)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(119, 40)
        Me.Panel6.TabIndex = 15
        '
        'AqarIDTx
        '
        Me.AqarIDTx.AutoSize = True
        Me.AqarIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "AqarID", True))
        Me.AqarIDTx.Font = New System.Drawing.Font("Microsoft Sans Serif", 2.0!, System.Drawing.FontStyle.Bold)
        Me.AqarIDTx.ForeColor = System.Drawing.Color.FromArgb(255, 192, 192)
        Me.AqarIDTx.Location = New System.Drawing.Point(173, 9)
        Me.AqarIDTx.Name = "AqarIDTx"
        Me.AqarIDTx.Size = New System.Drawing.Size(5, 4)
        Me.AqarIDTx.TabIndex = 13
        Me.AqarIDTx.Text = "0"
        '
        'ID_CTx
        '
        Me.ID_CTx.AutoSize = True
        Me.ID_CTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "ID_C", True))
        Me.ID_CTx.Font = New System.Drawing.Font("Microsoft Sans Serif", 2.0!, System.Drawing.FontStyle.Bold)
        Me.ID_CTx.ForeColor = System.Drawing.Color.FromArgb(255, 192, 192)
        Me.ID_CTx.Location = New System.Drawing.Point(173, 21)
        Me.ID_CTx.Name = "ID_CTx"
        Me.ID_CTx.Size = New System.Drawing.Size(5, 4)
        Me.ID_CTx.TabIndex = 12
        Me.ID_CTx.Text = "0"
        '
        'BNew
        '
        Me.BNew.AutoSize = True
        Me.BNew.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BNew.Image = App.ImageAssets.ImageResources.BitmapResource05()
        Me.BNew.Location = New System.Drawing.Point(488, 3)
        Me.BNew.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.BNew.Name = "BNew"
        Me.BNew.Size = New System.Drawing.Size(120, 40)
        Me.BNew.TabIndex = 1
        Me.BNew.Text = "جديد"
        Me.BNew.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BNew.UseVisualStyleBackColor = True
        '
        'BSav
        '
        Me.BSav.AutoSize = True
        Me.BSav.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BSav.Image = App.ImageAssets.ImageResources.BitmapResource64()
        Me.BSav.Location = New System.Drawing.Point(381, 3)
        Me.BSav.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.BSav.Name = "BSav"
        Me.BSav.Size = New System.Drawing.Size(105, 40)
        Me.BSav.TabIndex = 2
        Me.BSav.Text = "حفظ"
        Me.BSav.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BSav.UseVisualStyleBackColor = True
        '
        'BPrnt
        '
        Me.BPrnt.AutoSize = True
        Me.BPrnt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BPrnt.Image = App.ImageAssets.ImageResources.BitmapResource62()
        Me.BPrnt.Location = New System.Drawing.Point(251, 3)
        Me.BPrnt.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.BPrnt.Name = "BPrnt"
        Me.BPrnt.Size = New System.Drawing.Size(128, 40)
        Me.BPrnt.TabIndex = 3
        Me.BPrnt.Text = "طباعة"
        Me.BPrnt.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BPrnt.UseVisualStyleBackColor = True
        '
        'BExt
        '
        Me.BExt.AutoSize = True
        Me.BExt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BExt.Image = App.ImageAssets.ImageResources.BitmapResource31()
        Me.BExt.Location = New System.Drawing.Point(6, 3)
        Me.BExt.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.BExt.Name = "BExt"
        Me.BExt.Size = New System.Drawing.Size(118, 40)
        Me.BExt.TabIndex = 4
        Me.BExt.Text = "خروج"
        Me.BExt.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BExt.UseVisualStyleBackColor = True
        '
        'TlpHom
        '
        Me.TlpHom.BackColor = System.Drawing.Color.FromArgb(255, 192, 192)
        Me.TlpHom.ColumnCount = 1
        Me.TlpHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TlpHom.Controls.Add(Me.TableLayoutPanel7, 0, 2)
        Me.TlpHom.Controls.Add(Me.TableLayoutPanel13, 0, 0)
        Me.TlpHom.Controls.Add(Me.TabEnbl, 0, 1)
        Me.TlpHom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TlpHom.Location = New System.Drawing.Point(0, 0)
        Me.TlpHom.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TlpHom.Name = "TlpHom"
        Me.TlpHom.RowCount = 3
        Me.TlpHom.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TlpHom.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TlpHom.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TlpHom.Size = New System.Drawing.Size(614, 351)
        Me.TlpHom.TabIndex = 4
        '
        'FormTA
        '
        Me.FormTA.DeleteCommand = Me.OleDbCommand17
        Me.FormTA.InsertCommand = Me.OleDbCommand18
        Me.FormTA.SelectCommand = Me.OleDbCommand19
        Me.FormTA.UpdateCommand = Me.OleDbCommand20
        '
        'VoucherEntryForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkRed
        Me.ClientSize = New System.Drawing.Size(614, 351)
        Me.Controls.Add(Me.TlpHom)
        Me.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SndS"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "سند"
        Me.TabEnbl.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        CType(Me.FormBS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AQR_DS, System.ComponentModel.ISupportInitialize).EndInit()
        'Set once the binding source and its dataset are initialized: Mono's BindingSource refuses a sort before.
        Me.FormBS.Sort = "SndNo"
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel8.PerformLayout()
        Me.PnlSdad.ResumeLayout(False)
        Me.PnlSdad.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.TableLayoutPanel13.ResumeLayout(False)
        Me.TableLayoutPanel13.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel7.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.TlpHom.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabEnbl As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents DatDP As System.Windows.Forms.DateTimePicker
    Friend WithEvents MontTx As System.Windows.Forms.TextBox
    Friend WithEvents M_La As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents MobilTx As System.Windows.Forms.TextBox
    Friend WithEvents GBros As System.Windows.Forms.Button
    Friend WithEvents NamTx As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents QBros As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NotsTx As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel13 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SndNoTx As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents titlForm As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents BNew As System.Windows.Forms.Button
    Friend WithEvents BSav As System.Windows.Forms.Button
    Friend WithEvents BPrnt As System.Windows.Forms.Button
    Friend WithEvents BExt As System.Windows.Forms.Button
    Friend WithEvents TlpHom As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents AQR_DS As LeaseDataSet
    Friend WithEvents FormBS As System.Windows.Forms.BindingSource
    Friend WithEvents AqarNamTx As System.Windows.Forms.TextBox
    Friend WithEvents IDTx As System.Windows.Forms.Label
    Friend WithEvents FormTA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbCommand17 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand18 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand19 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand20 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents ID_CTx As System.Windows.Forms.Label
    Friend WithEvents AqarIDTx As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel8 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PayTypCb As System.Windows.Forms.ComboBox
    Friend WithEvents PnlSdad As System.Windows.Forms.Panel
    Friend WithEvents BankTx As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
