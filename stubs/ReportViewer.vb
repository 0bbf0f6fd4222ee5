' Stand-in for Microsoft.Reporting.WinForms, the report viewer, a renderer that can't be had here.
' It renders no report layout and writes no report file: RefreshReport shows the report file's name
' and, for each data source of the local report, its name and its rows in a grid, so that a person
' sees the data the report was given. Only the members the program uses are here.
Namespace Global.Microsoft.Reporting.WinForms

    Public Enum ProcessingMode
        Local
    End Enum

    Public Enum DisplayMode
        PrintLayout
    End Enum

    Public Enum ZoomMode
        FullPage
    End Enum

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class LocalReport
        Public Property ReportPath As String
        Public Property ReportEmbeddedResource As String
        Public Property EnableExternalImages As Boolean
        Public ReadOnly Property DataSources As New List(Of ReportDataSource)
    End Class

    Public Class ServerReport
        Public Property BearerToken As String
    End Class

    Public Class ReportPrintEventArgs
        Inherits System.ComponentModel.CancelEventArgs
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Public Event PrintingBegin(sender As Object, e As ReportPrintEventArgs)

        Public ReadOnly Property LocalReport As New LocalReport
        Public ReadOnly Property ServerReport As New ServerReport
        Public ReadOnly Property PrinterSettings As New Printing.PrinterSettings
        Public Property ProcessingMode As ProcessingMode
        Public Property ZoomMode As ZoomMode
        Public Property DocumentMapWidth As Integer

        ''' <summary>The page settings and the display mode shape a rendered page, which this
        ''' stand-in does not draw.</summary>
        Public Sub SetPageSettings(pageSettings As Printing.PageSettings)
        End Sub

        Public Sub SetDisplayMode(mode As DisplayMode)
        End Sub

        ''' <summary>
        ''' Shows the report file's name, then each data source's name and rows.
        ''' </summary>
        Public Sub RefreshReport()
            Dim page As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .AutoScroll = True}
            Dim reportName As String = If(String.IsNullOrEmpty(LocalReport.ReportPath), LocalReport.ReportEmbeddedResource, LocalReport.ReportPath)
            page.Controls.Add(New Label With {.Text = reportName, .AutoSize = True})
            For Each source As ReportDataSource In LocalReport.DataSources
                page.Controls.Add(New Label With {.Text = source.Name, .AutoSize = True})
                page.Controls.Add(New DataGridView With {.DataSource = source.Value, .ReadOnly = True, .AllowUserToAddRows = False, .Width = Math.Max(ClientSize.Width - 30, 200), .Height = 160})
            Next
            For Each old As Control In Controls.Cast(Of Control).ToList()
                old.Dispose()
            Next
            Controls.Add(page)
        End Sub
    End Class

End Namespace
