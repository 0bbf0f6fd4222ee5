<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class APPSMS
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    Friend WithEvents tabSMSapplication As System.Windows.Forms.TabControl
    Friend WithEvents tbPortSettings As System.Windows.Forms.TabPage
    Friend ConnectGroup As System.Windows.Forms.GroupBox
    Friend WithEvents WriteTimeOutTx As System.Windows.Forms.TextBox
    Friend WithEvents ReadTimeOutTx As System.Windows.Forms.TextBox
    Friend WithEvents label7 As System.Windows.Forms.Label
    Friend WithEvents label6 As System.Windows.Forms.Label
    Friend WithEvents label5 As System.Windows.Forms.Label
    Friend WithEvents label4 As System.Windows.Forms.Label
    Friend WithEvents label3 As System.Windows.Forms.Label
    Friend WithEvents label2 As System.Windows.Forms.Label
    Friend WithEvents label1 As System.Windows.Forms.Label
    Friend WithEvents tbSendSMS As System.Windows.Forms.TabPage
    Friend WithEvents gboSendSMS As System.Windows.Forms.GroupBox
    Friend WithEvents label8 As System.Windows.Forms.Label
    Friend WithEvents btnSendSMS As System.Windows.Forms.Button
    Friend WithEvents label9 As System.Windows.Forms.Label
    Friend WithEvents txtSIM As System.Windows.Forms.TextBox
    Friend WithEvents txtMessage As System.Windows.Forms.TextBox
    Friend WithEvents GropConnStatus As System.Windows.Forms.GroupBox
    Friend WithEvents BDisc As System.Windows.Forms.Button
    Friend WithEvents lblConnectionStatus As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents MsgErr As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ButGrop As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents ImportFile As System.Windows.Forms.Button
    Friend WithEvents TbContinSms As System.Windows.Forms.TabPage
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents LstColm As System.Windows.Forms.ListBox
    Friend WithEvents Butsav As System.Windows.Forms.Button
    Friend WithEvents SmsContinTx As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents CMStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BCancl As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Butcopy As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents PnlShow As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents MopilyWs As System.Windows.Forms.Button
    Friend WithEvents ModemSms As System.Windows.Forms.Button
    Friend WithEvents PrvBtn As System.Windows.Forms.Button
    Friend WithEvents PortNameCb As System.Windows.Forms.ComboBox
    Friend WithEvents bulksms As System.Windows.Forms.Button
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Gropbulksms As System.Windows.Forms.GroupBox
    Friend WithEvents SenderSmsTx As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents PassSmsTx As System.Windows.Forms.TextBox
    Friend WithEvents UserSmsTx As System.Windows.Forms.TextBox
    Friend WithEvents TbContinSmsAkd As System.Windows.Forms.TabPage
    Friend WithEvents ButcopyAkd As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents LstColmAkd As System.Windows.Forms.ListBox
    Friend WithEvents ButsavAkd As System.Windows.Forms.Button
    Friend WithEvents SmsContinAkdTx As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel7 As System.Windows.Forms.LinkLabel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CodSendTx As System.Windows.Forms.TextBox
    Friend WithEvents JsonCb As System.Windows.Forms.CheckBox
    Friend WithEvents CompanySmsTx As System.Windows.Forms.TextBox
    Friend WithEvents CodSendCb As System.Windows.Forms.CheckBox
    Friend WithEvents SecondLabel As System.Windows.Forms.Label
    Friend WithEvents FirstLabel As System.Windows.Forms.Label
    Friend WithEvents FifthLabel As System.Windows.Forms.Label
    Friend WithEvents FourthLabel As System.Windows.Forms.Label
    Friend WithEvents SixthLabel As System.Windows.Forms.Label
    Friend WithEvents ThirdLabel As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TblTx As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents StrContintTx As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents UrlSendSmsTx As System.Windows.Forms.TextBox
    Friend WithEvents Pnl1 As System.Windows.Forms.Panel
    Friend WithEvents encodTx As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents EncodingTx As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents MobilTx As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label

    Private _lastStatus As String
    Private _savedSettings As Object
    Private _pendingValue As Object
    Private _lastValue As Object
    Private _lastApiResult As String
    Private ReadOnly ContentGroup As New System.Windows.Forms.GroupBox
End Class
