''' <summary>
''' Menu colours for ToolStripProfessionalRenderer: the selected item in ControlDark grey.
''' </summary>
Public Class ControlDarkCls
    Inherits HotTrackCls

    Protected Overrides ReadOnly Property Shade As Color
        Get
            Return SystemColors.ControlDark
        End Get
    End Property
End Class
