' Declares the controls a Windows Forms window holds: data grid columns, three context menus with
' two menu items, a binding source, a label and combo box, and an OleDb data adapter with four
' commands. Alongside them it keeps per-form state for row selection, record counts, filter text
' and the control or text box currently targeted, plus one query helper object. Two user32
' functions are bound, one for mouse capture and one for window messaging.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    Friend WithEvents IDdgv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NamTasnif As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NamUnt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QtyUnt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CostPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SierAlbay As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AdnaSier As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CMOption As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents FormBS As System.Windows.Forms.BindingSource
    Friend WithEvents CM_Sadad As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Fltr As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents FormTA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbCommand17 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand18 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand19 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand20 As System.Data.OleDb.OleDbCommand
    Friend WithEvents BAdd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PayTypCb As System.Windows.Forms.ComboBox
    Friend WithEvents IdColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShipmentNoColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateTextColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PropertyNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mont As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nots As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DocumentDateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StrID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TSMAll As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Created once when the form is constructed; ReadOnly keeps this single instance for the
    ''' form's lifetime.
    ''' </summary>
    Private ReadOnly _queryRunner As New ClssQyery
    ''' <summary>
    ''' These fields start at their defaults (0 for the Integers, Nothing for the strings and
    ''' references), so code that reads them must allow for Nothing before they are set.
    ''' </summary>
    Dim _deleteSql As String
    Dim _selectedRowIndex As Integer
    Dim _rowCount As Integer
    Dim _selectedRow As Integer
    Dim _recordCount As Integer
    Dim _currentFilter As String
    Dim _collectedFilterText As String
    Dim _activeMenuTarget As Control
    Dim _activeInputBox As TextBox

    ''' <summary>
    ''' Declared with an empty body; the DllImport attribute sends calls to the user32 export of the
    ''' same name, which releases mouse capture held by a window on the calling thread.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("user32.dll")>
    Private Shared Sub ReleaseCapture()
    End Sub


    ''' <summary>
    ''' Declared as a Sub, so the value SendMessage returns is discarded; the arguments map in order
    ''' to window handle, message id and the two message parameters.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("user32.dll")>
    Private Shared Sub SendMessage(p0 As IntPtr, p1 As Int32, p2 As Int32, p3 As Int32)
    End Sub
End Class
