' Declares part of a Windows Forms form: the grid text columns, context menus, binding source, and
' OLE DB data adapter with four commands, plus private fields for filter, selection, row count,
' page and text-entry state. Two user32 functions, ReleaseCapture and SendMessage, are declared
' for direct calls into the native window layer. Five private functions each hand back one member
' (a data adapter, the binding source, or one of three context menus), so the rest of the class
' can reach those objects through a method call instead of the field.
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AkdEgar
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring these WithEvents lets any method in this class attach to their events with a
    ''' Handles clause; reassigning a field moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents IDdgv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NamTasnif As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NamUnt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QtyUnt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CostPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SierAlbay As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AdnaSier As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CM_Sadad As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AkodEgarBS As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' An OleDbDataAdapter carries select, insert, update and delete command slots, and the four
    ''' OleDbCommand fields below are of that command type.
    ''' </summary>
    Friend WithEvents AkodEgarTA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbCommand21 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand22 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand23 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand24 As System.Data.OleDb.OleDbCommand
    Friend WithEvents CMOption As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Fltr As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents EndEgarTx As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PricEgar As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Pid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BalanceColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmelMobil As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StartEgar As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EndEgar As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MalkNam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AqarNamDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AkdNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PricEgarDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BlncDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StartEgarDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StartEgarTxDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EndEgarDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EndEgarTxDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DRqmDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmelMobilDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmelNamDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MalkMobilDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MalkNamDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StrIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' These start as Nothing or zero and keep their values for the life of the form instance, so
    ''' any value set in one handler is still there in the next.
    ''' </summary>
    Private _savedFilter As String
    Private _selectedIndex As Int32
    Private _rowCount As Int32
    Private _currentPage As Int32
    Private _accumulatedText As String
    Private IdCU As Control
    Private _activeTextBox As TextBox

    ''' <summary>
    ''' The user32 ReleaseCapture function releases mouse capture from whichever window in the
    ''' current thread holds it; it takes no arguments here.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="ReleaseCapture")>
    Private Shared Sub ReleaseCapture()
    End Sub

    ''' <summary>
    ''' Declared as a Sub, so the message's result is discarded; SendMessage does not return until
    ''' the target window's procedure has handled the message.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="SendMessage")>
    Private Shared Sub SendMessage(ByVal hWnd As IntPtr, ByVal msg As Integer, ByVal wParam As Integer, ByVal lParam As Integer)
    End Sub

    ''' <summary>
    ''' Returns the reference held by ContractDataAdapter, so callers work on that same adapter
    ''' object rather than a copy.
    ''' </summary>
    Private Function GetContractDataAdapter() As OleDb.OleDbDataAdapter
        Return ContractDataAdapter
    End Function

    ''' <summary>
    ''' Hands back AkodEgarBS itself, so position or filter changes made through the result act on
    ''' the form's binding source.
    ''' </summary>
    Private Function GetContractBindingSource() As BindingSource
        Return AkodEgarBS
    End Function

    Private Function GetGridContextMenu() As ContextMenuStrip
        Return GridContextMenu
    End Function

    ''' <summary>
    ''' Returns JMenu unchanged; the function name and the field name differ, so search for both
    ''' when tracing uses.
    ''' </summary>
    Private Function GetRowContextMenu() As ContextMenuStrip
        Return JMenu
    End Function

    ''' <summary>
    ''' Like the two menu getters above, this returns the field's reference directly and creates
    ''' nothing.
    ''' </summary>
    Private Function GetContextMenu() As ContextMenuStrip
        Return AMenu
    End Function

End Class
