' Declares a Windows Forms window's designer-created controls: eight grid text columns, a binding
' source, an OleDb data adapter with four commands, three context menus, labels, a tooltip and a
' button. It also holds a query helper, two user32.dll imports and the form's string, integer,
' double and control fields.
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class StatMent
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers bind to these columns through Handles clauses.
    ''' </summary>
    Friend WithEvents IDdgv As DataGridViewTextBoxColumn
    Friend WithEvents NameA As DataGridViewTextBoxColumn
    Friend WithEvents NamTasnif As DataGridViewTextBoxColumn
    Friend WithEvents NamUnt As DataGridViewTextBoxColumn
    Friend WithEvents QtyUnt As DataGridViewTextBoxColumn
    Friend WithEvents CostPrice As DataGridViewTextBoxColumn
    Friend WithEvents SierAlbay As DataGridViewTextBoxColumn
    Friend WithEvents AdnaSier As DataGridViewTextBoxColumn
    Friend WithEvents FormBS As BindingSource
    Friend WithEvents CMOption As ContextMenuStrip
    Friend WithEvents Fltr As ContextMenuStrip
    Friend WithEvents FormTA As OleDbDataAdapter
    Friend WithEvents OleDbCommand17 As OleDbCommand
    Friend WithEvents OleDbCommand18 As OleDbCommand
    Friend WithEvents OleDbCommand19 As OleDbCommand
    Friend WithEvents OleDbCommand20 As OleDbCommand
    Friend WithEvents CMPrnt As ContextMenuStrip
    Friend WithEvents BalanceValue As Label
    Friend WithEvents amolaLb As Label
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents amolaV As Label
    Friend WithEvents NetLabel As Label
    Friend WithEvents NetValue As Label
    Friend WithEvents sdadB As Button

    ''' <summary>
    ''' ReadOnly fixes this reference at construction, so each form keeps one helper instance.
    ''' </summary>
    Private ReadOnly _dataQuery As New ClssQyery
    ''' <summary>
    ''' Declare binds these subs to user32.dll exports when they are first called.
    ''' </summary>
    Private Declare Sub ReleaseCapture Lib "user32.dll" Alias "ReleaseCapture" ()
    Private Declare Sub SendMessage Lib "user32.dll" Alias "SendMessage" (ByVal p0 As IntPtr, ByVal p1 As Integer, ByVal p2 As Integer, ByVal p3 As Integer)
    ''' <summary>
    ''' Uninitialized String fields start as Nothing until assigned.
    ''' </summary>
    Dim _filterText2, _branchCode, _commissionText, _categoryName, _filterText As String
    Dim _customerName, _netText, _remark, _accountCode As String
    Dim _rowCount, _savedLeft, _savedTop As Integer
    Dim _totalAmount, _commissionRate As Double
    ''' <summary>
    ''' These stay Nothing until code assigns them, so callers should check before use.
    ''' </summary>
    Dim _activeTextBox As TextBox
    Dim _activeControl As Control
End Class
