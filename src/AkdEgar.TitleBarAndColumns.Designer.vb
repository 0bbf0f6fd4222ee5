Partial Class AkdEgar
    Inherits System.Windows.Forms.Form

    Friend WithEvents HomeLayoutPanel As TableLayoutPanel
    Friend WithEvents ButClose As Button
    Friend WithEvents ButMaximize As Button
    Friend WithEvents ButMinimize As Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents BNew As Button
    Friend WithEvents titlForm As Label
    Friend WithEvents barTitl As TableLayoutPanel
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Panel6 As Panel
    Friend WithEvents ButNormal As Button
    Friend WithEvents CodeColumn As DataGridViewTextBoxColumn
    Friend WithEvents NumberColumn As DataGridViewTextBoxColumn
    Friend WithEvents DateColumn As DataGridViewTextBoxColumn
    Friend WithEvents AmountColumn As DataGridViewTextBoxColumn
    Friend WithEvents StatusColumn As DataGridViewTextBoxColumn
    Friend WithEvents OwnerColumn As DataGridViewTextBoxColumn
    Friend WithEvents TenantColumn As DataGridViewTextBoxColumn
    Friend WithEvents UnitColumn As DataGridViewTextBoxColumn
    Friend WithEvents PriceColumn As DataGridViewTextBoxColumn
    Friend WithEvents ContractDataSet As LeaseDataSet
    Friend WithEvents Panel1 As Panel
    Friend WithEvents GridContextMenu As ContextMenuStrip
    Friend WithEvents WSUP As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents ToolStripMenuItem8 As ToolStripMenuItem
    Friend WithEvents ContractBindingSource As BindingSource
    Friend WithEvents ContractDataAdapter As OleDb.OleDbDataAdapter
    Friend WithEvents SelectCommand As OleDb.OleDbCommand
    Friend WithEvents InsertCommand As OleDb.OleDbCommand
    Friend WithEvents UpdateCommand As OleDb.OleDbCommand
    Friend WithEvents DeleteCommand As OleDb.OleDbCommand
    Friend WithEvents TableLayoutPanel17 As TableLayoutPanel
    Friend WithEvents AkodEgarDGV As DataGridView
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents BViow As Button
    Friend WithEvents GBox As GroupBox
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents DataCheckBox As CheckBox
    Friend WithEvents SearchBox As TextBox
End Class
