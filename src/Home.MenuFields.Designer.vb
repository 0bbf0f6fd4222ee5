Partial Class Home
    Inherits System.Windows.Forms.Form

    Friend WithEvents MenuItemOne As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemTwo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemThree As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemFour As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemFive2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeparatorMain As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Custm As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _renewContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ListMenuItemOne As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListMenuItemTwo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListMenuItemThree As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListMenuItemFour As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListMenuItemSix As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListMenuItemFive As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListMenuItemSeven As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListMenuItemEight As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListMenuItemNine As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListMenuItemTen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LstCustom As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _oleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents _deleteCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents _insertCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents _selectCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents _updateCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents _contractDofTableAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents _oleDbCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents _renewMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ReNew_Add As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReNew_Dlt As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TablConten As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ExitButton As System.Windows.Forms.Button
    Friend WithEvents BNew As System.Windows.Forms.Button
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents EditButton As System.Windows.Forms.Button
End Class
