' The hidden strings as the typed dataset reads them: the same placeholders as ResourceStrings.StringTable.
Namespace Global.Localization
    Public Class StringLookup
        Inherits ResourceStrings.StringTable
    End Class
End Namespace
