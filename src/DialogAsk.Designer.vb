<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class DialogAsk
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
        Me.ImagMsg = New System.Windows.Forms.PictureBox()
        Me.MessageText = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.NO_Button = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.ImagMsg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.ImagMsg, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.MessageText, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(4)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(368, 75)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'ImagMsg
        '
        Me.ImagMsg.BackColor = System.Drawing.Color.White
        Me.ImagMsg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ImagMsg.Image = App.ImageAssets.ImageResources.BitmapResource07()
        Me.ImagMsg.Location = New System.Drawing.Point(0, 0)
        Me.ImagMsg.Margin = New System.Windows.Forms.Padding(0)
        Me.ImagMsg.Name = "ImagMsg"
        Me.ImagMsg.Size = New System.Drawing.Size(60, 75)
        Me.ImagMsg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.ImagMsg.TabIndex = 13
        Me.ImagMsg.TabStop = False
        '
        'MessageText
        '
        Me.MessageText.BackColor = System.Drawing.Color.White
        Me.MessageText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MessageText.Location = New System.Drawing.Point(60, 0)
        Me.MessageText.Margin = New System.Windows.Forms.Padding(0)
        Me.MessageText.Name = "TxtMsg"
        Me.MessageText.Size = New System.Drawing.Size(308, 75)
        Me.MessageText.TabIndex = 14
        Me.MessageText.Text = "هل انت متأكد من رغبتك في تنفيذ هذا الاجراء؟"
        Me.MessageText.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.OK_Button)
        Me.Panel1.Controls.Add(Me.NO_Button)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 75)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(368, 45)
        Me.Panel1.TabIndex = 1
        '
        'CheckBox1
        '
        Me.CheckBox1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(32, 13)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(142, 23)
        Me.CheckBox1.TabIndex = 5
        Me.CheckBox1.Text = "اكمل هذا الاجراء"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.OK_Button.AutoSize = True
        Me.OK_Button.BackColor = System.Drawing.SystemColors.HotTrack
        Me.OK_Button.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OK_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OK_Button.Font = New System.Drawing.Font("Calibri Light", 10.0!)
        Me.OK_Button.ForeColor = System.Drawing.Color.White
        Me.OK_Button.Image = App.ImageAssets.ImageResources.BitmapResource59()
        Me.OK_Button.Location = New System.Drawing.Point(269, 7)
        Me.OK_Button.Margin = New System.Windows.Forms.Padding(30, 3, 3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(69, 33)
        Me.OK_Button.TabIndex = 3
        Me.OK_Button.Text = "&نعم"
        Me.OK_Button.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OK_Button.UseVisualStyleBackColor = False
        '
        'NO_Button
        '
        Me.NO_Button.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.NO_Button.AutoSize = True
        Me.NO_Button.BackColor = System.Drawing.SystemColors.HotTrack
        Me.NO_Button.DialogResult = System.Windows.Forms.DialogResult.No
        Me.NO_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NO_Button.Font = New System.Drawing.Font("Calibri Light", 10.0!)
        Me.NO_Button.ForeColor = System.Drawing.Color.White
        Me.NO_Button.Image = App.ImageAssets.ImageResources.BitmapResource56()
        Me.NO_Button.Location = New System.Drawing.Point(210, 7)
        Me.NO_Button.Name = "NO_Button"
        Me.NO_Button.Size = New System.Drawing.Size(54, 33)
        Me.NO_Button.TabIndex = 4
        Me.NO_Button.Text = "&كلا"
        Me.NO_Button.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.NO_Button.UseVisualStyleBackColor = False
        '
        'DialogAsk
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(368, 120)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Calibri Light", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "DialogAsk"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تأكيد استكمال الاجراء"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.ImagMsg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents ImagMsg As PictureBox
    Friend WithEvents MessageText As Label
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents OK_Button As Button
    Friend WithEvents NO_Button As Button
End Class
