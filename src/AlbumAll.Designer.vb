<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AlbumAll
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AlbumAll))
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BrosNam = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.RecordsGrid = New System.Windows.Forms.DataGridView()
        Me.FormBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AppDataSet = New EjarPro.LeaseDataSet()
        Me.LstBx_Cont = New System.Windows.Forms.Label()
        Me.EditPanel = New System.Windows.Forms.Panel()
        Me.AqarIdLabel = New System.Windows.Forms.Label()
        Me.PicFileTx = New System.Windows.Forms.Label()
        Me.Bros = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NamFileTx = New System.Windows.Forms.TextBox()
        Me.IdLabel = New System.Windows.Forms.Label()
        Me.Add_New = New System.Windows.Forms.Label()
        Me.CustIDTx = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TableNameBox = New System.Windows.Forms.TextBox()
        Me.SelectCommand = New System.Data.OleDb.OleDbCommand()
        Me.InsertCommand = New System.Data.OleDb.OleDbCommand()
        Me.UpdateCommand = New System.Data.OleDb.OleDbCommand()
        Me.DeleteCommand = New System.Data.OleDb.OleDbCommand()
        Me.DataAdapter = New System.Data.OleDb.OleDbDataAdapter()
        Me.TolBtn = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BNew = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.EditButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BDelt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitButton = New System.Windows.Forms.ToolStripButton()
        Me.OpenFileImg = New System.Windows.Forms.OpenFileDialog()
        Me.NamFileDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PicFile = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.RecordsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AppDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EditPanel.SuspendLayout()
        CType(Me.TolBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TolBtn.SuspendLayout()
        Me.SuspendLayout()
        '
        'BrosNam
        '
        Me.BrosNam.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BrosNam.Enabled = False
        Me.BrosNam.Location = New System.Drawing.Point(471, 33)
        Me.BrosNam.Margin = New System.Windows.Forms.Padding(4)
        Me.BrosNam.Name = "BrosNam"
        Me.BrosNam.ReadOnly = True
        Me.BrosNam.Size = New System.Drawing.Size(13, 19)
        Me.BrosNam.TabIndex = 2
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.RecordsGrid, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.LstBx_Cont, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.EditPanel, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 51)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(4)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(664, 560)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'RecordsGrid
        '
        Me.RecordsGrid.AllowUserToAddRows = False
        Me.RecordsGrid.AllowUserToDeleteRows = False
        Me.RecordsGrid.AutoGenerateColumns = False
        Me.RecordsGrid.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.RecordsGrid.BackgroundColor = System.Drawing.Color.White
        Me.RecordsGrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RecordsGrid.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.RecordsGrid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tajawal Regular", 10.0!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.RecordsGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.RecordsGrid.ColumnHeadersHeight = 30
        Me.RecordsGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.RecordsGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NamFileDataGridViewTextBoxColumn, Me.PicFile})
        Me.RecordsGrid.DataSource = Me.FormBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tajawal Regular", 10.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.RecordsGrid.DefaultCellStyle = DataGridViewCellStyle2
        Me.RecordsGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RecordsGrid.EnableHeadersVisualStyles = False
        Me.RecordsGrid.GridColor = System.Drawing.Color.Gainsboro
        Me.RecordsGrid.Location = New System.Drawing.Point(5, 81)
        Me.RecordsGrid.Margin = New System.Windows.Forms.Padding(4)
        Me.RecordsGrid.Name = "DGV"
        Me.RecordsGrid.ReadOnly = True
        Me.RecordsGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.RecordsGrid.RowHeadersVisible = False
        Me.RecordsGrid.RowTemplate.Height = 30
        Me.RecordsGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.RecordsGrid.Size = New System.Drawing.Size(654, 440)
        Me.RecordsGrid.TabIndex = 1
        '
        'FormBindingSource
        '
        Me.FormBindingSource.DataMember = Me.AppDataSet.Album.TableName
        Me.FormBindingSource.DataSource = Me.AppDataSet
        Me.FormBindingSource.Sort = ""
        '
        'AppDataSet
        '
        Me.AppDataSet.DataSetName = "AQR_DS"
        Me.AppDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LstBx_Cont
        '
        Me.LstBx_Cont.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LstBx_Cont.Font = New System.Drawing.Font("Tajawal Regular", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LstBx_Cont.Location = New System.Drawing.Point(5, 526)
        Me.LstBx_Cont.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LstBx_Cont.Name = "LstBx_Cont"
        Me.LstBx_Cont.Size = New System.Drawing.Size(654, 33)
        Me.LstBx_Cont.TabIndex = 0
        Me.LstBx_Cont.Text = "عدد المرفقات "
        Me.LstBx_Cont.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EditPanel
        '
        Me.EditPanel.Controls.Add(Me.AqarIdLabel)
        Me.EditPanel.Controls.Add(Me.PicFileTx)
        Me.EditPanel.Controls.Add(Me.Bros)
        Me.EditPanel.Controls.Add(Me.Label2)
        Me.EditPanel.Controls.Add(Me.NamFileTx)
        Me.EditPanel.Controls.Add(Me.IdLabel)
        Me.EditPanel.Controls.Add(Me.Add_New)
        Me.EditPanel.Controls.Add(Me.CustIDTx)
        Me.EditPanel.Controls.Add(Me.Label3)
        Me.EditPanel.Controls.Add(Me.Label1)
        Me.EditPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EditPanel.Location = New System.Drawing.Point(5, 5)
        Me.EditPanel.Margin = New System.Windows.Forms.Padding(4)
        Me.EditPanel.Name = "Pnl_edt"
        Me.EditPanel.Size = New System.Drawing.Size(654, 67)
        Me.EditPanel.TabIndex = 0
        '
        'AqarIdLabel
        '
        Me.AqarIdLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AqarIdLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBindingSource, "AqarID", True))
        Me.AqarIdLabel.Font = New System.Drawing.Font("Tajawal Regular", 12.0!)
        Me.AqarIdLabel.ForeColor = System.Drawing.Color.Maroon
        Me.AqarIdLabel.Location = New System.Drawing.Point(430, 7)
        Me.AqarIdLabel.Name = "AqarIDTx"
        Me.AqarIdLabel.Size = New System.Drawing.Size(126, 26)
        Me.AqarIdLabel.TabIndex = 24
        Me.AqarIdLabel.Text = "Label12"
        Me.AqarIdLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PicFileTx
        '
        Me.PicFileTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicFileTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBindingSource, "PicFile", True))
        Me.PicFileTx.Font = New System.Drawing.Font("Tajawal Regular", 12.0!)
        Me.PicFileTx.ForeColor = System.Drawing.Color.DimGray
        Me.PicFileTx.Location = New System.Drawing.Point(39, 37)
        Me.PicFileTx.Name = "PicFileTx"
        Me.PicFileTx.Size = New System.Drawing.Size(517, 26)
        Me.PicFileTx.TabIndex = 5
        Me.PicFileTx.Text = "مسار الصورة على الخادم"
        Me.PicFileTx.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Bros
        '
        Me.Bros.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Bros.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bros.Font = New System.Drawing.Font("Tajawal Regular", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Bros.Image = Global.App.ImageAssets.ImageResources.Bros
        Me.Bros.Location = New System.Drawing.Point(4, 37)
        Me.Bros.Margin = New System.Windows.Forms.Padding(4)
        Me.Bros.Name = "Bros"
        Me.Bros.Size = New System.Drawing.Size(32, 26)
        Me.Bros.TabIndex = 6
        Me.Bros.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(345, 11)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 19)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "وصف اللقطة"
        '
        'NamFileTx
        '
        Me.NamFileTx.BackColor = System.Drawing.Color.White
        Me.NamFileTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBindingSource, "NamFile", True))
        Me.NamFileTx.Location = New System.Drawing.Point(4, 7)
        Me.NamFileTx.Margin = New System.Windows.Forms.Padding(4)
        Me.NamFileTx.Name = "NamFileTx"
        Me.NamFileTx.Size = New System.Drawing.Size(338, 26)
        Me.NamFileTx.TabIndex = 3
        '
        'IdLabel
        '
        Me.IdLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBindingSource, "ID", True))
        Me.IdLabel.Location = New System.Drawing.Point(87, 48)
        Me.IdLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.IdLabel.Name = "IDTx"
        Me.IdLabel.Size = New System.Drawing.Size(7, 7)
        Me.IdLabel.TabIndex = 23
        Me.IdLabel.Text = "Label12"
        '
        'Add_New
        '
        Me.Add_New.Location = New System.Drawing.Point(87, 48)
        Me.Add_New.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Add_New.Name = "Add_New"
        Me.Add_New.Size = New System.Drawing.Size(7, 7)
        Me.Add_New.TabIndex = 23
        Me.Add_New.Text = "Label12"
        '
        'CustIDTx
        '
        Me.CustIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBindingSource, "CustID", True))
        Me.CustIDTx.Location = New System.Drawing.Point(87, 48)
        Me.CustIDTx.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CustIDTx.Name = "CustIDTx"
        Me.CustIDTx.Size = New System.Drawing.Size(7, 7)
        Me.CustIDTx.TabIndex = 23
        Me.CustIDTx.Text = "Label12"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(556, 41)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 19)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "مسار الصورة"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(556, 10)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "اسم الصورة"
        '
        'TableNameBox
        '
        Me.TableNameBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TableNameBox.Enabled = False
        Me.TableNameBox.Location = New System.Drawing.Point(471, 33)
        Me.TableNameBox.Margin = New System.Windows.Forms.Padding(4)
        Me.TableNameBox.Name = "TblNam"
        Me.TableNameBox.ReadOnly = True
        Me.TableNameBox.Size = New System.Drawing.Size(13, 19)
        Me.TableNameBox.TabIndex = 4
        '
        'DataAdapter
        '
        Me.DataAdapter.DeleteCommand = Me.DeleteCommand
        Me.DataAdapter.InsertCommand = Me.InsertCommand
        Me.DataAdapter.SelectCommand = Me.SelectCommand
        Me.DataAdapter.UpdateCommand = Me.UpdateCommand
        '
        'TolBtn
        '
        Me.TolBtn.AddNewItem = Nothing
        Me.TolBtn.AutoSize = False
        Me.TolBtn.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TolBtn.CountItem = Nothing
        Me.TolBtn.DeleteItem = Nothing
        Me.TolBtn.Font = New System.Drawing.Font("Tajawal Regular", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TolBtn.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.TolBtn.ImageScalingSize = New System.Drawing.Size(10, 10)
        Me.TolBtn.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BNew, Me.ToolStripSeparator1, Me.SaveButton, Me.ToolStripSeparator2, Me.EditButton, Me.ToolStripSeparator3, Me.BDelt, Me.ToolStripSeparator4, Me.ExitButton})
        Me.TolBtn.Location = New System.Drawing.Point(0, 0)
        Me.TolBtn.MoveFirstItem = Nothing
        Me.TolBtn.MoveLastItem = Nothing
        Me.TolBtn.MoveNextItem = Nothing
        Me.TolBtn.MovePreviousItem = Nothing
        Me.TolBtn.Name = "TolBtn"
        Me.TolBtn.PositionItem = Nothing
        Me.TolBtn.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.TolBtn.Size = New System.Drawing.Size(664, 51)
        Me.TolBtn.TabIndex = 1
        Me.TolBtn.TabStop = True
        Me.TolBtn.Text = "BindingNavigator1"
        '
        'BNew
        '
        Me.BNew.ForeColor = System.Drawing.Color.White
        Me.BNew.Image = CType(resources.GetObject("BNew.Image"), System.Drawing.Image)
        Me.BNew.Name = "BNew"
        Me.BNew.RightToLeftAutoMirrorImage = True
        Me.BNew.Size = New System.Drawing.Size(78, 48)
        Me.BNew.Text = "جديد (F2)"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 51)
        '
        'SaveButton
        '
        Me.SaveButton.ForeColor = System.Drawing.Color.White
        Me.SaveButton.Image = DirectCast(resources.GetObject("BSav.Image"), System.Drawing.Image)
        Me.SaveButton.Name = "BSav"
        Me.SaveButton.Size = New System.Drawing.Size(76, 48)
        Me.SaveButton.Text = "حفظ (F5)"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 51)
        '
        'EditButton
        '
        Me.EditButton.ForeColor = System.Drawing.Color.White
        Me.EditButton.Image = CType(resources.GetObject("BEdt.Image"), System.Drawing.Image)
        Me.EditButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EditButton.Name = "BEdt"
        Me.EditButton.Size = New System.Drawing.Size(85, 48)
        Me.EditButton.Text = "تعديل (F3)"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 51)
        '
        'BDelt
        '
        Me.BDelt.ForeColor = System.Drawing.Color.White
        Me.BDelt.Image = CType(resources.GetObject("BDelt.Image"), System.Drawing.Image)
        Me.BDelt.Name = "BDelt"
        Me.BDelt.RightToLeftAutoMirrorImage = True
        Me.BDelt.Size = New System.Drawing.Size(79, 48)
        Me.BDelt.Text = "مسح (F8)"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 51)
        '
        'ExitButton
        '
        Me.ExitButton.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ExitButton.ForeColor = System.Drawing.Color.White
        Me.ExitButton.Image = CType(resources.GetObject("BExt.Image"), System.Drawing.Image)
        Me.ExitButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ExitButton.Name = "BExt"
        Me.ExitButton.Size = New System.Drawing.Size(87, 48)
        Me.ExitButton.Text = "الغاء (ESC)"
        '
        'OpenFileImg
        '
        Me.OpenFileImg.FileName = "Open file"
        '
        'NamFileDataGridViewTextBoxColumn
        '
        Me.NamFileDataGridViewTextBoxColumn.DataPropertyName = "NamFile"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.NamFileDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.NamFileDataGridViewTextBoxColumn.HeaderText = "وصف اللقطة"
        Me.NamFileDataGridViewTextBoxColumn.Name = "NamFileDataGridViewTextBoxColumn"
        Me.NamFileDataGridViewTextBoxColumn.ReadOnly = True
        Me.NamFileDataGridViewTextBoxColumn.Width = 220
        '
        'PicFile
        '
        Me.PicFile.DataPropertyName = "PicFile"
        Me.PicFile.HeaderText = "اسم الصورة"
        Me.PicFile.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.PicFile.Name = "PicFile"
        Me.PicFile.ReadOnly = True
        Me.PicFile.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PicFile.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.PicFile.Width = 360
        '
        'AlbumAll
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(664, 611)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.TolBtn)
        Me.Controls.Add(Me.TableNameBox)
        Me.Controls.Add(Me.BrosNam)
        Me.Font = New System.Drawing.Font("Tajawal Regular", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AlbumAll"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "مرفقات الطلب"
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.RecordsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AppDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EditPanel.ResumeLayout(False)
        Me.EditPanel.PerformLayout()
        CType(Me.TolBtn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TolBtn.ResumeLayout(False)
        Me.TolBtn.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents LstBx_Cont As Label
    Friend WithEvents TableNameBox As TextBox
    Friend WithEvents BrosNam As TextBox
    Friend WithEvents RecordsGrid As DataGridView
    Friend WithEvents AppDataSet As LeaseDataSet
    Friend WithEvents FormBindingSource As BindingSource
    Friend WithEvents SelectCommand As OleDb.OleDbCommand
    Friend WithEvents InsertCommand As OleDb.OleDbCommand
    Friend WithEvents UpdateCommand As OleDb.OleDbCommand
    Friend WithEvents DeleteCommand As OleDb.OleDbCommand
    Friend WithEvents DataAdapter As OleDb.OleDbDataAdapter
    Friend WithEvents TolBtn As BindingNavigator
    Friend WithEvents BNew As ToolStripButton
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents SaveButton As ToolStripButton
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents EditButton As ToolStripButton
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents BDelt As ToolStripButton
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents ExitButton As ToolStripButton
    Friend WithEvents EditPanel As Panel
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents NamFileTx As TextBox
    Friend WithEvents CustIDTx As Label
    Friend WithEvents Add_New As Label
    Private WithEvents Bros As Button
    Friend WithEvents OpenFileImg As OpenFileDialog
    Friend WithEvents IdLabel As Label
    Friend WithEvents PicCountColumn As DataGridViewTextBoxColumn
    Friend WithEvents PicFileTx As Label
    Friend WithEvents AqarIdLabel As Label
    Friend WithEvents NamFileDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PicFile As DataGridViewLinkColumn
End Class
