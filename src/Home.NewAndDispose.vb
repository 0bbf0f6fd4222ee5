' Holds the Home form's shared state fields, builds its controls in the constructor, and on
' disposal releases the component container before the base form cleans up.
Partial Public Class Home
    Inherits System.Windows.Forms.Form

    Public CurrentQuery As New ClssQyery
    Public Aqod_feltr As String = ""
    Public IsNewContract As Boolean = True
    Private PendingCode As String = ""
    Public AkodFiltr As String = ""
    Private _altPanelMode As Boolean = False
    Public BtnEdt As Boolean = False
    Public SqlFilter As String = ""
    Private PopupMode As String = ""
    Private _clickedRow As Integer = 1
    Private ReadOnly _emptyIndex As Integer = -1
    Private _colorRandom As New Random()

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit dispose when the container exists.
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            ' In Finally, so the base form is disposed even if releasing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
