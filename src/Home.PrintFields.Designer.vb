Partial Class Home
    Inherits System.Windows.Forms.Form

    Friend WithEvents MenuItemTen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemFive As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemOne2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViowRowLbl As System.Windows.Forms.ToolStripLabel
    Friend WithEvents SandK As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AqrDataSet As EjarPro.LeaseDataSet
    Friend WithEvents PrintContextMenu As ContextMenuStrip
    Friend WithEvents PrintAddMenuItem As ToolStripMenuItem
    Friend WithEvents PrntDitls As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents ToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents Panel6 As Panel
    Friend WithEvents IdATLabel As Label
    Friend WithEvents IdMTLabel As Label
    Friend WithEvents Find_7 As ToolStripMenuItem
    Friend WithEvents Label12 As Label
    Friend WithEvents AdresTx As TextBox
    Friend WithEvents CBrepet As CheckBox
    Friend WithEvents Label13 As Label
    Friend WithEvents TypeComboBox As ComboBox
    Friend WithEvents SelectionGroupBox As Panel
    Friend WithEvents NotSelTx As TextBox
    Friend WithEvents AmelNamLb As Label
    Friend WithEvents Panel8 As Panel
    Friend WithEvents WsfTextBox As TextBox
    Friend WithEvents HrkaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Bill As ToolStripMenuItem
    Friend WithEvents SendNumberLabel As Label
    Friend WithEvents SendDateLabel As Label
    Friend WithEvents BSms As ToolStripMenuItem
    Friend WithEvents Panel2 As Panel
    Friend WithEvents IdLabel As Label
    Friend WithEvents DateToLabel As Label
    Friend WithEvents DateManualLabel As Label
    Friend WithEvents ToolStripSeparator6 As ToolStripSeparator
    Friend WithEvents CustomMsContextMenu As ContextMenuStrip
    Friend WithEvents SearchMenuItem As ToolStripMenuItem
    Friend WithEvents DetailMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As ToolStripSeparator
    Friend WithEvents ToolStripMenuItem5 As ToolStripMenuItem
    Friend WithEvents Panel7 As Panel
    Friend WithEvents ResultsGrid As DataGridView
    Friend WithEvents SearchPanel As Panel
    Friend WithEvents Label4 As Label
End Class
