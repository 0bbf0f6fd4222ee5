Partial Class MainAqr
    Inherits System.Windows.Forms.Form

    Friend WithEvents ButSms As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PnlEsharShow As System.Windows.Forms.Panel
    Friend WithEvents ViewPanel As System.Windows.Forms.Panel
    Friend WithEvents AkdDateLabel As System.Windows.Forms.Label
    Friend WithEvents DofDate As System.Windows.Forms.Label
    Friend WithEvents Clos2 As System.Windows.Forms.LinkLabel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TitlAkd As System.Windows.Forms.LinkLabel
    Friend WithEvents AkdPanel As System.Windows.Forms.TableLayoutPanel
    Private WithEvents AkdSms As System.Windows.Forms.Button
    Private WithEvents AkdEmil As System.Windows.Forms.Button
    Friend WithEvents DofPanel As System.Windows.Forms.TableLayoutPanel
    Private WithEvents DofSms As System.Windows.Forms.Button
    Private WithEvents DofEmil As System.Windows.Forms.Button
    Friend WithEvents TitlDof As System.Windows.Forms.LinkLabel
    Friend WithEvents PnlSend As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents WaitSend As System.Windows.Forms.PictureBox
    Friend WithEvents SendReslt As System.Windows.Forms.Label
    Friend WithEvents Clos1 As System.Windows.Forms.LinkLabel
    Friend WithEvents MessageLabel As System.Windows.Forms.Label
    Friend WithEvents SendSucesTx As System.Windows.Forms.LinkLabel
    Friend WithEvents SendErrTx As System.Windows.Forms.LinkLabel
    Private WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Hrka As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Data As LeaseDataSet
    Friend WithEvents FormDataAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Command17 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Command18 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Command19 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Command20 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents ButDashbord As System.Windows.Forms.Button
    Friend WithEvents Compact As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents emilLb As System.Windows.Forms.LinkLabel
    Friend WithEvents TlWeb As System.Windows.Forms.LinkLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
End Class
