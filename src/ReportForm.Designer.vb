<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRepV
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmRepV))
        Me.ReportData = New LeaseDataSet()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.ReportV = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ReportNumberLabel = New System.Windows.Forms.Label()
        Me.ComAdapter = New System.Data.OleDb.OleDbDataAdapter()
        Me.DeleteCommand = New System.Data.OleDb.OleDbCommand()
        Me.SelectCommand = New System.Data.OleDb.OleDbCommand()
        Me.UpdateCommand = New System.Data.OleDb.OleDbCommand()
        Me.ReportAdapter = New System.Data.OleDb.OleDbDataAdapter()
        Me.ReportSelectCommand = New System.Data.OleDb.OleDbCommand()
        Me.AqodAdapter = New System.Data.OleDb.OleDbDataAdapter()
        Me.AqodSelectCommand = New System.Data.OleDb.OleDbCommand()
        Me.ShrotAdapter = New System.Data.OleDb.OleDbDataAdapter()
        Me.ShrotSelectCommand = New System.Data.OleDb.OleDbCommand()
        Me.ReportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShrotBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AqodBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.ReportData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.ReportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShrotBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AqodBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportData
        '
        Me.ReportData.DataSetName = "AQR_DS"
        Me.ReportData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 2.190722!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 97.80928!))
        Me.TableLayoutPanel1.Controls.Add(Me.ReportV, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(909, 493)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'ReportV
        '
        Me.ReportV.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ReportV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportV.DocumentMapWidth = 11
        ReportDataSource1.Name = "DataSet1_Table1"
        ReportDataSource1.Value = Me.ReportBindingSource
        ReportDataSource2.Name = "DataSet1_Table2"
        ReportDataSource2.Value = Me.ComBindingSource
        ReportDataSource3.Name = "DataSet1_Table3"
        ReportDataSource3.Value = Me.ShrotBindingSource
        ReportDataSource4.Name = "DataSet1_ContractDetails"
        ReportDataSource4.Value = Me.AqodBindingSource
        Me.ReportV.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportV.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportV.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportV.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportV.LocalReport.EnableExternalImages = True
        Me.ReportV.LocalReport.ReportEmbeddedResource = "EjarPro.Report1.rdlc"
        Me.ReportV.Location = New System.Drawing.Point(3, 3)
        Me.ReportV.Name = "ReportV"
        Me.ReportV.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ReportV.ServerReport.BearerToken = Nothing
        Me.ReportV.Size = New System.Drawing.Size(884, 487)
        Me.ReportV.TabIndex = 2
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ReportNumberLabel)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(893, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(13, 487)
        Me.Panel1.TabIndex = 3
        '
        'ReportNumberLabel
        '
        Me.ReportNumberLabel.AutoSize = True
        Me.ReportNumberLabel.Font = New System.Drawing.Font("Arabic Typesetting", 1.0!)
        Me.ReportNumberLabel.Location = New System.Drawing.Point(4, 49)
        Me.ReportNumberLabel.Name = "ReportNumberLabel"
        Me.ReportNumberLabel.Size = New System.Drawing.Size(3, 2)
        Me.ReportNumberLabel.TabIndex = 2
        Me.ReportNumberLabel.Text = ""
        '
        'ComAdapter
        '
        Me.ComAdapter.DeleteCommand = Me.DeleteCommand
        Me.ComAdapter.SelectCommand = Me.SelectCommand
        Me.ComAdapter.UpdateCommand = Me.UpdateCommand
        '
        'ReportAdapter
        '
        Me.ReportAdapter.AcceptChangesDuringFill = False
        Me.ReportAdapter.FillLoadOption = System.Data.LoadOption.OverwriteChanges
        Me.ReportAdapter.SelectCommand = Me.ReportSelectCommand
        Me.ReportAdapter.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "DataSet1_Table1", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Column1", "Column1"), New System.Data.Common.DataColumnMapping("Column2", "Column2"), New System.Data.Common.DataColumnMapping("Column3", "Column3")})})
        '
        'ReportSelectCommand
        '
        Me.ReportSelectCommand.CommandText = "SELECT F ,Des  FROM Shrot"
        Me.ReportSelectCommand.UpdatedRowSource = System.Data.UpdateRowSource.None
        '
        'AqodAdapter
        '
        Me.AqodAdapter.AcceptChangesDuringFill = False
        Me.AqodAdapter.FillLoadOption = System.Data.LoadOption.OverwriteChanges
        Me.AqodAdapter.SelectCommand = Me.AqodSelectCommand
        Me.AqodAdapter.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "DataSet1_Table1", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Column1", "Column1"), New System.Data.Common.DataColumnMapping("Column2", "Column2"), New System.Data.Common.DataColumnMapping("Column3", "Column3")})})
        '
        'AqodSelectCommand
        '
        Me.AqodSelectCommand.CommandText = "SELECT F ,Des  FROM Shrot"
        Me.AqodSelectCommand.UpdatedRowSource = System.Data.UpdateRowSource.None
        '
        'ShrotAdapter
        '
        Me.ShrotAdapter.AcceptChangesDuringFill = False
        Me.ShrotAdapter.FillLoadOption = System.Data.LoadOption.OverwriteChanges
        Me.ShrotAdapter.SelectCommand = Me.ShrotSelectCommand
        Me.ShrotAdapter.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "DataSet1_Table1", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Column1", "Column1"), New System.Data.Common.DataColumnMapping("Column2", "Column2"), New System.Data.Common.DataColumnMapping("Column3", "Column3")})})
        '
        'ShrotSelectCommand
        '
        Me.ShrotSelectCommand.CommandText = "SELECT F ,Des  FROM Shrot"
        Me.ShrotSelectCommand.UpdatedRowSource = System.Data.UpdateRowSource.None
        '
        'ReportBindingSource
        '
        Me.ReportBindingSource.DataMember = "Table"
        Me.ReportBindingSource.DataSource = Me.ReportData
        '
        'ComBindingSource
        '
        Me.ComBindingSource.DataMember = ResourceStrings.StringTable.GetString(12858)
        Me.ComBindingSource.DataSource = Me.ReportData
        '
        'ShrotBindingSource
        '
        Me.ShrotBindingSource.DataMember = ResourceStrings.StringTable.GetString(13004)
        Me.ShrotBindingSource.DataSource = Me.ReportData
        '
        'AqodBindingSource
        '
        Me.AqodBindingSource.DataMember = ResourceStrings.StringTable.GetString(4186)
        Me.AqodBindingSource.DataSource = Me.ReportData
        '
        'ReportForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(909, 493)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ReportForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.Text = "تقرير معاينة"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.ReportData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.ReportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShrotBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AqodBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ComAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DeleteCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents SelectCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents UpdateCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ReportNumberLabel As System.Windows.Forms.Label
    Friend WithEvents ReportV As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ReportData As LeaseDataSet
    Friend WithEvents ReportAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents ReportSelectCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents AqodAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents AqodSelectCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents ShrotAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents ShrotSelectCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents ReportBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ComBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ShrotBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AqodBindingSource As System.Windows.Forms.BindingSource
End Class
