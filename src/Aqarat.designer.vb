Partial Class Aqarat
    Inherits System.Windows.Forms.Form

    Friend WithEvents TlpHom As TableLayoutPanel
    Friend WithEvents ButClose As Button
    Friend WithEvents ButMaximize As Button
    Friend WithEvents ButMinimize As Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents BNew As Button
    Friend WithEvents titlForm As Label
    Friend WithEvents barTitl As TableLayoutPanel
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Panel6 As Panel
    Friend WithEvents ButNormal As Button
    Friend WithEvents ColumnSerial As DataGridViewTextBoxColumn
    Friend WithEvents No As DataGridViewTextBoxColumn
    Friend WithEvents ColumnOwner As DataGridViewTextBoxColumn
    Friend WithEvents ColumnArea As DataGridViewTextBoxColumn
    Friend WithEvents ColumnPrice As DataGridViewTextBoxColumn
    Friend WithEvents ColumnDate As DataGridViewTextBoxColumn
    Friend WithEvents ColumnStatus As DataGridViewTextBoxColumn
    Friend WithEvents ColumnAddress As DataGridViewTextBoxColumn
    Friend WithEvents ColumnType As DataGridViewTextBoxColumn
    Friend WithEvents AqrDataSet As LeaseDataSet
    Friend WithEvents Panel1 As Panel
    Friend WithEvents ItemBindings As BindingSource
    Friend WithEvents HomTbl As TableLayoutPanel
    Friend WithEvents AqarDGV As DataGridView
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents BViow As Button
    Friend WithEvents GBox As GroupBox
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents BFind As Button
    Friend WithEvents BPrnt As Button
    Friend WithEvents ButtonFive As Button
    Friend WithEvents ButtonThree As Button
    Friend WithEvents TsnifTx As TextBox
    Friend WithEvents ButtonTwo As Button
    Friend WithEvents NamTx As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents RowMenu As ContextMenuStrip
    Friend WithEvents ExportMenuItem As ToolStripMenuItem
    Friend WithEvents ReportMenuItem As ToolStripMenuItem
End Class
