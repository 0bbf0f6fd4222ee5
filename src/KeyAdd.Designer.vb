<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class KeyAdd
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
        Me.Som_PricLabel = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.EmilTx = New System.Windows.Forms.TextBox()
        Me.FormBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.AQR_DS = New EjarPro.LeaseDataSet()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PassWrdTx = New System.Windows.Forms.TextBox()
        Me.IdLabel = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ActvPasCB = New System.Windows.Forms.CheckBox()
        Me.NO_Button = New System.Windows.Forms.Button()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.FormTA = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbCommand17 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand18 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand19 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand20 = New System.Data.OleDb.OleDbCommand()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormBS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AQR_DS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Som_PricLabel
        '
        Me.Som_PricLabel.AutoSize = True
        Me.Som_PricLabel.Location = New System.Drawing.Point(346, 53)
        Me.Som_PricLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Som_PricLabel.Name = "Som_PricLabel"
        Me.Som_PricLabel.Size = New System.Drawing.Size(82, 19)
        Me.Som_PricLabel.TabIndex = 75
        Me.Som_PricLabel.Text = "كلـمة المرور"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(4)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(475, 97)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.PictureBox2)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Controls.Add(Me.EmilTx)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.PassWrdTx)
        Me.Panel2.Controls.Add(Me.Som_PricLabel)
        Me.Panel2.Controls.Add(Me.IdLabel)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(4, 4)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(467, 89)
        Me.Panel2.TabIndex = 1
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.App.ImageAssets.ImageResources.BitmapResource71()
        Me.PictureBox2.Location = New System.Drawing.Point(311, 17)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(32, 23)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 80
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.App.ImageAssets.ImageResources.Lock_30px()
        Me.PictureBox1.Location = New System.Drawing.Point(311, 50)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(31, 23)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 80
        Me.PictureBox1.TabStop = False
        '
        'EmilTx
        '
        Me.EmilTx.BackColor = System.Drawing.Color.White
        Me.EmilTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "Acc_AliasE", True))
        Me.EmilTx.Location = New System.Drawing.Point(8, 16)
        Me.EmilTx.Margin = New System.Windows.Forms.Padding(4)
        Me.EmilTx.Name = "EmilTx"
        Me.EmilTx.Size = New System.Drawing.Size(336, 26)
        Me.EmilTx.TabIndex = 3
        Me.EmilTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FormBS
        '
        Me.FormBS.DataMember = Me.AQR_DS.Company.TableName
        Me.FormBS.DataSource = Me.AQR_DS
        '
        'AQR_DS
        '
        Me.AQR_DS.DataSetName = "AQR_DS"
        Me.AQR_DS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(347, 20)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(108, 19)
        Me.Label1.TabIndex = 75
        Me.Label1.Text = "العنوان البريدي"
        '
        'PassWrdTx
        '
        Me.PassWrdTx.BackColor = System.Drawing.Color.White
        Me.PassWrdTx.Location = New System.Drawing.Point(7, 49)
        Me.PassWrdTx.Margin = New System.Windows.Forms.Padding(4)
        Me.PassWrdTx.Name = "PassWrdTx"
        Me.PassWrdTx.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PassWrdTx.Size = New System.Drawing.Size(336, 26)
        Me.PassWrdTx.TabIndex = 3
        Me.PassWrdTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PassWrdTx.UseSystemPasswordChar = True
        '
        'IdLabel
        '
        Me.IdLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "Acc_ID", True))
        Me.IdLabel.ForeColor = System.Drawing.Color.White
        Me.IdLabel.Location = New System.Drawing.Point(333, 31)
        Me.IdLabel.Name = "IDTx"
        Me.IdLabel.Size = New System.Drawing.Size(0, 0)
        Me.IdLabel.TabIndex = 81
        Me.IdLabel.Text = "0"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ActvPasCB)
        Me.Panel1.Controls.Add(Me.NO_Button)
        Me.Panel1.Controls.Add(Me.OK_Button)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 97)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(475, 48)
        Me.Panel1.TabIndex = 1
        '
        'ActvPasCB
        '
        Me.ActvPasCB.AutoSize = True
        Me.ActvPasCB.Location = New System.Drawing.Point(13, 14)
        Me.ActvPasCB.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ActvPasCB.Name = "ActvPasCB"
        Me.ActvPasCB.Size = New System.Drawing.Size(146, 23)
        Me.ActvPasCB.TabIndex = 169
        Me.ActvPasCB.Text = "اضافة الى كلمات السر"
        Me.ActvPasCB.UseVisualStyleBackColor = False
        '
        'NO_Button
        '
        Me.NO_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NO_Button.BackColor = System.Drawing.SystemColors.HotTrack
        Me.NO_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NO_Button.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.NO_Button.ForeColor = System.Drawing.Color.White
        Me.NO_Button.Location = New System.Drawing.Point(255, 8)
        Me.NO_Button.Margin = New System.Windows.Forms.Padding(4)
        Me.NO_Button.Name = "NO_Button"
        Me.NO_Button.Size = New System.Drawing.Size(90, 35)
        Me.NO_Button.TabIndex = 8
        Me.NO_Button.Text = "&الغاء"
        Me.NO_Button.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.NO_Button.UseVisualStyleBackColor = False
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.OK_Button.AutoSize = True
        Me.OK_Button.BackColor = System.Drawing.SystemColors.HotTrack
        Me.OK_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OK_Button.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.OK_Button.ForeColor = System.Drawing.Color.White
        Me.OK_Button.Image = Global.App.ImageAssets.ImageResources.BitmapResource59()
        Me.OK_Button.Location = New System.Drawing.Point(367, 8)
        Me.OK_Button.Margin = New System.Windows.Forms.Padding(30, 3, 3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(89, 33)
        Me.OK_Button.TabIndex = 3
        Me.OK_Button.Text = "&حفظ"
        Me.OK_Button.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OK_Button.UseVisualStyleBackColor = False
        '
        'FormTA
        '
        Me.FormTA.DeleteCommand = Me.OleDbCommand17
        Me.FormTA.InsertCommand = Me.OleDbCommand18
        Me.FormTA.SelectCommand = Me.OleDbCommand19
        Me.FormTA.UpdateCommand = Me.OleDbCommand20
        '
        'KeyAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(475, 145)
        Me.ControlBox = False
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "KeyAdd"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "انشاء كلمة سر جديدة"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormBS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AQR_DS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PassWrdTx As System.Windows.Forms.TextBox
    Private WithEvents NO_Button As System.Windows.Forms.Button
    Friend WithEvents Som_PricLabel As System.Windows.Forms.Label
    Friend WithEvents AQR_DS As EjarPro.LeaseDataSet
    Friend WithEvents FormBS As System.Windows.Forms.BindingSource
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents EmilTx As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ActvPasCB As System.Windows.Forms.CheckBox
    Friend WithEvents IdLabel As System.Windows.Forms.Label
    Friend WithEvents FormTA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbCommand17 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand18 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand19 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand20 As System.Data.OleDb.OleDbCommand
End Class
