''' <summary>
''' Menu colours for ToolStripProfessionalRenderer: the selected item in the program's HotTrack blue.
''' </summary>
Public Class HotTrackCls
    Inherits ProfessionalColorTable

    Protected Overridable ReadOnly Property Shade As Color
        Get
            Return SystemColors.HotTrack
        End Get
    End Property
    Public Overrides ReadOnly Property MenuItemSelected As Color
        Get
            Return Shade
        End Get
    End Property
    Public Overrides ReadOnly Property MenuItemBorder As Color
        Get
            Return Shade
        End Get
    End Property
    Public Overrides ReadOnly Property MenuItemSelectedGradientBegin As Color
        Get
            Return Shade
        End Get
    End Property
    Public Overrides ReadOnly Property MenuItemSelectedGradientEnd As Color
        Get
            Return Shade
        End Get
    End Property
End Class
