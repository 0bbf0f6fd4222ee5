Partial Class Dshbord
    Inherits System.Windows.Forms.Form

    Friend WithEvents MenuItemMain1 As ToolStripMenuItem
    Friend WithEvents MenuItemWindow1 As ToolStripMenuItem
    Friend WithEvents MenuItemDate1 As ToolStripMenuItem
    Friend WithEvents _contextMenuHraka As ContextMenuStrip
    Friend WithEvents MenuItemDate15 As ToolStripMenuItem
    Friend WithEvents MenuItemMain3 As ToolStripMenuItem
    Friend WithEvents MenuItemMain6 As ToolStripMenuItem
    Friend WithEvents MenuItemYear1 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents KeyboardLabel As Label
    Friend WithEvents Totl_SL As Label
    Friend WithEvents SurfaceLabel As Label
    Friend WithEvents Retrn_SL As Label
    Friend WithEvents ToolStripMenuItem4 As ToolStripMenuItem
    Friend WithEvents _dofBindingSource As BindingSource
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents MenuItemYy As ToolStripMenuItem
    Friend WithEvents MenuItemPmm As ToolStripMenuItem
    Friend WithEvents MenuItemMm As ToolStripMenuItem
    Friend WithEvents MenuItemPw As ToolStripMenuItem
    Friend WithEvents MenuItemWindow As ToolStripMenuItem
    Friend WithEvents MenuItem30 As ToolStripMenuItem
    Friend WithEvents MenuItem14 As ToolStripMenuItem
    Friend WithEvents MenuItem7 As ToolStripMenuItem
    Friend WithEvents MenuItemP1 As ToolStripMenuItem
    Friend WithEvents MenuItem0 As ToolStripMenuItem
    Friend WithEvents _contextMenuPirod As ContextMenuStrip
    Friend WithEvents ResultDataLabel As Label
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents ThsilEjar As LinkLabel
    Friend WithEvents S_HrakaLB As LinkLabel
    Friend WithEvents S_HrakaB As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Titl_S As Label
    Friend WithEvents ButClose As Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents titlForm As Label
    Friend WithEvents Titl_B As Label

    Private Function GetContextMenuA() As ContextMenuStrip
        Return HrakaCMS
    End Function
    Private Sub SetContextMenuA(ByVal value As ContextMenuStrip)
        HrakaCMS = value
    End Sub
    Private Function ContextMenuStripHrkat() As ContextMenuStrip
        Return HrakaCMS
    End Function
    Private Function GetSecondContextMenu() As ContextMenuStrip
        Return PirodCMS
    End Function
    Private Sub SetSecondContextMenu(ByVal value As ContextMenuStrip)
        PirodCMS = value
    End Sub
    Private Function GetBindingSource() As BindingSource
        Return DofBS
    End Function
    Private Sub SetBindingSource(ByVal value As BindingSource)
        DofBS = value
    End Sub
    Private Function GetBindingSource2() As BindingSource
        Return ChrtAqrBS
    End Function
    Private Sub SetBindingSource2(ByVal value As BindingSource)
        ChrtAqrBS = value
    End Sub
    Private Function GetBindingSource3() As BindingSource
        Return StatBS
    End Function
    Private Sub SetBindingSource3(ByVal value As BindingSource)
        StatBS = value
    End Sub
End Class
