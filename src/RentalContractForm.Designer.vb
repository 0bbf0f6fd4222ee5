' Designer code of RentalContractForm: the receipt (SndK) entry form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RentalContractForm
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SndNoTx = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DatDP = New System.Windows.Forms.DateTimePicker()
        Me.IDTx = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.MontTx = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.MobilTx = New System.Windows.Forms.TextBox()
        Me.GBros = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.NamTx = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.AqarNamTx = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PayTypCb = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.BankTx = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.NotsTx = New System.Windows.Forms.TextBox()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.BNew = New System.Windows.Forms.Button()
        Me.BSav = New System.Windows.Forms.Button()
        Me.BPrnt = New System.Windows.Forms.Button()
        Me.BExt = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.Dock = DockStyle.Fill
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.AutoSize = True
        Me.TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.AutoSize))
        Me.TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.AutoSize))
        '
        'Label1
        '
        Me.TableLayoutPanel1.Controls.Add(Me.Label1)
        Me.Label1.Name = "Label1"
        Me.Label1.AutoSize = True
        Me.Label1.Text = "رقم السند"
        '
        'SndNoTx
        '
        Me.TableLayoutPanel1.Controls.Add(Me.SndNoTx)
        Me.TableLayoutPanel1.SetColumnSpan(Me.SndNoTx, 2)
        Me.SndNoTx.Name = "SndNoTx"
        Me.SndNoTx.Dock = DockStyle.Fill
        '
        'Label2
        '
        Me.TableLayoutPanel1.Controls.Add(Me.Label2)
        Me.Label2.Name = "Label2"
        Me.Label2.AutoSize = True
        Me.Label2.Text = "التاريخ"
        '
        'DatDP
        '
        Me.TableLayoutPanel1.Controls.Add(Me.DatDP)
        Me.DatDP.Name = "DatDP"
        Me.DatDP.Dock = DockStyle.Fill
        '
        'IDTx
        '
        Me.TableLayoutPanel1.Controls.Add(Me.IDTx)
        Me.IDTx.Name = "IDTx"
        Me.IDTx.AutoSize = True
        Me.IDTx.Visible = False
        '
        'Label3
        '
        Me.TableLayoutPanel1.Controls.Add(Me.Label3)
        Me.Label3.Name = "Label3"
        Me.Label3.AutoSize = True
        Me.Label3.Text = "المبلغ"
        '
        'MontTx
        '
        Me.TableLayoutPanel1.Controls.Add(Me.MontTx)
        Me.MontTx.Name = "MontTx"
        Me.MontTx.Dock = DockStyle.Fill
        '
        'Label10
        '
        Me.TableLayoutPanel1.Controls.Add(Me.Label10)
        Me.Label10.Name = "Label10"
        Me.Label10.AutoSize = True
        '
        'Label4
        '
        Me.TableLayoutPanel1.Controls.Add(Me.Label4)
        Me.Label4.Name = "Label4"
        Me.Label4.AutoSize = True
        Me.Label4.Text = "الجوال"
        '
        'MobilTx
        '
        Me.TableLayoutPanel1.Controls.Add(Me.MobilTx)
        Me.MobilTx.Name = "MobilTx"
        Me.MobilTx.Dock = DockStyle.Fill
        '
        'GBros
        '
        Me.TableLayoutPanel1.Controls.Add(Me.GBros)
        Me.GBros.Name = "GBros"
        Me.GBros.AutoSize = True
        Me.GBros.Text = "..."
        '
        'Label5
        '
        Me.TableLayoutPanel1.Controls.Add(Me.Label5)
        Me.Label5.Name = "Label5"
        Me.Label5.AutoSize = True
        Me.Label5.Text = "الاسم"
        '
        'NamTx
        '
        Me.TableLayoutPanel1.Controls.Add(Me.NamTx)
        Me.NamTx.Name = "NamTx"
        Me.NamTx.Dock = DockStyle.Fill
        '
        'Label11
        '
        Me.TableLayoutPanel1.Controls.Add(Me.Label11)
        Me.Label11.Name = "Label11"
        Me.Label11.AutoSize = True
        '
        'Label6
        '
        Me.TableLayoutPanel1.Controls.Add(Me.Label6)
        Me.Label6.Name = "Label6"
        Me.Label6.AutoSize = True
        Me.Label6.Text = "العقار"
        '
        'AqarNamTx
        '
        Me.TableLayoutPanel1.Controls.Add(Me.AqarNamTx)
        Me.AqarNamTx.Name = "AqarNamTx"
        Me.AqarNamTx.Dock = DockStyle.Fill
        '
        'Label12
        '
        Me.TableLayoutPanel1.Controls.Add(Me.Label12)
        Me.Label12.Name = "Label12"
        Me.Label12.AutoSize = True
        '
        'Label7
        '
        Me.TableLayoutPanel1.Controls.Add(Me.Label7)
        Me.Label7.Name = "Label7"
        Me.Label7.AutoSize = True
        Me.Label7.Text = "طريقة الدفع"
        '
        'PayTypCb
        '
        Me.TableLayoutPanel1.Controls.Add(Me.PayTypCb)
        Me.PayTypCb.Name = "PayTypCb"
        Me.PayTypCb.Dock = DockStyle.Fill
        Me.PayTypCb.DropDownStyle = ComboBoxStyle.DropDownList
        Me.PayTypCb.Items.AddRange(New Object() {"نقدا", "شيك", "تحويل بنكي"})
        '
        'Label13
        '
        Me.TableLayoutPanel1.Controls.Add(Me.Label13)
        Me.Label13.Name = "Label13"
        Me.Label13.AutoSize = True
        '
        'Label8
        '
        Me.TableLayoutPanel1.Controls.Add(Me.Label8)
        Me.Label8.Name = "Label8"
        Me.Label8.AutoSize = True
        Me.Label8.Text = "البنك"
        '
        'BankTx
        '
        Me.TableLayoutPanel1.Controls.Add(Me.BankTx)
        Me.BankTx.Name = "BankTx"
        Me.BankTx.Dock = DockStyle.Fill
        '
        'Label14
        '
        Me.TableLayoutPanel1.Controls.Add(Me.Label14)
        Me.Label14.Name = "Label14"
        Me.Label14.AutoSize = True
        '
        'Label9
        '
        Me.TableLayoutPanel1.Controls.Add(Me.Label9)
        Me.Label9.Name = "Label9"
        Me.Label9.AutoSize = True
        Me.Label9.Text = "البيان"
        '
        'NotsTx
        '
        Me.TableLayoutPanel1.Controls.Add(Me.NotsTx)
        Me.NotsTx.Name = "NotsTx"
        Me.NotsTx.Dock = DockStyle.Fill
        Me.NotsTx.Multiline = True
        Me.NotsTx.Height = 60
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Dock = DockStyle.Bottom
        Me.FlowLayoutPanel1.AutoSize = True
        '
        'BNew
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.BNew)
        Me.BNew.Name = "BNew"
        Me.BNew.AutoSize = True
        Me.BNew.Text = "جديد"
        '
        'BSav
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.BSav)
        Me.BSav.Name = "BSav"
        Me.BSav.AutoSize = True
        Me.BSav.Text = "حفظ"
        '
        'BPrnt
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.BPrnt)
        Me.BPrnt.Name = "BPrnt"
        Me.BPrnt.AutoSize = True
        Me.BPrnt.Text = "طباعة"
        '
        'BExt
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.BExt)
        Me.BExt.Name = "BExt"
        Me.BExt.AutoSize = True
        Me.BExt.Text = "خروج"
        '
        'RentalContractForm
        '
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.ClientSize = New System.Drawing.Size(520, 400)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.RightToLeft = RightToLeft.Yes
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = "سند قبض"
        Me.Name = "RentalContractForm"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SndNoTx As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DatDP As System.Windows.Forms.DateTimePicker
    Friend WithEvents IDTx As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents MontTx As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents MobilTx As System.Windows.Forms.TextBox
    Friend WithEvents GBros As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents NamTx As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents AqarNamTx As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PayTypCb As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents BankTx As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents NotsTx As System.Windows.Forms.TextBox
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents BNew As System.Windows.Forms.Button
    Friend WithEvents BSav As System.Windows.Forms.Button
    Friend WithEvents BPrnt As System.Windows.Forms.Button
    Friend WithEvents BExt As System.Windows.Forms.Button
End Class
