Imports App.Persistence
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PaidWay
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            Call SharedState.StartConnectionTest(False)
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
            SharedState.DoNothing()
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.M_La = New System.Windows.Forms.Label()
        Me.B_Tx = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.P_Tx = New System.Windows.Forms.TextBox()
        Me.M_Tx = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TlpHom = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SndNoTx = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.titlForm = New System.Windows.Forms.Label()
        Me.TlpNav = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.PayTypCb = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.DatDP = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PnlSdad = New System.Windows.Forms.Panel()
        Me.BankTx = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Not_Tx = New System.Windows.Forms.TextBox()
        Me.TlpHom.SuspendLayout()
        Me.TableLayoutPanel13.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TlpNav.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.PnlSdad.SuspendLayout()
        Me.SuspendLayout()
        '
        'Cancel_Button
        '
        Me.Cancel_Button.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Dock = System.Windows.Forms.DockStyle.Top
        Me.Cancel_Button.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.Cancel_Button.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Cancel_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cancel_Button.Font = New System.Drawing.Font(My.Resources.TahomaFontName46152, 16.0!, System.Drawing.FontStyle.Bold)
        Me.Cancel_Button.ForeColor = System.Drawing.Color.White
        Me.Cancel_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Cancel_Button.Location = New System.Drawing.Point(32, 0)
        Me.Cancel_Button.Margin = New System.Windows.Forms.Padding(0)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(162, 42)
        Me.Cancel_Button.TabIndex = 2
        Me.Cancel_Button.Text = "الغاء"
        Me.Cancel_Button.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Cancel_Button.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Cancel_Button.UseVisualStyleBackColor = False
        '
        'OK_Button
        '
        Me.OK_Button.BackColor = System.Drawing.SystemColors.HotTrack
        Me.OK_Button.Dock = System.Windows.Forms.DockStyle.Top
        Me.OK_Button.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.OK_Button.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.OK_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OK_Button.Font = New System.Drawing.Font(My.Resources.TahomaFontName46152, 16.0!, System.Drawing.FontStyle.Bold)
        Me.OK_Button.ForeColor = System.Drawing.Color.White
        Me.OK_Button.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OK_Button.Location = New System.Drawing.Point(225, 3)
        Me.OK_Button.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(158, 40)
        Me.OK_Button.TabIndex = 1
        Me.OK_Button.Text = "تــم"
        Me.OK_Button.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OK_Button.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OK_Button.UseVisualStyleBackColor = False
        '
        'M_La
        '
        Me.M_La.AutoSize = True
        Me.M_La.Dock = System.Windows.Forms.DockStyle.Fill
        Me.M_La.Font = New System.Drawing.Font(My.Resources.DimashqFontName1478, 12.0!)
        Me.M_La.ForeColor = System.Drawing.Color.Black
        Me.M_La.Location = New System.Drawing.Point(314, 3)
        Me.M_La.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.M_La.Name = "M_La"
        Me.M_La.Size = New System.Drawing.Size(96, 40)
        Me.M_La.TabIndex = 16
        Me.M_La.Text = "المبلغ المستلم"
        Me.M_La.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'B_Tx
        '
        Me.B_Tx.BackColor = System.Drawing.Color.WhiteSmoke
        Me.B_Tx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.B_Tx.Font = New System.Drawing.Font(My.Resources.DimashqFontName1478, 18.0!, System.Drawing.FontStyle.Bold)
        Me.B_Tx.ForeColor = System.Drawing.Color.Red
        Me.B_Tx.Location = New System.Drawing.Point(2, 2)
        Me.B_Tx.Margin = New System.Windows.Forms.Padding(2)
        Me.B_Tx.Name = "B_Tx"
        Me.B_Tx.ReadOnly = True
        Me.B_Tx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.B_Tx.Size = New System.Drawing.Size(308, 42)
        Me.B_Tx.TabIndex = 17
        Me.B_Tx.Text = "0.00"
        Me.B_Tx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font(My.Resources.DimashqFontName1478, 12.0!)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(314, 3)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 40)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "المبلغ المدفوع"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'P_Tx
        '
        Me.P_Tx.BackColor = System.Drawing.Color.White
        Me.P_Tx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P_Tx.Font = New System.Drawing.Font(My.Resources.DimashqFontName1478, 18.0!, System.Drawing.FontStyle.Bold)
        Me.P_Tx.ForeColor = System.Drawing.Color.Green
        Me.P_Tx.Location = New System.Drawing.Point(2, 2)
        Me.P_Tx.Margin = New System.Windows.Forms.Padding(2)
        Me.P_Tx.Name = "P_Tx"
        Me.P_Tx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.P_Tx.Size = New System.Drawing.Size(308, 42)
        Me.P_Tx.TabIndex = 4
        Me.P_Tx.Text = "0.00"
        Me.P_Tx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M_Tx
        '
        Me.M_Tx.BackColor = System.Drawing.Color.WhiteSmoke
        Me.M_Tx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.M_Tx.Font = New System.Drawing.Font(My.Resources.DimashqFontName1478, 18.0!, System.Drawing.FontStyle.Bold)
        Me.M_Tx.ForeColor = System.Drawing.Color.Blue
        Me.M_Tx.Location = New System.Drawing.Point(2, 2)
        Me.M_Tx.Margin = New System.Windows.Forms.Padding(2)
        Me.M_Tx.Name = "M_Tx"
        Me.M_Tx.ReadOnly = True
        Me.M_Tx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_Tx.Size = New System.Drawing.Size(308, 42)
        Me.M_Tx.TabIndex = 3
        Me.M_Tx.Text = "0.00"
        Me.M_Tx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font(My.Resources.DimashqFontName1478, 11.0!)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(313, 1)
        Me.Label5.Margin = New System.Windows.Forms.Padding(1)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(98, 44)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "المبلغ المطلوب سداده"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TlpHom
        '
        Me.TlpHom.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TlpHom.ColumnCount = 1
        Me.TlpHom.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TlpHom.Controls.Add(Me.TableLayoutPanel13, 0, 0)
        Me.TlpHom.Controls.Add(Me.TlpNav, 0, 2)
        Me.TlpHom.Controls.Add(Me.TableLayoutPanel1, 0, 1)
        Me.TlpHom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TlpHom.Location = New System.Drawing.Point(0, 0)
        Me.TlpHom.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TlpHom.Name = "TlpHom"
        Me.TlpHom.RowCount = 3
        Me.TlpHom.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TlpHom.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TlpHom.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 53.0!))
        Me.TlpHom.Size = New System.Drawing.Size(418, 396)
        Me.TlpHom.TabIndex = 4
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TableLayoutPanel13.ColumnCount = 4
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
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
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(418, 32)
        Me.TableLayoutPanel13.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font(My.Resources.DimashqFontName1478, 12.0!)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(102, 3)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(86, 26)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "رقــم الدفعة:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SndNoTx
        '
        Me.SndNoTx.BackColor = System.Drawing.Color.White
        Me.SndNoTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SndNoTx.Font = New System.Drawing.Font(My.Resources.TahomaFontName91566, 12.0!, System.Drawing.FontStyle.Bold)
        Me.SndNoTx.ForeColor = System.Drawing.Color.Red
        Me.SndNoTx.Location = New System.Drawing.Point(5, 1)
        Me.SndNoTx.Margin = New System.Windows.Forms.Padding(1, 1, 5, 1)
        Me.SndNoTx.Multiline = True
        Me.SndNoTx.Name = "SndNoTx"
        Me.SndNoTx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SndNoTx.Size = New System.Drawing.Size(94, 30)
        Me.SndNoTx.TabIndex = 201
        Me.SndNoTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = Global.App.ImageAssets.ImageResources.BitmapResource35()
        Me.PictureBox1.Location = New System.Drawing.Point(389, 0)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(29, 32)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'titlForm
        '
        Me.titlForm.Font = New System.Drawing.Font(My.Resources.DimashqFontName1478, 12.0!, System.Drawing.FontStyle.Bold)
        Me.titlForm.Location = New System.Drawing.Point(192, 0)
        Me.titlForm.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.titlForm.Name = "titlForm"
        Me.titlForm.Size = New System.Drawing.Size(195, 32)
        Me.titlForm.TabIndex = 0
        Me.titlForm.Text = "سند تسديد"
        Me.titlForm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TlpNav
        '
        Me.TlpNav.ColumnCount = 5
        Me.TlpNav.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TlpNav.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TlpNav.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TlpNav.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TlpNav.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TlpNav.Controls.Add(Me.OK_Button, 1, 0)
        Me.TlpNav.Controls.Add(Me.Cancel_Button, 3, 0)
        Me.TlpNav.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TlpNav.Location = New System.Drawing.Point(2, 346)
        Me.TlpNav.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TlpNav.Name = "TlpNav"
        Me.TlpNav.RowCount = 1
        Me.TlpNav.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TlpNav.Size = New System.Drawing.Size(414, 47)
        Me.TlpNav.TabIndex = 6
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel5, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel4, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PnlSdad, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Not_Tx, 0, 6)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 35)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 7
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(412, 305)
        Me.TableLayoutPanel1.TabIndex = 6
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 2
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.M_Tx, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label5, 0, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(0, 62)
        Me.TableLayoutPanel5.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(412, 46)
        Me.TableLayoutPanel5.TabIndex = 4
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.P_Tx, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label6, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 108)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(412, 46)
        Me.TableLayoutPanel4.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font(My.Resources.DimashqFontName1478, 12.0!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(348, 203)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 22)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "الملاحظات"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.B_Tx, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.M_La, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 154)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(412, 46)
        Me.TableLayoutPanel2.TabIndex = 6
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 5
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.Controls.Add(Me.PayTypCb, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label7, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.DatDP, 4, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label2, 3, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(1, 1)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(1)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(410, 28)
        Me.TableLayoutPanel3.TabIndex = 2
        '
        'PayTypCb
        '
        Me.PayTypCb.BackColor = System.Drawing.Color.MistyRose
        Me.PayTypCb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PayTypCb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PayTypCb.FormattingEnabled = True
        Me.PayTypCb.Items.AddRange(New Object() {"", "بنكــى (حـــوالة)", "نــقــدًا", "شــيك صــرف", "شيك ضمان"})
        Me.PayTypCb.Location = New System.Drawing.Point(206, 0)
        Me.PayTypCb.Margin = New System.Windows.Forms.Padding(0)
        Me.PayTypCb.Name = "PayTypCb"
        Me.PayTypCb.Size = New System.Drawing.Size(108, 27)
        Me.PayTypCb.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.MistyRose
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font(My.Resources.DimashqFontName1478, 10.0!)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(314, 0)
        Me.Label7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 28)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "طريقة الدفع"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DatDP
        '
        Me.DatDP.CalendarFont = New System.Drawing.Font(My.Resources.TahomaFontName46152, 14.0!, System.Drawing.FontStyle.Bold)
        Me.DatDP.CustomFormat = "dd/MM/yyyy"
        Me.DatDP.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DatDP.Location = New System.Drawing.Point(1, 1)
        Me.DatDP.Margin = New System.Windows.Forms.Padding(1)
        Me.DatDP.Name = "DatDP"
        Me.DatDP.Size = New System.Drawing.Size(123, 26)
        Me.DatDP.TabIndex = 5
        Me.DatDP.Value = New Date(2022, 3, 5, 0, 0, 0, 0)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font(My.Resources.DimashqFontName1478, 12.0!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(127, 3)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 22)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "التاريخ"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PnlSdad
        '
        Me.PnlSdad.BackColor = System.Drawing.Color.MistyRose
        Me.PnlSdad.Controls.Add(Me.BankTx)
        Me.PnlSdad.Controls.Add(Me.Label8)
        Me.PnlSdad.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlSdad.Location = New System.Drawing.Point(0, 30)
        Me.PnlSdad.Margin = New System.Windows.Forms.Padding(0)
        Me.PnlSdad.Name = "PnlSdad"
        Me.PnlSdad.Size = New System.Drawing.Size(412, 32)
        Me.PnlSdad.TabIndex = 3
        Me.PnlSdad.Visible = False
        '
        'BankTx
        '
        Me.BankTx.BackColor = System.Drawing.Color.White
        Me.BankTx.Font = New System.Drawing.Font(My.Resources.TahomaFontName1676, 12.0!, System.Drawing.FontStyle.Bold)
        Me.BankTx.ForeColor = System.Drawing.Color.Black
        Me.BankTx.Location = New System.Drawing.Point(2, 3)
        Me.BankTx.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BankTx.Name = "BankTx"
        Me.BankTx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BankTx.Size = New System.Drawing.Size(309, 27)
        Me.BankTx.TabIndex = 3
        Me.BankTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font(My.Resources.DimashqFontName1478, 10.0!)
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(313, 3)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(102, 26)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "اسم المصدر"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Not_Tx
        '
        Me.Not_Tx.BackColor = System.Drawing.Color.White
        Me.Not_Tx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Not_Tx.Font = New System.Drawing.Font(My.Resources.DimashqFontName1478, 12.0!)
        Me.Not_Tx.ForeColor = System.Drawing.Color.Black
        Me.Not_Tx.Location = New System.Drawing.Point(2, 231)
        Me.Not_Tx.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Not_Tx.Multiline = True
        Me.Not_Tx.Name = "Not_Tx"
        Me.Not_Tx.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Not_Tx.Size = New System.Drawing.Size(408, 71)
        Me.Not_Tx.TabIndex = 7
        Me.Not_Tx.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PaidWay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(418, 396)
        Me.Controls.Add(Me.TlpHom)
        Me.Font = New System.Drawing.Font(My.Resources.TahomaFontName46152, 12.0!, System.Drawing.FontStyle.Bold)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PaidWay"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "PaidWay"
        Me.TlpHom.ResumeLayout(False)
        Me.TableLayoutPanel13.ResumeLayout(False)
        Me.TableLayoutPanel13.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TlpNav.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.PnlSdad.ResumeLayout(False)
        Me.PnlSdad.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents B_Tx As Windows.Forms.TextBox
    Friend WithEvents M_Tx As Windows.Forms.TextBox
    Friend WithEvents P_Tx As Windows.Forms.TextBox
    Friend WithEvents Label5 As Windows.Forms.Label
    Friend WithEvents Label6 As Windows.Forms.Label
    Friend WithEvents M_La As Windows.Forms.Label
    Friend WithEvents TlpHom As Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel13 As Windows.Forms.TableLayoutPanel
    Friend WithEvents PictureBox1 As Windows.Forms.PictureBox
    Friend WithEvents titlForm As Windows.Forms.Label
    Friend WithEvents TlpNav As Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel1 As Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As Windows.Forms.Label
    Friend WithEvents Label2 As Windows.Forms.Label
    Friend WithEvents DatDP As Windows.Forms.DateTimePicker
    Friend WithEvents Not_Tx As Windows.Forms.TextBox
    Friend WithEvents Label3 As Windows.Forms.Label
    Friend WithEvents SndNoTx As Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel3 As Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel5 As Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel4 As Windows.Forms.TableLayoutPanel
    Friend WithEvents PayTypCb As Windows.Forms.ComboBox
    Friend WithEvents Label7 As Windows.Forms.Label
    Friend WithEvents PnlSdad As Windows.Forms.Panel
    Friend WithEvents BankTx As Windows.Forms.TextBox
    Friend WithEvents Label8 As Windows.Forms.Label
End Class
