<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CustBros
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
            Global.App.Persistence.SharedState.DoNothing()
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.BrosNam = New System.Windows.Forms.TextBox()
        Me.BrosDataBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.LstBx_Cont = New System.Windows.Forms.Label()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Serch_Tx = New System.Windows.Forms.TextBox()
        Me.Labl = New System.Windows.Forms.Label()
        Me.BٍSort = New System.Windows.Forms.Button()
        Me.ResultsList = New System.Windows.Forms.ListBox()
        Me.SQlTxt = New System.Windows.Forms.TextBox()
        Me.TableNameBox = New System.Windows.Forms.TextBox()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.BrosDataTblA = New System.Data.OleDb.OleDbDataAdapter()
        Me.BrosNo = New System.Windows.Forms.TextBox()
        Me.BrosData_DS = New EjarPro.LeaseDataSet()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.BrosDataBS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.BrosData_DS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 44.62366!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.37634!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 131.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 124.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 485)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(439, 40)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'Cancel_Button
        '
        Me.Cancel_Button.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Cancel_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cancel_Button.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Cancel_Button.ForeColor = System.Drawing.Color.White
        Me.Cancel_Button.Image = Global.App.ImageAssets.ImageResources.BitmapResource15()
        Me.Cancel_Button.Location = New System.Drawing.Point(128, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(125, 34)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "إلغاء الأمر"
        Me.Cancel_Button.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Cancel_Button.UseVisualStyleBackColor = False
        '
        'OK_Button
        '
        Me.OK_Button.BackColor = System.Drawing.SystemColors.HotTrack
        Me.OK_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OK_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OK_Button.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.OK_Button.ForeColor = System.Drawing.Color.White
        Me.OK_Button.Image = Global.App.ImageAssets.ImageResources.BitmapResource59()
        Me.OK_Button.Location = New System.Drawing.Point(259, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(95, 34)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "اخـتيـار"
        Me.OK_Button.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.OK_Button.UseVisualStyleBackColor = False
        '
        'BrosNam
        '
        Me.BrosNam.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BrosNam.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BrosDataBS, "BrosNam", True))
        Me.BrosNam.Enabled = False
        Me.BrosNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!)
        Me.BrosNam.Location = New System.Drawing.Point(15, 51)
        Me.BrosNam.Margin = New System.Windows.Forms.Padding(4)
        Me.BrosNam.Name = "BrosNam"
        Me.BrosNam.ReadOnly = True
        Me.BrosNam.Size = New System.Drawing.Size(28, 10)
        Me.BrosNam.TabIndex = 2
        '
        'BrosDataBS
        '
        Me.BrosDataBS.AllowNew = False
        Me.BrosDataBS.DataMember = ResourceStrings.StringTable.GetString(308)
        Me.BrosDataBS.DataSource = Me.BrosData_DS
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.LstBx_Cont, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel3, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ResultsList, 0, 1)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(7, 5)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(4)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.705358!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 91.29464!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(426, 476)
        Me.TableLayoutPanel2.TabIndex = 2
        '
        'LstBx_Cont
        '
        Me.LstBx_Cont.AutoSize = True
        Me.LstBx_Cont.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LstBx_Cont.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LstBx_Cont.Location = New System.Drawing.Point(5, 449)
        Me.LstBx_Cont.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LstBx_Cont.Name = "LstBx_Cont"
        Me.LstBx_Cont.Size = New System.Drawing.Size(416, 26)
        Me.LstBx_Cont.TabIndex = 0
        Me.LstBx_Cont.Text = "عدد المكاتب"
        Me.LstBx_Cont.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.Controls.Add(Me.Serch_Tx, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Labl, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.BٍSort, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(5, 5)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(4)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(416, 30)
        Me.TableLayoutPanel3.TabIndex = 1
        '
        'Serch_Tx
        '
        Me.Serch_Tx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Serch_Tx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Serch_Tx.Location = New System.Drawing.Point(2, 2)
        Me.Serch_Tx.Margin = New System.Windows.Forms.Padding(2)
        Me.Serch_Tx.Name = "Serch_Tx"
        Me.Serch_Tx.Size = New System.Drawing.Size(314, 26)
        Me.Serch_Tx.TabIndex = 1
        '
        'Labl
        '
        Me.Labl.AutoSize = True
        Me.Labl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Labl.ForeColor = System.Drawing.Color.Blue
        Me.Labl.Location = New System.Drawing.Point(320, 4)
        Me.Labl.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Labl.Name = "Labl"
        Me.Labl.Size = New System.Drawing.Size(74, 22)
        Me.Labl.TabIndex = 7
        Me.Labl.Text = "بحث سريع"
        Me.Labl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BٍSort
        '
        Me.BٍSort.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BٍSort.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BٍSort.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BٍSort.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BٍSort.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BٍSort.Image = Global.App.ImageAssets.ImageResources.BitmapResource72()
        Me.BٍSort.Location = New System.Drawing.Point(396, 0)
        Me.BٍSort.Margin = New System.Windows.Forms.Padding(0)
        Me.BٍSort.Name = "BٍSort"
        Me.BٍSort.Size = New System.Drawing.Size(20, 30)
        Me.BٍSort.TabIndex = 8
        Me.BٍSort.UseVisualStyleBackColor = False
        '
        'ResultsList
        '
        Me.ResultsList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ResultsList.DataSource = Me.BrosDataBS
        Me.ResultsList.DisplayMember = "BrosNam"
        Me.ResultsList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ResultsList.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.ResultsList.FormattingEnabled = True
        Me.ResultsList.ItemHeight = 19
        Me.ResultsList.Location = New System.Drawing.Point(5, 44)
        Me.ResultsList.Margin = New System.Windows.Forms.Padding(4)
        Me.ResultsList.Name = "LstBx"
        Me.ResultsList.Size = New System.Drawing.Size(416, 400)
        Me.ResultsList.TabIndex = 2
        Me.ResultsList.ValueMember = "BrosNo"
        '
        'SQlTxt
        '
        Me.SQlTxt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SQlTxt.Enabled = False
        Me.SQlTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!)
        Me.SQlTxt.Location = New System.Drawing.Point(15, 51)
        Me.SQlTxt.Margin = New System.Windows.Forms.Padding(4)
        Me.SQlTxt.Name = "SQlTxt"
        Me.SQlTxt.ReadOnly = True
        Me.SQlTxt.Size = New System.Drawing.Size(28, 10)
        Me.SQlTxt.TabIndex = 3
        '
        'TableNameBox
        '
        Me.TableNameBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TableNameBox.Enabled = False
        Me.TableNameBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!)
        Me.TableNameBox.Location = New System.Drawing.Point(15, 51)
        Me.TableNameBox.Margin = New System.Windows.Forms.Padding(4)
        Me.TableNameBox.Name = "TblNam"
        Me.TableNameBox.ReadOnly = True
        Me.TableNameBox.Size = New System.Drawing.Size(28, 10)
        Me.TableNameBox.TabIndex = 4
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT BrosNo, BrosNam, BrosUb FROM BrosDataTbl"
        Me.OleDbSelectCommand1.UpdatedRowSource = System.Data.UpdateRowSource.None
        '
        'BrosDataTblA
        '
        Me.BrosDataTblA.AcceptChangesDuringFill = False
        Me.BrosDataTblA.FillLoadOption = System.Data.LoadOption.OverwriteChanges
        Me.BrosDataTblA.SelectCommand = Me.OleDbSelectCommand1
        Me.BrosDataTblA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "BrosDataTbl", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("BrosNo", "BrosNo"), New System.Data.Common.DataColumnMapping("BrosNam", "BrosNam"), New System.Data.Common.DataColumnMapping("BrosUb", "BrosUb")})})
        '
        'BrosNo
        '
        Me.BrosNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BrosNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BrosDataBS, "BrosNo", True))
        Me.BrosNo.Enabled = False
        Me.BrosNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!)
        Me.BrosNo.Location = New System.Drawing.Point(15, 51)
        Me.BrosNo.Margin = New System.Windows.Forms.Padding(4)
        Me.BrosNo.Name = "BrosNo"
        Me.BrosNo.ReadOnly = True
        Me.BrosNo.Size = New System.Drawing.Size(28, 10)
        Me.BrosNo.TabIndex = 5
        '
        'BrosData_DS
        '
        Me.BrosData_DS.DataSetName = "AQR_DS"
        Me.BrosData_DS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CustBros
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(439, 525)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.BrosNo)
        Me.Controls.Add(Me.TableNameBox)
        Me.Controls.Add(Me.SQlTxt)
        Me.Controls.Add(Me.BrosNam)
        Me.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CustBros"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "اسم المكتب"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.BrosDataBS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        CType(Me.BrosData_DS, System.ComponentModel.ISupportInitialize).EndInit()
        ' Mono's BindingSource refuses a sort until the dataset's and its own EndInit have bound its list.
        Me.BrosDataBS.Sort = "BrosNam"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Cancel_Button As Button
    Friend WithEvents OK_Button As Button
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents LstBx_Cont As Label
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents Serch_Tx As TextBox
    Friend WithEvents ResultsList As ListBox
    Friend WithEvents SQlTxt As TextBox
    Friend WithEvents TableNameBox As TextBox
    Friend WithEvents BrosNam As TextBox
    Friend WithEvents BrosDataBS As BindingSource
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents BrosDataTblA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents BrosNo As TextBox
    Friend WithEvents Labl As Label
    Friend WithEvents BٍSort As Button
    Friend WithEvents BrosData_DS As LeaseDataSet
End Class
