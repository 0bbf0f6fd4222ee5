' Declares the designer half of a Windows Forms form. It holds the form's controls, a binding
' source, an OLE DB data adapter, a print document and private string fields. Each is a Friend
' WithEvents field, so event handlers declared with Handles in the other part of the class can
' attach to them.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OptionSys
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the component container
        ' throws.
        Try
            ' Components are released only when disposing is True, meaning Dispose was called
            ' explicitly; the container can be Nothing if no components were ever added.
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    Friend WithEvents FormBS As BindingSource
    Friend WithEvents PrintDoc As Printing.PrintDocument
    Friend WithEvents FormTA As OleDb.OleDbDataAdapter
    Friend WithEvents Bbackup As Button
    Friend WithEvents BRestor As Button
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents HigryRB As RadioButton
    Friend WithEvents Label12 As Label
    Friend WithEvents SecWaTx As NumericUpDown
    Friend WithEvents DefltForm As ComboBox
    Friend WithEvents UpdateAppCB As CheckBox
    Friend WithEvents MySubCb As CheckBox
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents BillNoTx As TextBox
    Friend WithEvents QR_Sa As CheckBox
    Friend WithEvents ComNamATx As TextBox
    Friend WithEvents QR_lb As Label
    Friend WithEvents ComNamAlb As Label
    Friend WithEvents Battch As Button
    Friend WithEvents attchTx As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents PnlCur1 As Panel
    Friend WithEvents CurCbox As ComboBox
    Friend WithEvents NoApptx As NumericUpDown

    ''' <summary>
    ''' As a ReadOnly field, it can be assigned only in its declaration or in a constructor.
    ''' </summary>
    Private ReadOnly _initialPath As String
    Private _currentTarget As String
    Private _previousTarget As String
    Private _pendingTarget As String
    Private _backupError As String

End Class
