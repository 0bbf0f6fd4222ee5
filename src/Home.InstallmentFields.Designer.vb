Partial Class Home
    Inherits System.Windows.Forms.Form

    Friend WithEvents TL2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents EndEgarTx As System.Windows.Forms.TextBox
    Friend WithEvents EndEgarDP As System.Windows.Forms.DateTimePicker
    Friend WithEvents EndEgar_Prv As System.Windows.Forms.DateTimePicker
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents BaqyDG As System.Windows.Forms.Label
    Friend WithEvents MonteDG As System.Windows.Forms.Label
    Friend WithEvents ContDG As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PaidDG As System.Windows.Forms.Label
    Friend WithEvents PnlDgv1 As System.Windows.Forms.Panel
    Friend WithEvents PanelEdt As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel9 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents DofatNoTx As System.Windows.Forms.TextBox
    Friend WithEvents DatToP As System.Windows.Forms.DateTimePicker
    Friend WithEvents DatMnP As System.Windows.Forms.DateTimePicker
    Friend WithEvents MonteTx As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel10 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OkBut As System.Windows.Forms.Button
    Friend WithEvents DeltBut As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Aqod_DofDGV As System.Windows.Forms.DataGridView
    Friend WithEvents Tnql As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Add_New As System.Windows.Forms.ToolStripLabel
    Friend WithEvents MovFrst As System.Windows.Forms.ToolStripButton
    Friend WithEvents Movprv As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MovNxt As System.Windows.Forms.ToolStripButton
    Friend WithEvents MovLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents TSDViowRow As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents TSMAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM1000 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM500 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM100 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM50 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM25 As System.Windows.Forms.ToolStripMenuItem

End Class
