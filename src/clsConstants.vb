''' <summary>
''' PaidWay's constants (it imports this class).
''' </summary>
Public Class clsConstants
    ''' <summary>The key Enter is turned into, to move to the next control.</summary>
    Public Const NxtCon As String = "{TAB}"
    ''' <summary>The one character besides digits that the notes box accepts.</summary>
    Public Const PntVar As String = "."
    Public Const msgPayTypCh As String = "يرجى اختيار طريقة الدفع"
    Public Const NoPayValMsg As String = "لم يتم إدخال مبلغ، هل تريد المتابعة؟"
    Public Const SndNoInvalidMsg As String = "رقم السند موجود مسبقا"
    ''' <summary>Counts the receipts with a number; the caller appends the number.</summary>
    Public Const XmlQSndNo As String = "SELECT COUNT(*) FROM SndK WHERE SndNo="
End Class
