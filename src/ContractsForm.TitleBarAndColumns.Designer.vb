Partial Class ContractsForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents HomeLayoutPanel As TableLayoutPanel
    Friend WithEvents ButClose As Button
    Friend WithEvents ButMaximize As Button
    Friend WithEvents ButMinimize As Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents titlForm As Label
    Friend WithEvents barTitl As TableLayoutPanel
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Panel6 As Panel
    Friend WithEvents ButNormal As Button
    Friend WithEvents IdColumn As DataGridViewTextBoxColumn
    Friend WithEvents NumberColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents NameColumn As DataGridViewTextBoxColumn
    Friend WithEvents ClassificationNameColumn As DataGridViewTextBoxColumn
    Friend WithEvents UnitNameColumn As DataGridViewTextBoxColumn
    Friend WithEvents UnitQuantityColumn As DataGridViewTextBoxColumn
    Friend WithEvents CostPriceColumn As DataGridViewTextBoxColumn
    Friend WithEvents SierAlbayColumn As DataGridViewTextBoxColumn
    Friend WithEvents StatusColumn As DataGridViewTextBoxColumn
    Friend WithEvents FileMenuItem As ToolStripMenuItem
    Friend WithEvents FilePrintMenuItem As ToolStripMenuItem
    Friend WithEvents ViewMenuItem As ToolStripMenuItem
    Friend WithEvents HelpMenuItem As ToolStripMenuItem
    Friend WithEvents AboutMenuItem As ToolStripMenuItem
    Friend WithEvents SearchMenuItem As ToolStripMenuItem
    Friend WithEvents SearchAllMenuItem As ToolStripMenuItem
    Friend WithEvents SettingsMenuItem As ToolStripMenuItem
    Friend WithEvents SettingsAdvancedMenuItem As ToolStripMenuItem
    Friend WithEvents LogoutMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents BClos As ToolStripMenuItem
    Friend WithEvents OptionsContextMenu As ContextMenuStrip
    Friend WithEvents ReportData As LeaseDataSet
    Friend WithEvents FormBindingSource As BindingSource
    Friend WithEvents Panel1 As Panel
    Friend WithEvents TableLayoutPanel6 As TableLayoutPanel
    Friend WithEvents DofatDGV As DataGridView
    Friend WithEvents TableLayoutPanel11 As TableLayoutPanel
End Class
