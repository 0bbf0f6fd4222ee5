' Designer code of CustR: the parties screen MainAqr shows in its panel.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CustR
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.CustDGV = New System.Windows.Forms.DataGridView()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.titlForm = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SerchTx = New System.Windows.Forms.TextBox()
        Me.BNew = New System.Windows.Forms.Button()
        Me.BViow = New System.Windows.Forms.Button()
        Me.BExt = New System.Windows.Forms.Button()
        Me.IDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NamColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MobilColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SuspendLayout()
        '
        'CustDGV
        '
        Me.CustDGV.Name = "CustDGV"
        Me.CustDGV.Dock = DockStyle.Fill
        Me.CustDGV.ReadOnly = True
        Me.CustDGV.AllowUserToAddRows = False
        Me.CustDGV.AllowUserToDeleteRows = False
        Me.CustDGV.AutoGenerateColumns = False
        Me.CustDGV.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Me.CustDGV.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        Me.CustDGV.Columns.AddRange(New DataGridViewColumn() {Me.IDColumn, Me.NamColumn, Me.MobilColumn})
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.Dock = DockStyle.Top
        Me.TableLayoutPanel1.ColumnCount = 6
        Me.TableLayoutPanel1.AutoSize = True
        '
        'titlForm
        '
        Me.TableLayoutPanel1.Controls.Add(Me.titlForm)
        Me.titlForm.Name = "titlForm"
        Me.titlForm.AutoSize = True
        Me.titlForm.Text = "العملاء"
        '
        'Label1
        '
        Me.TableLayoutPanel1.Controls.Add(Me.Label1)
        Me.Label1.Name = "Label1"
        Me.Label1.AutoSize = True
        Me.Label1.Text = "بحث"
        '
        'SerchTx
        '
        Me.TableLayoutPanel1.Controls.Add(Me.SerchTx)
        Me.SerchTx.Name = "SerchTx"
        Me.SerchTx.Width = 250
        '
        'BNew
        '
        Me.TableLayoutPanel1.Controls.Add(Me.BNew)
        Me.BNew.Name = "BNew"
        Me.BNew.AutoSize = True
        Me.BNew.Text = "جديد"
        '
        'BViow
        '
        Me.TableLayoutPanel1.Controls.Add(Me.BViow)
        Me.BViow.Name = "BViow"
        Me.BViow.AutoSize = True
        Me.BViow.Text = "عرض"
        '
        'BExt
        '
        Me.TableLayoutPanel1.Controls.Add(Me.BExt)
        Me.BExt.Name = "BExt"
        Me.BExt.AutoSize = True
        Me.BExt.Text = "خروج"
        '
        'IDColumn
        '
        Me.IDColumn.Name = "IDColumn"
        Me.IDColumn.DataPropertyName = "ID"
        Me.IDColumn.Visible = False
        '
        'NamColumn
        '
        Me.NamColumn.Name = "NamColumn"
        Me.NamColumn.DataPropertyName = "Nam"
        Me.NamColumn.HeaderText = "الاسم"
        '
        'MobilColumn
        '
        Me.MobilColumn.Name = "MobilColumn"
        Me.MobilColumn.DataPropertyName = "Mobil"
        Me.MobilColumn.HeaderText = "الجوال"
        '
        'CustR
        '
        Me.Controls.Add(Me.CustDGV)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.ClientSize = New System.Drawing.Size(800, 500)
        Me.FormBorderStyle = FormBorderStyle.None
        Me.KeyPreview = True
        Me.RightToLeft = RightToLeft.Yes
        Me.Text = "العملاء"
        Me.Name = "CustR"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents CustDGV As System.Windows.Forms.DataGridView
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents titlForm As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SerchTx As System.Windows.Forms.TextBox
    Friend WithEvents BNew As System.Windows.Forms.Button
    Friend WithEvents BViow As System.Windows.Forms.Button
    Friend WithEvents BExt As System.Windows.Forms.Button
    Friend WithEvents IDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NamColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MobilColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
