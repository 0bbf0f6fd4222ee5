<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ptchsiting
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
        Me.components = New System.ComponentModel.Container()
        Me.TypBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.TypDS = New LeaseDataSet()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.TypTA = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.DatabasePathTextBox = New System.Windows.Forms.TextBox()
        Me.BrosDB = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        CType(Me.TypBS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TypDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TypBS
        '
        Me.TypBS.DataMember = "Ptchsitings"
        Me.TypBS.DataSource = Me.TypDS
        '
        'TypDS
        '
        Me.TypDS.DataSetName = "AQR_DS"
        Me.TypDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.OK_Button.AutoSize = True
        Me.OK_Button.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.OK_Button.Font = New System.Drawing.Font("Dubai Medium", 10.0!, System.Drawing.FontStyle.Bold)
        Me.OK_Button.ForeColor = System.Drawing.Color.White
        Me.OK_Button.Image = Global.App.ImageAssets.ImageResources.BitmapResource59()
        Me.OK_Button.Location = New System.Drawing.Point(7, 95)
        Me.OK_Button.Margin = New System.Windows.Forms.Padding(30, 3, 3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(140, 48)
        Me.OK_Button.TabIndex = 10
        Me.OK_Button.Text = "حفظ"
        Me.OK_Button.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OK_Button.UseVisualStyleBackColor = False
        '
        'TypTA
        '
        Me.TypTA.InsertCommand = Me.OleDbCommand2
        Me.TypTA.SelectCommand = Me.OleDbCommand3
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox8.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupBox8.Font = New System.Drawing.Font("Dubai Medium", 9.0!)
        Me.GroupBox8.Location = New System.Drawing.Point(4, 13)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox8.Size = New System.Drawing.Size(490, 77)
        Me.GroupBox8.TabIndex = 169
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "مسار ملف البيانات *"
        '
        'DatabasePathTextBox
        '
        Me.DatabasePathTextBox.BackColor = System.Drawing.Color.White
        Me.DatabasePathTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DatabasePathTextBox.Font = New System.Drawing.Font("Dubai Medium", 10.0!)
        Me.DatabasePathTextBox.Location = New System.Drawing.Point(48, 2)
        Me.DatabasePathTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.DatabasePathTextBox.MaxLength = 1000
        Me.DatabasePathTextBox.Multiline = True
        Me.DatabasePathTextBox.Name = "DBPtchTx"
        Me.DatabasePathTextBox.ReadOnly = True
        Me.DatabasePathTextBox.Size = New System.Drawing.Size(434, 43)
        Me.DatabasePathTextBox.TabIndex = 2
        Me.DatabasePathTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BrosDB
        '
        Me.BrosDB.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BrosDB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BrosDB.Font = New System.Drawing.Font("Dubai", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BrosDB.ForeColor = System.Drawing.Color.White
        Me.BrosDB.Image = Global.App.ImageAssets.ImageResources.BitmapResource65()
        Me.BrosDB.Location = New System.Drawing.Point(2, 2)
        Me.BrosDB.Margin = New System.Windows.Forms.Padding(2)
        Me.BrosDB.Name = "BrosDB"
        Me.BrosDB.Size = New System.Drawing.Size(42, 43)
        Me.BrosDB.TabIndex = 3
        Me.BrosDB.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 90.70248!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.297521!))
        Me.TableLayoutPanel1.Controls.Add(Me.DatabasePathTextBox, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BrosDB, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 26)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(484, 47)
        Me.TableLayoutPanel1.TabIndex = 4
        '
        'Ptchsiting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 25.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(498, 147)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.OK_Button)
        Me.Font = New System.Drawing.Font("Dubai Medium", 10.0!)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Ptchsiting"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "مسار الملف"
        CType(Me.TypBS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TypDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TypDS As LeaseDataSet
    Friend WithEvents TypBS As BindingSource
    Friend WithEvents OK_Button As Button
    Friend WithEvents TypTA As OleDb.OleDbDataAdapter
    Friend WithEvents OleDbCommand2 As OleDb.OleDbCommand
    Friend WithEvents OleDbCommand3 As OleDb.OleDbCommand
    Friend WithEvents GroupBox8 As GroupBox
    Friend WithEvents DatabasePathTextBox As TextBox
    Friend WithEvents BrosDB As Button
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
End Class
