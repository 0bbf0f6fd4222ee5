Partial Class DofatEgr
    Inherits System.Windows.Forms.Form

    Friend WithEvents MainLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButClose As System.Windows.Forms.Button
    Friend WithEvents ButMaximize As System.Windows.Forms.Button
    Friend WithEvents ButMinimize As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents titlForm As System.Windows.Forms.Label
    Friend WithEvents barTitl As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents ButNormal As System.Windows.Forms.Button
    Friend WithEvents DataColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumberColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FirstMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SecondMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThirdMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FourthMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FifthMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SixthMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BClos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GridContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ClientDataSet As EjarPro.LeaseDataSet
    Friend WithEvents ClientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents SelectCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents InsertCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents UpdateCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents DeleteCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents Panel1 As Panel
    Friend WithEvents TableLayoutPanel6 As TableLayoutPanel
    Friend WithEvents DofatDGV As DataGridView
End Class
