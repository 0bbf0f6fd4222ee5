Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents StartDatePicker As DateTimePicker
    Friend WithEvents GridMenu As ContextMenuStrip
    Friend WithEvents BEdit As ToolStripMenuItem
    Friend WithEvents BDelt As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents ToolStripMenuItem8 As ToolStripMenuItem
    Friend WithEvents PrintMenuItem As ToolStripMenuItem
    Friend WithEvents BFind As Button
    Friend WithEvents BNew As Button
    Friend WithEvents GBox As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents EndDatePicker As DateTimePicker
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents NotTx As TextBox
    Friend WithEvents NameTextBox As TextBox
    Friend WithEvents Mont2 As TextBox
    Friend WithEvents Mont1 As TextBox
    Friend WithEvents DateCheckBox As CheckBox
    Friend WithEvents PrintButton As Button
    Friend WithEvents BViow As Button
    Friend WithEvents TsnifTx As TextBox
    Friend WithEvents TextMenu As ContextMenuStrip
    Friend WithEvents MenuItemOne As ToolStripMenuItem
    Friend WithEvents MenuItemTwo As ToolStripMenuItem
    Friend WithEvents MenuItemThree As ToolStripMenuItem
    Friend WithEvents ToolStr As ToolStripSeparator
    Friend WithEvents MenuItemFour As ToolStripMenuItem
    Friend WithEvents MenuItemFive As ToolStripMenuItem
    Friend WithEvents MenuItemSix As ToolStripMenuItem
    Friend WithEvents TableLayoutPanel4 As TableLayoutPanel
    Friend WithEvents NumberTextBoxTwo As TextBox
    Friend WithEvents NumberTextBoxOne As TextBox
    Friend WithEvents SecondButton As Button
    Friend WithEvents FourthButton As Button
    Friend WithEvents FifthButton As Button
    Friend WithEvents FirstButton As Button
    Friend WithEvents ThirdButton As Button
    Friend WithEvents CustomMenuItem As ToolStripMenuItem
    Friend WithEvents Adapter As OleDb.OleDbDataAdapter
    Friend WithEvents Command As OleDb.OleDbCommand
    Friend WithEvents SummaryCommand As OleDb.OleDbCommand
    Friend WithEvents ExportCommand As OleDb.OleDbCommand
    Friend WithEvents TotalCommand As OleDb.OleDbCommand

    Private Function GetDataBindingSource() As System.Windows.Forms.BindingSource
        Return DataBindingSource
    End Function
    Private Function GetRowContextMenu() As ContextMenuStrip
        Return RowContextMenu
    End Function
End Class
