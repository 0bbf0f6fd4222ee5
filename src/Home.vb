' Declares the fields of the designer-generated partial Home form: OleDb data adapters and
' commands, binding sources, context menus, a timer, a search text box and panels. It also
' declares private state such as sort column, page index and total, selected ids and a load
' thread, along with two user32 native imports. No logic runs here; these members are shared by
' the rest of the partial class.
Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Home
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods hook these components' events through Handles clauses, and assigning
    ''' a new instance moves those handlers to it.
    ''' </summary>
    Friend WithEvents AqodBS As BindingSource
    Friend WithEvents OleDbCommand5 As OleDb.OleDbCommand
    Friend WithEvents OleDbCommand6 As OleDb.OleDbCommand
    Friend WithEvents OleDbCommand7 As OleDb.OleDbCommand
    Friend WithEvents OleDbCommand12 As OleDb.OleDbCommand
    Friend WithEvents OleDbCommand4 As OleDb.OleDbCommand
    Friend WithEvents CM_Find As ContextMenuStrip
    Friend WithEvents CM_Sadad As ContextMenuStrip
    Friend WithEvents OleDbCommand3 As OleDb.OleDbCommand
    Friend WithEvents Aqod_DofBS As BindingSource
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents OleDbCommand2 As OleDb.OleDbCommand
    Friend WithEvents Timer1 As Timer
    Friend WithEvents CMmore As ContextMenuStrip
    Friend WithEvents CMReNew As ContextMenuStrip
    Friend WithEvents AqodTA As OleDb.OleDbDataAdapter
    Friend WithEvents OleDbDeleteCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As OleDb.OleDbCommand
    Friend WithEvents Aqod_DofTA As OleDb.OleDbDataAdapter
    Friend WithEvents CM_ReNew As ContextMenuStrip
    Friend WithEvents CMPrnt As ContextMenuStrip
    Friend WithEvents HrkaBS As BindingSource
    Friend WithEvents Cust_ms As ContextMenuStrip
    Friend WithEvents CM_viw As ContextMenuStrip
    Friend WithEvents CMPricEgar As ContextMenuStrip
    Friend WithEvents CMyear As ContextMenuStrip
    Friend WithEvents CMsort As ContextMenuStrip
    Friend WithEvents CMcust As ContextMenuStrip
    Friend WithEvents FlpPanel As Panel
    Friend WithEvents Panel11 As Panel
    Friend WithEvents findTx As TextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents SandS As ToolStripMenuItem

    ''' <summary>
    ''' One As clause applies its type to every name in the list, so all three are Strings that
    ''' start as Nothing until assigned.
    ''' </summary>
    Private _lastResult, _sortColumn, SelectedIds As String
    Private _loadThread As Thread
    Public RowIndx, idrow As Integer
    Private LastAqarName, SavedNumber, CurrentAction As String
    ''' <summary>
    ''' Integer fields start at zero, so paging begins at index 0 with a total of 0.
    ''' </summary>
    Private _pageIndex, _pageTotal As Integer
    Private _repeatProcess As String
    Private PeriodCount As String
    Private IsCompleted As Boolean
    ''' <summary>
    ''' Typed Object, so it starts as Nothing and can hold any value, including a boxed number or
    ''' DBNull.
    ''' </summary>
    Private AmountValue As Object
    Private _typeText, _tabqText, _periodType, _amelMobileKey As String
    Private _contractTypeIndex As Integer
    Private _selectedRowKey As Integer

    ''' <summary>
    ''' With DllImport, the empty body is ignored and each call goes to the export of the same name
    ''' in user32.dll.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("user32.dll")>
    Private Shared Sub ReleaseCapture()
    End Sub

    ''' <summary>
    ''' Declared as a Sub, so the native return value is discarded; p0 is the handle of the window
    ''' that receives the message.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("user32.dll")>
    Private Shared Sub SendMessage(p0 As IntPtr, p1 As Integer, p2 As Integer, p3 As Integer)
    End Sub

End Class
