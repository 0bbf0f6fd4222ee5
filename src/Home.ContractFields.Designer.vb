Partial Class Home
    Inherits System.Windows.Forms.Form

    Friend WithEvents BFind As Button
    Friend WithEvents BDelt As Button
    Friend WithEvents BPrnt As Button
    Friend WithEvents BReNew As Button
    Friend WithEvents BEndAkd As Button
    Friend WithEvents TableLayoutPanel12 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel14 As TableLayoutPanel
    Friend WithEvents Label3 As Label
    Friend WithEvents NotsTx As TextBox
    Friend WithEvents TableLayoutPanel15 As TableLayoutPanel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents DatTx As TextBox
    Friend WithEvents DatDb As DateTimePicker
    Friend WithEvents Label1 As Label
    Friend WithEvents MoagrCB As CheckBox
    Friend WithEvents TableLayoutPanel8 As TableLayoutPanel
    Friend WithEvents MalkMobilTx As TextBox
    Friend WithEvents MalkNamTx As TextBox
    Friend WithEvents MalkBros As Button
    Friend WithEvents Pnl_Cust As Panel
    Friend WithEvents TLCust As TableLayoutPanel
    Friend WithEvents TableLayoutPanel16 As TableLayoutPanel
    Friend WithEvents AmelNamTx As TextBox
    Friend WithEvents AmelMobilLb As Label
    Friend WithEvents AmelMobilTx As TextBox
    Friend WithEvents AmelBros As Button
    Friend WithEvents TableLayoutPanel18 As TableLayoutPanel
    Friend WithEvents Label2 As Label
    Friend WithEvents AkdNoTx As TextBox
    Friend WithEvents PricEgarTx As TextBox
    Friend WithEvents TL1 As TableLayoutPanel
    Friend WithEvents Label5 As Label
    Friend WithEvents BMdh As Button
    Friend WithEvents Panel4 As Panel
    Friend WithEvents StartEgarTx As TextBox
    Friend WithEvents StartEgarDP As DateTimePicker
    Friend WithEvents StartEgar_Prv As DateTimePicker
    Friend WithEvents PricEgar_Prv As TextBox
    Friend WithEvents TL3 As TableLayoutPanel
    Friend WithEvents PirodTypCB As ComboBox
    Friend WithEvents PirodRqmTx As NumericUpDown
    Friend WithEvents PirodB As Button
    Friend WithEvents BPirod As Button
End Class
