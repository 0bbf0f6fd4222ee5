''' <summary>
''' Form hosting the ReportV report viewer that hands callers its report-number label, its
''' LeaseDataSet and its OleDb adapters so they can fill and number the report. When ReportV begins
''' printing, it writes a LogReport row through Qyr1. That row records SharedState.MessageCounter as
''' LogUserId, the form caption as ReportName and the label's text as ReportNo.
''' </summary>
Public Class FrmRepV
    ReadOnly Qyr1 As New ClssQyery

    Private Sub LogPrinting(sender As Object, e As Microsoft.Reporting.WinForms.ReportPrintEventArgs)
        Qyr1.RunDml("INSERT INTO LogReport (LogUserId,ReportName,ReportNo) VALUES  (" & App.Persistence.SharedState.MessageCounter & ",'" & Me.Text & "'," & ReportNumberLabel.Text & ")", False)
    End Sub

    Private Sub ReportForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub ReportV_PrintingBegin(sender As Object, e As Microsoft.Reporting.WinForms.ReportPrintEventArgs) Handles ReportV.PrintingBegin
        ' ReportNo is spliced in unquoted, so the label must hold a number when printing starts:
        ' with text 42 and caption Sales the values read (counter,'Sales',42).
        Qyr1.RunDml("INSERT INTO LogReport (LogUserId,ReportName,ReportNo) VALUES  (" & App.Persistence.SharedState.MessageCounter & ",'" & Me.Text & "'," & ReportNumberLabel.Text & ")", False)
    End Sub

    ' The names the callers reach the report's parts by: RepNo is the report number; every header
    ' adapter is ComAdapter, which fills Company.
    Public Function RepNo() As Label
        ' Callers get the label control itself, so text they set here is what the print log
        ' records.
        Return ReportNumberLabel
    End Function

    Public Function ReportDataSet() As LeaseDataSet
        ' Returns the same ReportData instance as GetReportDataSet.
        Return ReportData
    End Function

    Public Function GetReportDataSet() As LeaseDataSet
        Return ReportData
    End Function

    Public Function GetDataAdapter() As System.Data.OleDb.OleDbDataAdapter
        ' AqodAdapter and ShrotAdapter are the only adapters here distinct from ComAdapter.
        Return AqodAdapter
    End Function

    Public Function DetailsAdapter() As System.Data.OleDb.OleDbDataAdapter
        Return ShrotAdapter
    End Function

    Public Function GetHeaderAdapter() As System.Data.OleDb.OleDbDataAdapter
        Return ComAdapter
    End Function

    Public Function HeaderAdapter() As System.Data.OleDb.OleDbDataAdapter
        Return ComAdapter
    End Function

    ''' <summary>
    ''' Every adapter accessor from here down returns ComAdapter, so changing its commands through
    ''' one name changes them for all.
    ''' </summary>
    Public Function GetStatementAdapter() As System.Data.OleDb.OleDbDataAdapter
        Return ComAdapter
    End Function

    Public Function CompanyInfoAdapter() As System.Data.OleDb.OleDbDataAdapter
        Return ComAdapter
    End Function

    Public Function MainAdapter() As System.Data.OleDb.OleDbDataAdapter
        Return ComAdapter
    End Function

    Public Function DofatAdapter() As System.Data.OleDb.OleDbDataAdapter
        Return ComAdapter
    End Function

    Public Function VoucherReportAdapter() As System.Data.OleDb.OleDbDataAdapter
        Return ComAdapter
    End Function

    Public Function ReportDataAdapter() As System.Data.OleDb.OleDbDataAdapter
        Return ComAdapter
    End Function

    Public Function GetReportAdapter() As System.Data.OleDb.OleDbDataAdapter
        Return ComAdapter
    End Function
End Class
