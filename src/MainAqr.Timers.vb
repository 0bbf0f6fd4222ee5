' Declares the form's timers and context menu as WithEvents fields, so methods of the class can
' handle their events with Handles clauses.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class MainAqr
    Inherits Form


    Private WithEvents RefreshTimer As Timer
    Private WithEvents PollTimer As Timer
    Friend WithEvents ClockTimer As Timer
    Friend WithEvents StatusTimer As Timer
    Friend WithEvents ContextMenu As ContextMenuStrip
End Class
