''' <summary>
''' The success token that callers compare with what ClssQyery.RunDml returns.
''' </summary>
Public Module ClsMsg
    Public ReadOnly Sucssec As String = ClssQyery.SUCCRSLT
    Public ReadOnly okTostr As String = ClssQyery.SUCCRSLT
End Module
