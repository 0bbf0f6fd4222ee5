''' <summary>
''' A tile control that turns dim gray while the pointer is over it, its title, layout panel or
''' status label, and restores its stored panel color when the pointer leaves.
''' </summary>
Public Class Buiding
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Holds the color restored on mouse leave; it stays unset until PanelColor is assigned.
    ''' </summary>
    Private clr As Color
    Public Property PanelColor As Color
        Get
            Return clr
        End Get
        Set(ByVal value As Color)
            clr = value
            Me.BackColor = value
        End Set
    End Property

    Private Sub Tile_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles Me.MouseEnter, Titl.MouseEnter, TableLayoutPanel2.MouseEnter, StatusLabel.MouseEnter
        Me.BackColor = Color.DimGray
    End Sub

    Private Sub Tile_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles Me.MouseLeave, Titl.MouseLeave, TableLayoutPanel2.MouseLeave, StatusLabel.MouseLeave
        Me.BackColor = Me.PanelColor
    End Sub

End Class
