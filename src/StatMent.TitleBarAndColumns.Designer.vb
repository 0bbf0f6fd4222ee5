Partial Class StatMent
    Inherits System.Windows.Forms.Form

    Friend WithEvents HomeLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButClose As System.Windows.Forms.Button
    Friend WithEvents ButMaximize As System.Windows.Forms.Button
    Friend WithEvents ButMinimize As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents BNew As System.Windows.Forms.Button
    Friend WithEvents titlForm As System.Windows.Forms.Label
    Friend WithEvents barTitl As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents ButNormal As System.Windows.Forms.Button
    Friend WithEvents CodeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BalanceColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReportDataSet As EjarPro.LeaseDataSet
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TableLayoutPanel17 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents FormDGV As System.Windows.Forms.DataGridView
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents BViow As System.Windows.Forms.Button
    Friend WithEvents GBox As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents BFind As System.Windows.Forms.Button
    Friend WithEvents PrintButton As System.Windows.Forms.Button
    Friend WithEvents ExportButton As System.Windows.Forms.Button
    Friend WithEvents TsnifTx As System.Windows.Forms.TextBox
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GridContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MenuNewItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuCloseItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BClos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabContextMenu As System.Windows.Forms.ContextMenuStrip
End Class
