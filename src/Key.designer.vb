<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Key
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Fashl = New System.Windows.Forms.Label()
        Me.PassWrdTx = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.NO_Button = New System.Windows.Forms.Button()
        Me.RestPassBt = New System.Windows.Forms.LinkLabel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Dim label3 As System.Windows.Forms.Label
        label3 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'label3
        '
        label3.AutoSize = True
        label3.Location = New System.Drawing.Point(347, 33)
        label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        label3.Name = "Label3"
        label3.Size = New System.Drawing.Size(82, 19)
        label3.TabIndex = 75
        label3.Text = "كلمه السر:"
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
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(445, 97)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Controls.Add(Me.Fashl)
        Me.Panel2.Controls.Add(Me.PassWrdTx)
        Me.Panel2.Controls.Add(label3)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(4, 4)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(437, 89)
        Me.Panel2.TabIndex = 1
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(Global.App.ImageAssets.ImageResources.LoGo(), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(312, 30)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(31, 23)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 80
        Me.PictureBox1.TabStop = False
        '
        'Fashl
        '
        Me.Fashl.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Fashl.Font = New System.Drawing.Font("SST Arabic", 9.0!)
        Me.Fashl.ForeColor = System.Drawing.Color.Blue
        Me.Fashl.Location = New System.Drawing.Point(0, 59)
        Me.Fashl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Fashl.Name = "Fashl"
        Me.Fashl.Size = New System.Drawing.Size(435, 28)
        Me.Fashl.TabIndex = 77
        Me.Fashl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PassWrdTx
        '
        Me.PassWrdTx.BackColor = System.Drawing.Color.White
        Me.PassWrdTx.Location = New System.Drawing.Point(8, 29)
        Me.PassWrdTx.Margin = New System.Windows.Forms.Padding(4)
        Me.PassWrdTx.Name = "PassWrdTx"
        Me.PassWrdTx.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PassWrdTx.Size = New System.Drawing.Size(336, 26)
        Me.PassWrdTx.TabIndex = 3
        Me.PassWrdTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PassWrdTx.UseSystemPasswordChar = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.NO_Button)
        Me.Panel1.Controls.Add(Me.RestPassBt)
        Me.Panel1.Controls.Add(Me.OK_Button)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 97)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(445, 48)
        Me.Panel1.TabIndex = 1
        '
        'NO_Button
        '
        Me.NO_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NO_Button.BackColor = System.Drawing.SystemColors.HotTrack
        Me.NO_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NO_Button.Font = New System.Drawing.Font("SST Arabic", 10.0!, System.Drawing.FontStyle.Bold)
        Me.NO_Button.ForeColor = System.Drawing.Color.White
        Me.NO_Button.Location = New System.Drawing.Point(240, 8)
        Me.NO_Button.Margin = New System.Windows.Forms.Padding(4)
        Me.NO_Button.Name = "NO_Button"
        Me.NO_Button.Size = New System.Drawing.Size(90, 35)
        Me.NO_Button.TabIndex = 8
        Me.NO_Button.Text = "إلغاء الامر"
        Me.NO_Button.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.NO_Button.UseVisualStyleBackColor = False
        '
        'RestPassBt
        '
        Me.RestPassBt.AutoSize = True
        Me.RestPassBt.Location = New System.Drawing.Point(7, 15)
        Me.RestPassBt.Margin = New System.Windows.Forms.Padding(7)
        Me.RestPassBt.Name = "RestPassBt"
        Me.RestPassBt.Size = New System.Drawing.Size(114, 19)
        Me.RestPassBt.TabIndex = 7
        Me.RestPassBt.TabStop = True
        Me.RestPassBt.Text = "نسيت كلمه السر؟"
        Me.RestPassBt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.OK_Button.AutoSize = True
        Me.OK_Button.BackColor = System.Drawing.SystemColors.HotTrack
        Me.OK_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OK_Button.Font = New System.Drawing.Font("SST Arabic", 10.0!)
        Me.OK_Button.ForeColor = System.Drawing.Color.White
        Me.OK_Button.Image = CType(Global.App.ImageAssets.ImageResources.BitmapResource59(), System.Drawing.Image)
        Me.OK_Button.Location = New System.Drawing.Point(352, 8)
        Me.OK_Button.Margin = New System.Windows.Forms.Padding(30, 3, 3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(89, 33)
        Me.OK_Button.TabIndex = 3
        Me.OK_Button.Text = "حفظ"
        Me.OK_Button.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OK_Button.UseVisualStyleBackColor = False
        '
        'Key
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(445, 145)
        Me.ControlBox = False
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("SST Arabic", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "Key"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Fashl As System.Windows.Forms.Label
    Friend WithEvents PassWrdTx As System.Windows.Forms.TextBox
    Friend WithEvents RestPassBt As System.Windows.Forms.LinkLabel
    Private WithEvents NO_Button As System.Windows.Forms.Button

End Class
