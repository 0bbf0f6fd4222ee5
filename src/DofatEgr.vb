' Designer-side half of a Windows form that declares its grid columns, context menus, binding
' source and OleDb data adapter with four commands, along with private state for paging, search
' text, filters and a saved position. It also binds two native user32 routines under a drag-form
' region.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DofatEgr
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets other parts of this partial class handle these controls' events with Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents IDdgv As DataGridViewTextBoxColumn
    Friend WithEvents NameA As DataGridViewTextBoxColumn
    Friend WithEvents NamTasnif As DataGridViewTextBoxColumn
    Friend WithEvents NamUnt As DataGridViewTextBoxColumn
    Friend WithEvents QtyUnt As DataGridViewTextBoxColumn
    Friend WithEvents CostPrice As DataGridViewTextBoxColumn
    Friend WithEvents SierAlbay As DataGridViewTextBoxColumn
    Friend WithEvents AdnaSier As DataGridViewTextBoxColumn
    Friend WithEvents CMOption As ContextMenuStrip
    Friend WithEvents DofatBS As BindingSource
    Friend WithEvents DofatTA As OleDb.OleDbDataAdapter
    Friend WithEvents OleDbCommand17 As OleDb.OleDbCommand
    Friend WithEvents OleDbCommand18 As OleDb.OleDbCommand
    Friend WithEvents OleDbCommand19 As OleDb.OleDbCommand
    Friend WithEvents OleDbCommand20 As OleDb.OleDbCommand
    Friend WithEvents CM_Sadad As ContextMenuStrip
    Friend WithEvents Fltr As ContextMenuStrip

    ''' <summary>
    ''' ReadOnly fixes the reference when the form is built, so the same instance lasts for the
    ''' form's lifetime.
    ''' </summary>
    Private ReadOnly _query As New ClssQyery
    Private _activeFilterText As String
    Private _pageIndex As Integer
    Private _rowCount As Integer
    Private _savedLeft As Integer
    Private _savedTop As Integer
    Private _searchText As String
    Private ReportFilter As String
    Private TargetControl As Control
    Private TargetTextBox As TextBox
    Private _random As New Random()

#Region " Drag Form "

    ''' <summary>
    ''' Declare binds these subs to user32.dll at run time.
    ''' </summary>
    Private Declare Sub ReleaseCapture Lib "user32.dll" ()
    ''' <summary>
    ''' Declared as a Sub, so any value the native call returns is discarded.
    ''' </summary>
    Private Declare Sub SendMessage Lib "user32.dll" (p0 As IntPtr, p1 As Integer,
                                                     p2 As Integer, p3 As Integer)

#End Region

End Class
