Public Class ReportForm
    ReadOnly Qyr1 As New ClssQyery

    Private Sub LogPrinting(sender As Object, e As Microsoft.Reporting.WinForms.ReportPrintEventArgs)
        Qyr1.RunDml("INSERT INTO LogReport (LogUserId,ReportName,ReportNo) VALUES  (" & App.Persistence.SharedState.MessageCounter & "," & App.Persistence.SharedState.InvoiceCounter & "," & ReportNumberLabel.Text & ",'" & Now & "','" & Me.Text & "')", False)
    End Sub

    Private Sub ReportForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Writes one log row each time the viewer starts printing.
    ''' </summary>
    Private Sub ReportV_PrintingBegin(sender As Object, e As Microsoft.Reporting.WinForms.ReportPrintEventArgs) Handles ReportV.PrintingBegin
        ' ReportNumberLabel.Text goes into the SQL unquoted, so it must hold a number before
        ' printing; the designer leaves it empty.
        Qyr1.RunDml("INSERT INTO LogReport (LogUserId,ReportName,ReportNo) VALUES  (" & App.Persistence.SharedState.MessageCounter & "," & App.Persistence.SharedState.InvoiceCounter & "," & ReportNumberLabel.Text & ",'" & Now & "','" & Me.Text & "')", False)
    End Sub
End Class
