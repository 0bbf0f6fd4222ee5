Partial Class Aqarat
    Inherits System.Windows.Forms.Form

    Friend WithEvents MenuItem14 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents BClos As ToolStripMenuItem
    Friend WithEvents FilterContextMenu As ContextMenuStrip
    Friend WithEvents MenuItem1 As ToolStripMenuItem
    Friend WithEvents MenuItem2 As ToolStripMenuItem
    Friend WithEvents MenuItem3 As ToolStripMenuItem
    Friend WithEvents MenuItem4 As ToolStripMenuItem
    Friend WithEvents MenuItem5 As ToolStripMenuItem
    Friend WithEvents MenuItem6 As ToolStripMenuItem
    Friend WithEvents ToolStr As ToolStripSeparator
    Friend WithEvents MenuItemC As ToolStripMenuItem
    Friend WithEvents NotsTx As TextBox
    Friend WithEvents FormDataAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents SelectCommand As OleDb.OleDbCommand
    Friend WithEvents SecondCommand As OleDb.OleDbCommand
    Friend WithEvents ThirdCommand As OleDb.OleDbCommand
    Friend WithEvents FourthCommand As OleDb.OleDbCommand
    Friend WithEvents Button4 As Button
    Friend WithEvents AdresTx As TextBox
    Friend WithEvents MenuItemB As ToolStripMenuItem
    Friend WithEvents MenuItemB1 As ToolStripMenuItem
    Friend WithEvents MenuItemS As ToolStripMenuItem
    Friend WithEvents MenuItemS1 As ToolStripMenuItem
    Friend WithEvents TypeComboBox As ComboBox
    Friend WithEvents FlowPanel As FlowLayoutPanel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents ButBack As Button
    Friend WithEvents PrintContextMenu As ContextMenuStrip
    Friend WithEvents PrintMenuItem1 As ToolStripMenuItem
    Friend WithEvents PrintMenuItem2 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents ViewContextMenu As ContextMenuStrip
    Friend WithEvents Bvew As ToolStripMenuItem
    Friend WithEvents MenuItemD As ToolStripMenuItem
    Friend WithEvents WSUP As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As ToolStripSeparator
    Friend WithEvents ToolStripMenuItem8 As ToolStripMenuItem
    Friend WithEvents ID As DataGridViewTextBoxColumn
End Class
