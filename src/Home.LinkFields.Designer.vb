Partial Class Home
    Inherits System.Windows.Forms.Form

    Friend WithEvents TbqLinkLabel As LinkLabel
    Friend WithEvents ManagerLinkFirst As LinkLabel
    Friend WithEvents ManagerLinkSecond As LinkLabel
    Friend WithEvents Label28 As Label
    Friend WithEvents MontT As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents MontP As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Montb As Label
    Friend WithEvents Panel9 As Panel
    Friend WithEvents ButBack As Button
    Friend WithEvents PrintButton As Button
    Friend WithEvents _yearContextMenu As ContextMenuStrip
    Friend WithEvents YearT1 As ToolStripMenuItem
    Friend WithEvents YearT2 As ToolStripMenuItem
    Friend WithEvents YearT3 As ToolStripMenuItem
    Friend WithEvents YearT4 As ToolStripMenuItem
    Friend WithEvents YearT5 As ToolStripMenuItem
    Friend WithEvents _sortContextMenu As ContextMenuStrip
    Friend WithEvents sortid As ToolStripMenuItem
    Friend WithEvents sortid2 As ToolStripMenuItem
    Friend WithEvents AqarNamALabel As Label
    Friend WithEvents _customerContextMenu As ContextMenuStrip
    Friend WithEvents TMserch As ToolStripMenuItem
    Friend WithEvents TMadd As ToolStripMenuItem
    Friend WithEvents TMDetlis As ToolStripMenuItem
    Friend WithEvents Bank As DataGridViewTextBoxColumn
    Friend WithEvents PayTyp As DataGridViewTextBoxColumn
    Friend WithEvents DofatNo As DataGridViewTextBoxColumn
    Friend WithEvents Monte As DataGridViewTextBoxColumn
    Friend WithEvents FromMonthColumn As DataGridViewTextBoxColumn
    Friend WithEvents ServiceFeeColumn As DataGridViewTextBoxColumn
    Friend WithEvents ToDateTextColumn As DataGridViewTextBoxColumn
    Friend WithEvents SecondNumberColumn As DataGridViewTextBoxColumn
    Friend WithEvents SecondDateTextColumn As DataGridViewTextBoxColumn
    Friend WithEvents IdColumn As DataGridViewTextBoxColumn
    Friend WithEvents OwnerIdColumn As DataGridViewTextBoxColumn
    Friend WithEvents Paid As DataGridViewTextBoxColumn
    Friend WithEvents BalanceColumn As DataGridViewTextBoxColumn
    Friend WithEvents DueDateColumn As DataGridViewTextBoxColumn
    Friend WithEvents FromDateColumn As DataGridViewTextBoxColumn
    Friend WithEvents ToDateColumn As DataGridViewTextBoxColumn
    Friend WithEvents Nots As DataGridViewTextBoxColumn
End Class
