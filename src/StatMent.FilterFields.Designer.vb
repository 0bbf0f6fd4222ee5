Partial Class StatMent
    Inherits System.Windows.Forms.Form

    Friend WithEvents MenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStr As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuItemC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents DatePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DatePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents _tableAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents _command17 As System.Data.OleDb.OleDbCommand
    Friend WithEvents _command18 As System.Data.OleDb.OleDbCommand
    Friend WithEvents _command19 As System.Data.OleDb.OleDbCommand
    Friend WithEvents _command20 As System.Data.OleDb.OleDbCommand

    Friend WithEvents Label1 As Label
    Friend WithEvents TableLayoutPanel6 As TableLayoutPanel
    Friend WithEvents NamBros As Button
    Friend WithEvents TableLayoutPanel4 As TableLayoutPanel
    Friend WithEvents AqrBros As Button
    Friend WithEvents NameLabel As Label
    Friend WithEvents Moqabl As DataGridViewTextBoxColumn
    Friend WithEvents PricEgar As DataGridViewTextBoxColumn
    Friend WithEvents Debt As DataGridViewTextBoxColumn
    Friend WithEvents Credt As DataGridViewTextBoxColumn
    Friend WithEvents IdColumn As DataGridViewTextBoxColumn
    Friend WithEvents StrID As DataGridViewTextBoxColumn
    Friend WithEvents BalanceCheckBox As CheckBox
    Friend WithEvents _printContextMenu As ContextMenuStrip
    Friend WithEvents PrintMenuItem1 As ToolStripMenuItem
    Friend WithEvents PrintMenuItem2 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents TableLayoutPanel5 As TableLayoutPanel
    Friend WithEvents contLb As Label
    Friend WithEvents contV As Label
    Friend WithEvents AkdLabel As Label
    Friend WithEvents AkdValue As Label
    Friend WithEvents KbdLabel As Label
    Friend WithEvents SrfLabel As Label
    Friend WithEvents KbdValue As Label
    Friend WithEvents SrfValue As Label
    Friend WithEvents BalanceLabel As Label

    Private Function GetBindingSource() As System.Windows.Forms.BindingSource
        Return BindingSource
    End Function
    Private Sub SetBindingSource(ByVal value As System.Windows.Forms.BindingSource)
        BindingSource = value
    End Sub
    Private Function GetDataAdapter() As System.Data.OleDb.OleDbDataAdapter
        Return _tableAdapter
    End Function
    Private Sub SetDataAdapter(ByVal value As System.Data.OleDb.OleDbDataAdapter)
        _tableAdapter = value
    End Sub
    Private Function GetCommand1() As System.Data.OleDb.OleDbCommand
        Return _command17
    End Function
    Private Sub SetCommand1(ByVal value As System.Data.OleDb.OleDbCommand)
        _command17 = value
    End Sub
    Private Function GetCommand2() As System.Data.OleDb.OleDbCommand
        Return _command18
    End Function
    Private Sub SetCommand2(ByVal value As System.Data.OleDb.OleDbCommand)
        _command18 = value
    End Sub
    Private Function GetCommand3() As System.Data.OleDb.OleDbCommand
        Return _command19
    End Function
    Private Sub SetCommand3(ByVal value As System.Data.OleDb.OleDbCommand)
        _command19 = value
    End Sub
    Private Function GetCommand4() As System.Data.OleDb.OleDbCommand
        Return _command20
    End Function
    Private Sub SetCommand4(ByVal value As System.Data.OleDb.OleDbCommand)
        _command20 = value
    End Sub
    Private Function GetGridContextMenu() As ContextMenuStrip
        Return GridContextMenu
    End Function
    Private Sub SetGridContextMenu(ByVal value As ContextMenuStrip)
        GridContextMenu = value
    End Sub
    Private Function GetTabContextMenu() As ContextMenuStrip
        Return TabContextMenu
    End Function
    Private Sub SetTabContextMenu(ByVal value As ContextMenuStrip)
        TabContextMenu = value
    End Sub
    Private Function GetContextMenu() As ContextMenuStrip
        Return _printContextMenu
    End Function
    Private Sub SetContextMenu(ByVal value As ContextMenuStrip)
        _printContextMenu = value
    End Sub
    Private Function GetHelpTips() As ToolTip
        Return ToolTip1
    End Function
    Private Sub SetHelpTips(ByVal value As ToolTip)
        ToolTip1 = value
    End Sub
End Class
