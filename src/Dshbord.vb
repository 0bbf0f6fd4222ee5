Imports System.Data.OleDb
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Dshbord
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer
    Friend WithEvents HrakaCMS As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DofBS As System.Windows.Forms.BindingSource
    Friend WithEvents PirodCMS As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ChrtAqrBS As System.Windows.Forms.BindingSource
    Friend WithEvents BeaNLb As System.Windows.Forms.Label
    Friend WithEvents ChartHrka As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents ChartAmel As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BrosTableAdapter As EjarPro.AQR_DSTableAdapters.BrosTableAdapter
    Friend WithEvents StatBS As System.Windows.Forms.BindingSource
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents NkdyCPB As System.Windows.Forms.Label
    Friend WithEvents BnkCPB As System.Windows.Forms.Label
    Friend WithEvents BFind As System.Windows.Forms.Button

    ''' <summary>
    ''' The query helper is ReadOnly too, so it is fixed once construction ends.
    ''' </summary>
    Private ReadOnly _classQuery As New ClssQyery
    ''' <summary>
    ''' Both names share the String type and start as Nothing. As Public fields, any code holding
    ''' the form may overwrite them between uses.
    ''' </summary>
    Public SQlTxt, SQlTxt2 As String
    ''' <summary>
    ''' One As New clause gives each of the three names its own OleDbDataAdapter. ReadOnly means
    ''' they can be assigned only here or in a constructor of this class, so no method can swap in
    ''' another adapter later.
    ''' </summary>
    Private ReadOnly _dataAdapter, _secondAdapter, _thirdAdapter As New OleDbDataAdapter
    Private _dragStartX As Integer 'X Location
    Private _dragStartY As Integer 'y location

    ''' <summary>
    ''' Releases the mouse capture held by a window on this thread. While a control holds the
    ''' capture, mouse messages keep going to that control. Releasing it first lets a message sent
    ''' afterwards act on the whole window.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="ReleaseCapture")>
    Private Shared Sub ReleaseCapture()
    End Sub

    ''' <summary>
    ''' Declared as a Sub, so the Win32 result of SendMessage is dropped. It suits only messages
    ''' whose return value is not needed. The arguments pass in Win32 order: window handle, message,
    ''' wParam, lParam.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="SendMessage")>
    Private Shared Sub SendMessage(p0 As System.IntPtr, p1 As Integer, p2 As Integer, p3 As Integer)
    End Sub

End Class
