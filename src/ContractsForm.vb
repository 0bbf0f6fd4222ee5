' Declares the window's controls, a query helper object and the integer, string and control state
' the form keeps between events, along with two Win32 imports and a set of private get/set pairs.
' The control fields are declared WithEvents, so any procedure with a Handles clause on one of
' them is attached when that field is assigned and detached when it is replaced. The accessor
' pairs do no work of their own: each getter returns one field and its setter overwrites that same
' field, so going through them or using the field directly reaches the same object.
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports System.Windows.Forms.DataVisualization
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ContractsForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend lets other code in the same assembly reach these controls, and because of WithEvents,
    ''' assigning a different instance moves every Handles-bound event handler over to the new
    ''' object.
    ''' </summary>
    Friend WithEvents CloseButton As Button
    Friend WithEvents MaximizeButton As Button
    Friend WithEvents MinimizeButton As Button
    Friend WithEvents LogoPictureBox As PictureBox
    Friend WithEvents TitleBarLayout As TableLayoutPanel
    Friend WithEvents ButtonPanel As Panel
    Friend WithEvents SearchPanel As Panel
    Friend WithEvents RestoreButton As Button
    Friend WithEvents AdnaSier As DataGridViewTextBoxColumn
    Friend WithEvents ExitSeparator As ToolStripSeparator
    Friend WithEvents CloseMenuItem As ToolStripMenuItem
    Friend WithEvents HeaderPanel As Panel
    Friend WithEvents FilterLayout As TableLayoutPanel
    Friend WithEvents InvoiceGrid As DataGridView
    Friend WithEvents CM_Sadad As ContextMenuStrip
    Friend WithEvents DeleteMenuItem As ToolStripMenuItem
    Friend WithEvents DeleteSeparator As ToolStripSeparator
    Friend WithEvents PrintAllMenuItem As ToolStripMenuItem
    Friend WithEvents FindButton As Button
    Friend WithEvents NewButton As Button
    Friend WithEvents FilterGroupBox As GroupBox
    Friend WithEvents MainLayout As TableLayoutPanel
    Friend WithEvents DetailsLayout As TableLayoutPanel
    Friend WithEvents ButtonsLayout As TableLayoutPanel
    Friend WithEvents ToolbarPanel As Panel
    Friend WithEvents NotesTextBox As TextBox
    Friend WithEvents SecondAmountTextBox As TextBox
    Friend WithEvents FirstAmountTextBox As TextBox
    Friend WithEvents ViewButton As Button
    Friend WithEvents ClassificationTextBox As TextBox
    Friend WithEvents ToolbarSeparator As ToolStripSeparator
    Friend WithEvents FooterLayout As TableLayoutPanel
    Friend WithEvents FirstActionButton As Button
    Friend WithEvents ThirdActionButton As Button
    Friend WithEvents ClearMenuItem As ToolStripMenuItem
    Friend WithEvents AddMenuItem As ToolStripMenuItem
    Friend WithEvents PaymentTypeComboBox As ComboBox
    Friend WithEvents PaymentTypeLabel As Label
    Friend WithEvents EditMenuItem As ToolStripMenuItem
    Friend WithEvents SelectAllMenuItem As ToolStripMenuItem
    Friend WithEvents PrintBillMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' These fields are all text box columns, and the order they are declared in does not decide
    ''' the order the grid shows them, which comes from the column collection and each column's
    ''' DisplayIndex.
    ''' </summary>
    Friend WithEvents IdentifierColumn As DataGridViewTextBoxColumn
    Friend WithEvents SendNumberColumn As DataGridViewTextBoxColumn
    Friend WithEvents DateColumn As DataGridViewTextBoxColumn
    Friend WithEvents AgentNameColumn As DataGridViewTextBoxColumn
    Friend WithEvents PropertyNameColumn As DataGridViewTextBoxColumn
    Friend WithEvents AmountColumn As DataGridViewTextBoxColumn
    Friend WithEvents NotesColumn As DataGridViewTextBoxColumn
    Friend WithEvents ReceiptDateColumn As DataGridViewTextBoxColumn
    Friend WithEvents TypeColumn As DataGridViewTextBoxColumn
    Friend WithEvents StreetIdColumn As DataGridViewTextBoxColumn
    Friend WithEvents PaymentTypeColumn As DataGridViewTextBoxColumn
    Friend WithEvents BankColumn As DataGridViewTextBoxColumn
    Friend WithEvents PropertyIdColumn As DataGridViewTextBoxColumn

    ''' <summary>
    ''' ReadOnly fixes the reference when the form is constructed, so one ClssQyery instance serves
    ''' the form for its whole lifetime, though the state inside it can still change.
    ''' </summary>
    Private ReadOnly _query As New ClssQyery
    Private _filterText2 As String
    ''' <summary>
    ''' These integers start at zero and the strings at Nothing until something assigns them, so
    ''' code reading them first must allow for both.
    ''' </summary>
    Private _currentRow As Integer
    Private _pageIndex As Integer
    Private _rowCount As Integer
    Private _selectedId As Integer
    Private _filterText As String
    Private _filterBuffer As String
    ''' <summary>
    ''' Both start as Nothing, so any use must check for that before dereferencing.
    ''' </summary>
    Private _activeControl As Control
    Private _activeTextBox As TextBox

    ''' <summary>
    ''' ReleaseCapture releases the mouse capture held by a window in the calling thread; it is
    ''' declared as a Sub, so its success result is discarded.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="ReleaseCapture")>
    Private Shared Sub ReleaseCapture()
    End Sub

    ''' <summary>
    ''' SendMessage does not return until the target window's procedure has handled the message;
    ''' wParam and lParam are declared here as 32-bit Integer, and as a Sub the declaration discards
    ''' the reply.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="SendMessage")>
    Private Shared Sub SendMessage(hWnd As IntPtr, msg As Integer, wParam As Integer, lParam As Integer)
    End Sub
    ''' <summary>
    ''' From here down, each accessor is a plain pass-through with no validation or change
    ''' notification, so passing Nothing to a setter simply stores Nothing.
    ''' </summary>
    Private Function GetItemsBindingSource() As BindingSource
        Return FormBindingSource
    End Function

    Private Sub SetItemsBindingSource(value As BindingSource)
        FormBindingSource = value
    End Sub

    Private Function GetGridContextMenu() As ContextMenuStrip
        Return OptionsContextMenu
    End Function

    Private Sub SetGridContextMenu(value As ContextMenuStrip)
        OptionsContextMenu = value
    End Sub

    Private Function GetRowContextMenu() As ContextMenuStrip
        Return RowContextMenu
    End Function

    Private Sub SetRowContextMenu(value As ContextMenuStrip)
        RowContextMenu = value
    End Sub

    Private Function GetSearchContextMenu() As ContextMenuStrip
        Return FilterContextMenu
    End Function

    Private Sub SetSearchContextMenu(value As ContextMenuStrip)
        FilterContextMenu = value
    End Sub

    Private Function GetDataAdapter() As OleDb.OleDbDataAdapter
        Return FormDataAdapter
    End Function

    Private Sub SetDataAdapter(value As OleDb.OleDbDataAdapter)
        FormDataAdapter = value
    End Sub

    Private Function GetSelectCommand() As OleDb.OleDbCommand
        Return FilterCommand
    End Function

    Private Sub SetSelectCommand(value As OleDb.OleDbCommand)
        FilterCommand = value
    End Sub

    Private Function GetInsertCommand() As OleDb.OleDbCommand
        Return InsertCommand
    End Function

    Private Sub SetInsertCommand(value As OleDb.OleDbCommand)
        InsertCommand = value
    End Sub

    Private Function GetUpdateCommand() As OleDb.OleDbCommand
        Return SearchCommand
    End Function

    Private Sub SetUpdateCommand(value As OleDb.OleDbCommand)
        SearchCommand = value
    End Sub

    ''' <summary>
    ''' As with the other pairs, the getter and setter here touch the same field, so a value stored
    ''' through the setter is exactly what the getter returns.
    ''' </summary>
    Private Function GetDeleteCommand() As OleDb.OleDbCommand
        Return UpdateCommand
    End Function

    Private Sub SetDeleteCommand(value As OleDb.OleDbCommand)
        UpdateCommand = value
    End Sub

End Class
