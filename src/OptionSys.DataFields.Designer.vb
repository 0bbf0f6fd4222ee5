Partial Class OptionSys
    Inherits System.Windows.Forms.Form

    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents _formBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _printDocument As Drawing.Printing.PrintDocument
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents _oleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents _oleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents _oleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents _oleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents _formDataAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents PrintReportCB As System.Windows.Forms.ComboBox
    Friend WithEvents ButPrinterReports As System.Windows.Forms.Button
    Friend WithEvents Currency2 As System.Windows.Forms.TextBox
    Friend WithEvents Currency1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DofatInt As System.Windows.Forms.NumericUpDown
    Friend WithEvents AkodEndInt As System.Windows.Forms.NumericUpDown
    Friend WithEvents IDTx As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AppDataSet As LeaseDataSet
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Delet_H As System.Windows.Forms.Button
    Friend WithEvents Uplod_H As System.Windows.Forms.Button
    Friend WithEvents header_img As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents QR_Img As System.Windows.Forms.PictureBox
    Friend WithEvents QR_Tx As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents PatchBukbTx As System.Windows.Forms.TextBox
    Friend WithEvents BrosCopy As System.Windows.Forms.Button
    Friend WithEvents BakMdh As System.Windows.Forms.ComboBox
    Friend WithEvents ButSavClos As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents CodD As System.Windows.Forms.TextBox
    Friend WithEvents NumM As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TaxTx As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents DBPtchTx As System.Windows.Forms.TextBox
    Friend WithEvents BrosDB As System.Windows.Forms.Button
    Friend WithEvents BEdt As System.Windows.Forms.Button

    Private Function GetBindingSource() As System.Windows.Forms.BindingSource
        Return _formBindingSource
    End Function
    Private Sub SetBindingSource(ByVal value As System.Windows.Forms.BindingSource)
        _formBindingSource = value
    End Sub
    Private Function GetPrintDocument() As Drawing.Printing.PrintDocument
        Return _printDocument
    End Function
    Private Sub SetPrintDocument(ByVal value As Drawing.Printing.PrintDocument)
        _printDocument = value
    End Sub
    Private Function GetDataAdapter() As System.Data.OleDb.OleDbDataAdapter
        Return _formDataAdapter
    End Function
    Private Sub SetDataAdapter(ByVal value As System.Data.OleDb.OleDbDataAdapter)
        _formDataAdapter = value
    End Sub
    Private Function GetSelectCommand() As System.Data.OleDb.OleDbCommand
        Return _oleDbSelectCommand1
    End Function
    Private Sub SetSelectCommand(ByVal value As System.Data.OleDb.OleDbCommand)
        _oleDbSelectCommand1 = value
    End Sub
    Private Function GetInsertCommand() As System.Data.OleDb.OleDbCommand
        Return _oleDbInsertCommand1
    End Function
    Private Sub SetInsertCommand(ByVal value As System.Data.OleDb.OleDbCommand)
        _oleDbInsertCommand1 = value
    End Sub
    Private Function GetUpdateCommand() As System.Data.OleDb.OleDbCommand
        Return _oleDbUpdateCommand1
    End Function
    Private Sub SetUpdateCommand(ByVal value As System.Data.OleDb.OleDbCommand)
        _oleDbUpdateCommand1 = value
    End Sub
    Private Function GetDeleteCommand() As System.Data.OleDb.OleDbCommand
        Return _oleDbDeleteCommand1
    End Function
    Private Sub SetDeleteCommand(ByVal value As System.Data.OleDb.OleDbCommand)
        _oleDbDeleteCommand1 = value
    End Sub
    Private Function GetToolTip1() As ToolTip
        Return ToolTip1
    End Function
    Private Sub SetToolTip1(ByVal value As ToolTip)
        ToolTip1 = value
    End Sub
    Private Sub OnCurrencyChanged(ByVal sender As Object, ByVal e As EventArgs)
        Currency1.Text = CurCbox.Text
    End Sub
End Class
