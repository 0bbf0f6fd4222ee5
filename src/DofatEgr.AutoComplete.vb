' Fills the form's autocomplete lists from shared lookup data and sets up its first view. Each
' list is loaded into SharedState.CodeSuggestions and handed to a text box straight after, so
' TsnifTx follows the typed name and reloads once that box validates.
Imports App.Persistence
Partial Public Class DofatEgr
#Region "AutoComplete"
    Private Sub InitializeAutoComplete()
        SharedState.LoadAutoCompleteData(SharedState.BuildSelectClause("", ResourceStrings.StringTable.GetString(38456)))
        NameTextBox.AutoCompleteCustomSource = SharedState.CodeSuggestions
        ' NameTextBox gets the first result before this second load, which queries by the trimmed,
        ' quoted name.
        SharedState.LoadAutoCompleteData(SharedState.QuoteIdentifier(Trim(NameTextBox.Text)))
        TsnifTx.AutoCompleteCustomSource = SharedState.CodeSuggestions
    End Sub
    Private Sub UpdateSuggestions(e As Object, m As EventArgs) Handles NameTextBox.Validated
        Try
            SharedState.LoadAutoCompleteData(SharedState.QuoteIdentifier(Trim(NameTextBox.Text)))
            TsnifTx.AutoCompleteCustomSource = SharedState.CodeSuggestions
        Catch ex As Exception
            ' A failed reload only beeps, so TsnifTx keeps its earlier suggestions.
            Beep()
        End Try
    End Sub
#End Region
    Private Sub InitializeForm(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ButMaximize.PerformClick()
            ' A stored value of 0 shows ButBack; any other value shows the month picker.
            If SharedState.LocalIni.GetInteger(ResourceStrings.StringTable.GetString(58362), ResourceStrings.StringTable.GetString(58388), 0) = 0 Then
                ButBack.Visible = True
            Else
                MonthYearPicker1.Visible = True
            End If
            ' With ExpiryDays of 30, the date is 30 days from now, and it filters the fill.
            DofatDP.Value = Now.AddDays(SharedState.ExpiryDays)
            DofatFill(ResourceStrings.StringTable.GetString(58410) & SharedState.FormatDateForReport(CStr(DofatDP.Value)) & ResourceStrings.StringTable.GetString(38514), False)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub
    Private Sub ButClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButClose.Click, BClos.Click
        Try
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub
End Class
