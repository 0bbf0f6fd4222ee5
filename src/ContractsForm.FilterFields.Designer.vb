Partial Class ContractsForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents StartDatePicker As DateTimePicker
    Friend WithEvents RowContextMenu As ContextMenuStrip
    Friend WithEvents BDelt As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents ToolStripMenuItem8 As ToolStripMenuItem
    Friend WithEvents PrintMenuItem As ToolStripMenuItem
    Friend WithEvents BFind As Button
    Friend WithEvents BNew As Button
    Friend WithEvents GBox As GroupBox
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
    Friend WithEvents FormDataAdapter As OleDb.OleDbDataAdapter
    Friend WithEvents FilterCommand As OleDb.OleDbCommand
    Friend WithEvents UpdateCommand As OleDb.OleDbCommand
    Friend WithEvents InsertCommand As OleDb.OleDbCommand
    Friend WithEvents SearchCommand As OleDb.OleDbCommand
    Friend WithEvents TsnifTx As TextBox
    Friend WithEvents FilterContextMenu As ContextMenuStrip
    Friend WithEvents FirstMenuItem As ToolStripMenuItem
    Friend WithEvents SecondMenuItem As ToolStripMenuItem
    Friend WithEvents ThirdMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStr As ToolStripSeparator
    Friend WithEvents FourthMenuItem As ToolStripMenuItem
    Friend WithEvents FifthMenuItem As ToolStripMenuItem
    Friend WithEvents SixthMenuItem As ToolStripMenuItem
    Friend WithEvents TableLayoutPanel4 As TableLayoutPanel
    Friend WithEvents SecondNumberTextBox As TextBox
    Friend WithEvents FirstNumberTextBox As TextBox
    Friend WithEvents SecondActionButton As Button
    Friend WithEvents FourthActionButton As Button
    Friend WithEvents FifthActionButton As Button
End Class
