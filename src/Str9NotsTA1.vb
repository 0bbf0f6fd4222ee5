''' <summary>
''' VoucherEntryForm's statements on the payment vouchers (SndS) and the tenants (Cust). Each is the
''' beginning of a statement: the caller appends the values, quoted or not, as it needs.
''' </summary>
Public Class Str9NotsTA1
    Private Const SndSCols As String = "SndS.Snd_ID, SndS.SndNo, SndS.SndDate, SndS.Mont, SndS.AqarID, SndS.AqarNam, SndS.ID_C, SndS.Nots, SndS.PayTyp, SndS.Bank, Cust.Mobil, Cust.Nam AS CustNam FROM SndS LEFT JOIN Cust ON SndS.ID_C = Cust.ID"
    ''' <summary>The voucher with a Snd_ID, and its tenant's mobile and name.</summary>
    Public Const SrchMnthSnd As String = "SELECT " & SndSCols & " WHERE SndS.Snd_ID="
    Public Const chkSndNo As String = "SELECT COUNT(*) FROM SndS WHERE SndNo="
    ''' <summary>A new tenant: mobile, then name.</summary>
    Public Const InsMstakrgan As String = "INSERT INTO Cust (Mobil, Nam) VALUES ('"
    ''' <summary>The property number used so far under a property name.</summary>
    Public Const AqarIDSmyTsnif As String = "SELECT MAX(AqarID) FROM SndS WHERE AqarNam='"
    ''' <summary>The next property number of a tenant (ID_C).</summary>
    Public Const TsnifMaxIDAqarNew As String = "SELECT MAX(AqarID)+1 FROM SndS WHERE ID_C="
    Public Const InsSndS As String = "INSERT INTO SndS (SndNo, SndDate, SndDateTx, Mont, AqarID, AqarNam, ID_C, Nots, PayTyp, Bank) VALUES ('"
    ''' <summary>The same values as InsSndS, then the Snd_ID of the row they replace.</summary>
    Public Const UpdtSndS1 As String = "REPLACE INTO SndS (SndNo, SndDate, SndDateTx, Mont, AqarID, AqarNam, ID_C, Nots, PayTyp, Bank, Snd_ID) VALUES ('"
    Public Const MaxIDsndS As String = "SELECT MAX(Snd_ID) FROM SndS"
    ''' <summary>The vouchers dated up to a day (text date), for the voucher report, with the amount in
    ''' words (the one parameter).</summary>
    Public Const slctSndS As String = "SELECT ? AS AmountWords, " & SndSCols & " WHERE SndS.SndDateTx <= '"
    Public Const FndMstkrOnMobil As String = "SELECT Nam FROM Cust WHERE Mobil='"
    Public Const FndMstkrOnNam As String = "SELECT Mobil FROM Cust WHERE Nam='"
    Public Const MaxSndNo As String = "SELECT MAX(SndNo) FROM SndS"
End Class
