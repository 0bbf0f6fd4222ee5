Partial Class AkdEgar
    Inherits System.Windows.Forms.Form

    Friend WithEvents FirstActionButton As Button
    Friend WithEvents BFind As Button
    Friend WithEvents PrintButton As Button
    Friend WithEvents TableLayoutPanel4 As TableLayoutPanel
    Friend WithEvents Mont2 As TextBox
    Friend WithEvents Mont1 As TextBox
    Friend WithEvents FourthActionButton As Button
    Friend WithEvents ThirdActionButton As Button
    Friend WithEvents TsnifTx As TextBox
    Friend WithEvents SecondActionButton As Button
    Friend WithEvents NameTextBox As TextBox
    Friend WithEvents CodeDatePicker As DateTimePicker
    Friend WithEvents Label1 As Label
    Friend WithEvents AMenu As ContextMenuStrip
    Friend WithEvents OpenMenuItem As ToolStripMenuItem
    Friend WithEvents SaveMenuItem As ToolStripMenuItem
    Friend WithEvents PrintMenuItem As ToolStripMenuItem
    Friend WithEvents ExportMenuItem As ToolStripMenuItem
    Friend WithEvents SearchMenuItem As ToolStripMenuItem
    Friend WithEvents HelpMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents BClos As ToolStripMenuItem
    Friend WithEvents JMenu As ContextMenuStrip
    Friend WithEvents EditMenuItem As ToolStripMenuItem
    Friend WithEvents DeleteMenuItem As ToolStripMenuItem
    Friend WithEvents RefreshMenuItem As ToolStripMenuItem
    Friend WithEvents ImportMenuItem As ToolStripMenuItem
    Friend WithEvents ExitMenuItem As ToolStripMenuItem
    Friend WithEvents SettingsMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStr As ToolStripSeparator
    Friend WithEvents CopyMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents ReportMenuItem As ToolStripMenuItem
    Friend WithEvents TSMAll As ToolStripMenuItem
    Friend WithEvents TypeComboBox As ComboBox
    Friend WithEvents ContractNumberColumn As DataGridViewTextBoxColumn
    Friend WithEvents TypeColumn As DataGridViewTextBoxColumn
    Friend WithEvents PropertyNameColumn As DataGridViewTextBoxColumn
    Friend WithEvents AmelNam As DataGridViewTextBoxColumn
    Friend WithEvents StartEgarTx As DataGridViewTextBoxColumn
End Class
