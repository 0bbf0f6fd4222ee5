Partial Class Home
    Inherits System.Windows.Forms.Form

    Friend WithEvents TlpHom As TableLayoutPanel
    Friend WithEvents ButClose As Button
    Friend WithEvents ButMaximize As Button
    Friend WithEvents ButMinimize As Button
    Friend WithEvents ButNormal As Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents TlpNav As TableLayoutPanel
    Friend WithEvents titlForm As Label
    Friend WithEvents TableLayoutPanel13 As TableLayoutPanel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents MainBindingSource As BindingSource
    Friend WithEvents PrimaryCommand As OleDb.OleDbCommand
    Friend WithEvents SecondaryCommand As OleDb.OleDbCommand
    Friend WithEvents TertiaryCommand As OleDb.OleDbCommand
    Friend WithEvents QuaternaryCommand As OleDb.OleDbCommand
    Friend WithEvents QuinaryCommand As OleDb.OleDbCommand
    Friend WithEvents ContextMenu As ContextMenuStrip
    Friend WithEvents Find_1 As ToolStripMenuItem
    Friend WithEvents Find_2 As ToolStripMenuItem
    Friend WithEvents Find_3 As ToolStripMenuItem
    Friend WithEvents Find_4 As ToolStripMenuItem
    Friend WithEvents Find_5 As ToolStripMenuItem
    Friend WithEvents Find_6 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents ToolStripMenuItem12 As ToolStripMenuItem
    Friend WithEvents MenuStrip As ContextMenuStrip
    Friend WithEvents SadadF As ToolStripMenuItem
    Friend WithEvents SadadP As ToolStripMenuItem
    Friend WithEvents WSUP As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents ToolStripMenuItem8 As ToolStripMenuItem
    Friend WithEvents SenderCommand As OleDb.OleDbCommand
    Friend WithEvents DetailBindingSource As BindingSource
    Friend WithEvents HelpHints As ToolTip
    Friend WithEvents RefreshCommand As OleDb.OleDbCommand
    Friend WithEvents RefreshTimer As Timer
    Friend WithEvents TrayMenu As ContextMenuStrip
    Friend WithEvents PrimaryMenuItem As ToolStripMenuItem
End Class
