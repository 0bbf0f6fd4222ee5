Partial Class DofatEgr
    Inherits System.Windows.Forms.Form

    Friend WithEvents DofatDP As DateTimePicker
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents SadadF As ToolStripMenuItem
    Friend WithEvents SadadP As ToolStripMenuItem
    Friend WithEvents WSUP As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents ToolStripMenuItem8 As ToolStripMenuItem
    Friend WithEvents SandK As ToolStripMenuItem
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents GBox As GroupBox
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents ConfirmButton As Button
    Friend WithEvents AddButton As Button
    Friend WithEvents EditButton As Button
    Friend WithEvents TsnifTx As TextBox
    Friend WithEvents PrintButton As Button
    Friend WithEvents NameTextBox As TextBox
    Friend WithEvents TableLayoutPanel4 As TableLayoutPanel
    Friend WithEvents Mont2 As TextBox
    Friend WithEvents Mont1 As TextBox
    Friend WithEvents BFind As Button
    Friend WithEvents NumberTextBox As TextBox
    Friend WithEvents DeleteButton As Button
    Friend WithEvents BViow As Button
    Friend WithEvents ContextMenuStrip2 As ContextMenuStrip
    Friend WithEvents ExportMenuItem As ToolStripMenuItem
    Friend WithEvents ImportMenuItem As ToolStripMenuItem
    Friend WithEvents BackupMenuItem As ToolStripMenuItem
    Friend WithEvents RestoreMenuItem As ToolStripMenuItem
    Friend WithEvents HelpMenuItem As ToolStripMenuItem
    Friend WithEvents AboutMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStr As ToolStripSeparator
    Friend WithEvents CloseMenuItem As ToolStripMenuItem
    Friend WithEvents DataCheckBox As CheckBox
    Friend WithEvents Bill As ToolStripMenuItem
    Friend WithEvents BSms As ToolStripMenuItem
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Bsum As Button
    Friend WithEvents Panel3 As Panel
    Friend WithEvents DofatDataGrid As DataGridView
    Friend WithEvents FlowPanel As FlowLayoutPanel
End Class
