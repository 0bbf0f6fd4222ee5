''' <summary>
''' Menu colours for ToolStripProfessionalRenderer: the selected item in ControlDark grey.
''' </summary>
Public Class ControlDarkCls
    Inherits ProfessionalColorTable

    Public Overrides ReadOnly Property MenuItemSelected As Color
        Get
            Return SystemColors.ControlDark
        End Get
    End Property
    Public Overrides ReadOnly Property MenuItemBorder As Color
        Get
            Return SystemColors.ControlDark
        End Get
    End Property
    Public Overrides ReadOnly Property MenuItemSelectedGradientBegin As Color
        Get
            Return SystemColors.ControlDark
        End Get
    End Property
    Public Overrides ReadOnly Property MenuItemSelectedGradientEnd As Color
        Get
            Return SystemColors.ControlDark
        End Get
    End Property
End Class
