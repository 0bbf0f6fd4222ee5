' Designer code of Cust: the card of one party (owner or tenant).
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Cust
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
        Me.TypCb = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NamTx = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.MobilTx = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.AdresTx = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.NotsTx = New System.Windows.Forms.TextBox()
        Me.IDLabel = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.BSav = New System.Windows.Forms.Button()
        Me.BAlbum = New System.Windows.Forms.Button()
        Me.BExt = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.Dock = DockStyle.Fill
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.AutoSize = True
        Me.TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.AutoSize))
        Me.TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0!))
        '
        'Label1
        '
        Me.TableLayoutPanel1.Controls.Add(Me.Label1)
        Me.Label1.Name = "Label1"
        Me.Label1.AutoSize = True
        Me.Label1.Text = "النوع"
        '
        'TypCb
        '
        Me.TableLayoutPanel1.Controls.Add(Me.TypCb)
        Me.TypCb.Name = "TypCb"
        Me.TypCb.Dock = DockStyle.Fill
        Me.TypCb.DropDownStyle = ComboBoxStyle.DropDownList
        Me.TypCb.Items.AddRange(New Object() {"مالك", "مستأجر"})
        '
        'Label2
        '
        Me.TableLayoutPanel1.Controls.Add(Me.Label2)
        Me.Label2.Name = "Label2"
        Me.Label2.AutoSize = True
        Me.Label2.Text = "الاسم"
        '
        'NamTx
        '
        Me.TableLayoutPanel1.Controls.Add(Me.NamTx)
        Me.NamTx.Name = "NamTx"
        Me.NamTx.Dock = DockStyle.Fill
        '
        'Label3
        '
        Me.TableLayoutPanel1.Controls.Add(Me.Label3)
        Me.Label3.Name = "Label3"
        Me.Label3.AutoSize = True
        Me.Label3.Text = "الجوال"
        '
        'MobilTx
        '
        Me.TableLayoutPanel1.Controls.Add(Me.MobilTx)
        Me.MobilTx.Name = "MobilTx"
        Me.MobilTx.Dock = DockStyle.Fill
        '
        'Label4
        '
        Me.TableLayoutPanel1.Controls.Add(Me.Label4)
        Me.Label4.Name = "Label4"
        Me.Label4.AutoSize = True
        Me.Label4.Text = "العنوان"
        '
        'AdresTx
        '
        Me.TableLayoutPanel1.Controls.Add(Me.AdresTx)
        Me.AdresTx.Name = "AdresTx"
        Me.AdresTx.Dock = DockStyle.Fill
        '
        'Label5
        '
        Me.TableLayoutPanel1.Controls.Add(Me.Label5)
        Me.Label5.Name = "Label5"
        Me.Label5.AutoSize = True
        Me.Label5.Text = "ملاحظات"
        '
        'NotsTx
        '
        Me.TableLayoutPanel1.Controls.Add(Me.NotsTx)
        Me.NotsTx.Name = "NotsTx"
        Me.NotsTx.Dock = DockStyle.Fill
        Me.NotsTx.Multiline = True
        Me.NotsTx.Height = 60
        '
        'IDLabel
        '
        Me.TableLayoutPanel1.Controls.Add(Me.IDLabel)
        Me.IDLabel.Name = "IDLabel"
        Me.IDLabel.AutoSize = True
        Me.IDLabel.Visible = False
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Dock = DockStyle.Bottom
        Me.FlowLayoutPanel1.AutoSize = True
        '
        'BSav
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.BSav)
        Me.BSav.Name = "BSav"
        Me.BSav.AutoSize = True
        Me.BSav.Text = "حفظ"
        '
        'BAlbum
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.BAlbum)
        Me.BAlbum.Name = "BAlbum"
        Me.BAlbum.AutoSize = True
        Me.BAlbum.Text = "الصور"
        '
        'BExt
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.BExt)
        Me.BExt.Name = "BExt"
        Me.BExt.AutoSize = True
        Me.BExt.Text = "خروج"
        '
        'Cust
        '
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.ClientSize = New System.Drawing.Size(460, 300)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.RightToLeft = RightToLeft.Yes
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = "بطاقة عميل"
        Me.Name = "Cust"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TypCb As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NamTx As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents MobilTx As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents AdresTx As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents NotsTx As System.Windows.Forms.TextBox
    Friend WithEvents IDLabel As System.Windows.Forms.Label
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents BSav As System.Windows.Forms.Button
    Friend WithEvents BAlbum As System.Windows.Forms.Button
    Friend WithEvents BExt As System.Windows.Forms.Button
End Class
