' Declares the main window as a Windows Forms form. It holds a side menu panel of buttons, a
' content panel, a status strip with labels and a drop-down, a context menu, several timers, and
' an OleDb data adapter with four commands. The constructor calls InitializeComponent before any
' of these controls are used. The private fields below hold query helper objects plus string,
' counter and flag state that other members of the class read and update.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainAqr
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a control to a WithEvents field connects the handlers that name it in a Handles
    ''' clause, so those handlers fire only after the field is set, and they stop if the field is
    ''' replaced or set to Nothing.
    ''' </summary>
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents Pnl_menu As Panel
    Friend WithEvents PnlContenr As Panel
    Friend WithEvents btn_menu As PictureBox
    Friend WithEvents Logo As PictureBox
    Friend WithEvents ButHome As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents ButDofat As Button
    Friend WithEvents show_menu As Timer
    Friend WithEvents close_menu As Timer
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents ButReport As Button
    ''' <summary>
    ''' Shadows hides Form.AcceptButton: code holding a MainAqr reference gets this Button field,
    ''' while code holding a plain Form reference still reaches the base property that drives
    ''' Enter-key handling.
    ''' </summary>
    Friend Shadows WithEvents AcceptButton As Button
    Friend WithEvents Panel7 As Panel
    Friend WithEvents Panel6 As Panel
    Friend WithEvents Panel8 As Panel
    Friend WithEvents SalesFTimr As Timer
    Friend WithEvents ButSting As Button
    Friend WithEvents ToolStripMenuItem5 As ToolStripMenuItem
    Friend WithEvents Activ_Lb As ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel5 As ToolStripStatusLabel
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Panel3 As Panel
    Friend WithEvents BSand As Button
    Friend WithEvents SandCX As ContextMenuStrip
    Friend WithEvents SndKNew As ToolStripMenuItem
    Friend WithEvents SndKFind As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents ToolStripMenuItem31 As ToolStripMenuItem
    Friend WithEvents SndSNew As ToolStripMenuItem
    Friend WithEvents SndSFind As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents Panel9 As Panel
    Friend WithEvents BStatMnt As Button
    Friend WithEvents Panel10 As Panel
    Friend WithEvents BCust As Button
    Friend WithEvents Panel2 As Panel
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
    Friend WithEvents ModmCon As ToolStripStatusLabel
    Friend WithEvents ButKey As ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel6 As ToolStripStatusLabel
    Friend WithEvents FormTA As OleDb.OleDbDataAdapter
    Friend WithEvents OleDbCommand17 As OleDb.OleDbCommand
    Friend WithEvents OleDbCommand18 As OleDb.OleDbCommand
    Friend WithEvents OleDbCommand19 As OleDb.OleDbCommand
    Friend WithEvents OleDbCommand20 As OleDb.OleDbCommand
    Friend WithEvents ToolStripDropDownButton1 As ToolStripDropDownButton
    Friend WithEvents editPass As ToolStripMenuItem
    Friend WithEvents closPass As ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents TelephoneLabel As ToolStripStatusLabel

    ''' <summary>
    ''' Field initializers run before the constructor body, so these helper objects already exist
    ''' when InitializeComponent is called.
    ''' </summary>
    Private ReadOnly _queryRunner As New ClssQyery
    Private ReadOnly _netQueryService As New ClssQyery_Net
    Private _expandedMenuWidth As Integer

    ''' <summary>
    ''' Strings declared without an initializer start as Nothing, unlike the ones set to an empty
    ''' string. VB's = operator treats Nothing as equal to an empty string, but calling a member
    ''' such as Length on Nothing throws.
    ''' </summary>
    Dim _lastDmlResult As String
    Dim _customerName As String
    Dim _confirmMessage As String = ""
    Dim _phoneNumber As String = ""
    Dim _messageText As String = ""
    Dim _sendFinished As Boolean
    Private ReadOnly _reportQueryService As New ClssQyery
    Private ReadOnly _openedForm As Form
    Dim _errorMessage As String
    Dim _commandText As String
    Dim _akdText As String = ""
    Dim _sendError As String = ""
    ''' <summary>
    ''' These counters start at 0, as _sendFinished starts at False, for every new instance of the
    ''' form.
    ''' </summary>
    Dim _totalRows As Integer
    Dim _sentCount As Integer
    Dim _errorCount As Integer

    ''' <summary>
    ''' InitializeComponent must come before any code that touches the controls, because the control
    ''' fields are Nothing until it runs.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
    End Sub

End Class
