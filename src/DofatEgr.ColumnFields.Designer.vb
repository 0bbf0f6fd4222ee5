Partial Class DofatEgr
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents ButBack As System.Windows.Forms.Button
    Friend WithEvents IdColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SmsColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AkdNoColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DofatTypeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmelNam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PropertyNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DofatNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Monte As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FromDateTextColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToDateTextColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DRqmColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Paid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RemainingColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nots As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WsfColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmelMobil As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContractIdColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SendDateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SendDateTextColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FromDateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToDateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SelectColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SendNoColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayTyp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Bank As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DofatDPMn As System.Windows.Forms.DateTimePicker
    Friend WithEvents MonthYearPicker1 As MonthYearPicker
End Class
