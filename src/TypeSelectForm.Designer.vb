<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TypeSelectForm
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
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TypeCombo = New System.Windows.Forms.ComboBox()
        Me.Source = New System.Windows.Forms.BindingSource(Me.components)
        Me.Data = New EjarPro.LeaseDataSet()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.TypeAdapter = New System.Data.OleDb.OleDbDataAdapter()
        Me.InsertCmd = New System.Data.OleDb.OleDbCommand()
        Me.SelectCmd = New System.Data.OleDb.OleDbCommand()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.Source, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Data, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TypeCombo, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 0, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(4)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(233, 68)
        Me.TableLayoutPanel2.TabIndex = 9
        '
        'TypeCombo
        '
        Me.TypeCombo.BackColor = System.Drawing.SystemColors.Info
        Me.TypeCombo.DataSource = Me.Source
        Me.TypeCombo.DisplayMember = "TypAqr"
        Me.TypeCombo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TypeCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TypeCombo.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.TypeCombo.FormattingEnabled = True
        Me.TypeCombo.Location = New System.Drawing.Point(10, 35)
        Me.TypeCombo.Margin = New System.Windows.Forms.Padding(10, 1, 10, 1)
        Me.TypeCombo.Name = "TypCb"
        Me.TypeCombo.Size = New System.Drawing.Size(213, 26)
        Me.TypeCombo.TabIndex = 7
        Me.TypeCombo.ValueMember = "TypAqr"
        '
        'Source
        '
        Me.Source.DataMember = Me.Data.Aqod.TableName
        Me.Source.DataSource = Me.Data
        '
        'Data
        '
        Me.Data.DataSetName = "AQR_DS"
        Me.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Arial Black", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(4, 4)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(225, 26)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "نوع العقد"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.OK_Button.AutoSize = True
        Me.OK_Button.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OK_Button.Font = New System.Drawing.Font("Arial Black", 10.0!, System.Drawing.FontStyle.Bold)
        Me.OK_Button.ForeColor = System.Drawing.Color.White
        Me.OK_Button.Image = Global.App.ImageAssets.ImageResources.BitmapResource59()
        Me.OK_Button.Location = New System.Drawing.Point(67, 72)
        Me.OK_Button.Margin = New System.Windows.Forms.Padding(30, 3, 3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(103, 38)
        Me.OK_Button.TabIndex = 10
        Me.OK_Button.Text = "OK"
        Me.OK_Button.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OK_Button.UseVisualStyleBackColor = False
        '
        'TypeAdapter
        '
        Me.TypeAdapter.InsertCommand = Me.InsertCmd
        Me.TypeAdapter.SelectCommand = Me.SelectCmd
        '
        'TypeSelectForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ClientSize = New System.Drawing.Size(229, 116)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Font = New System.Drawing.Font("Arial Black", 10.0!)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TypAqr"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "نوع العقد"
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.Source, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Data, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TypeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Data As EjarPro.LeaseDataSet
    Friend WithEvents Source As System.Windows.Forms.BindingSource
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents TypeAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents InsertCmd As System.Data.OleDb.OleDbCommand
    Friend WithEvents SelectCmd As System.Data.OleDb.OleDbCommand
End Class
