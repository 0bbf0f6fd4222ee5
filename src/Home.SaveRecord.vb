' Saves the rental record shown on the Home form by building SQL text from the form's controls and
' running it through CurrentQuery.RunDml. SaveRecord first calls the stored procedure
' SpUpdtEjar_V1 with the record's fields. Only if that returns ClssQyery.SUCCRSLT does it build a
' second batch, which may soft-delete the Aqod and Ejar rows, sets the tenant card type, and
' updates or inserts an Aqod row for each qualifying grid line. The outcome is left in _lastResult
' for the rest of the class. QuoteSql escapes text values spliced into the SQL, and
' BuildDisplayName composes a short label from the address controls.
Imports App.Persistence

Partial Public Class Home
    Inherits Form

    ''' <summary>
    ''' Holds the SQL being built; it is used first for the stored-procedure call, then cleared and
    ''' reused for the follow-up batch.
    ''' </summary>
    Private _sqlText As String

    ''' <summary>
    ''' Stops after the stored procedure if it fails, so the follow-up batch never runs against a
    ''' record that was not saved.
    ''' </summary>
    Private Sub SaveRecord()
        Try
            ' Later paths overwrite this with RunDml's result, a batch piece's result or an
            ' exception message.
            _lastResult = "FAIL"

            Dim EjrN As String = "0"

            Dim jnr As Double

            ' When the button caption matches PricEgarT1's text, the typed price in PricEgarTx is
            ' used; otherwise the value in MonteDG is used.
            If PricEgarBtn.Text = PricEgarT1.Text Then
                jnr = SharedState.ToDoubleSafe(PricEgarTx.Text)
            Else
                jnr = SharedState.ToDoubleSafe(MonteDG.Text)
            End If
            ' EjrN stays "0" unless AqarNoTx parses to a positive number, e.g. "12" gives "12"
            ' while "-3" keeps "0".
            If SharedState.ToLongSafe(AqarNoTx.Text, 0) > 0 Then EjrN = CStr(SharedState.ToLongSafe(AqarNoTx.Text, 0))

            ' Each date is passed twice, once converted by FormatDateForSql to yyyy-MM-dd and once
            ' as the raw text. The last four text values use N'' literals to keep Unicode text.
            ' The final argument is the record ID from IdLabel.
            _sqlText = "EXEC SpUpdtEjar_V1 '" & QuoteSql(Trim(_typeText)) & "','" & QuoteSql(Trim(AqarNamTx.Text)) & "','" & QuoteSql(Trim(BuildNamTx.Text)) & "'," & SharedState.ToLongSafe(CStr(_contractTypeIndex), 0) _
                & ",'" & QuoteSql(Trim(_tabqText)) & "','" & EjrN & "','" & QuoteSql(Trim(AdresTx.Text)) & "'," _
                & SharedState.BoolToVbInt(MoagrCB.Checked) & ",'" & QuoteSql(Trim(AkdNoTx.Text)) & "','" & SharedState.FormatDateForSql(DatTx.Text, "yyyy-MM-dd") & "','" & QuoteSql(DatTx.Text) _
                & "'," & jnr & "," & SharedState.ToDoubleSafe(PricEgarTx.Text) & "," & SharedState.ToDoubleSafe(TaminMontTx.Text) & "," & SharedState.ToDoubleSafe(ZydaNsbaTx.Text) & "," & SharedState.ToLongSafe(ZydaNsbaTx.Tag.ToString, 0) & "," & SharedState.ToLongSafe(IdATLabel.Text, 0) _
                & "," & SharedState.ToLongSafe(IdMTLabel.Text, 0) & ",'" & SharedState.FormatDateForSql(StartEgarTx.Text, "yyyy-MM-dd") &
                "','" & QuoteSql(StartEgarTx.Text) & "','" & SharedState.FormatDateForSql(EndEgarTx.Text, "yyyy-MM-dd") & "','" & QuoteSql(EndEgarTx.Text) & "'," & SharedState.ToLongSafe(CStr(PirodRqmTx.Value), 0) _
                & ",'" & QuoteSql(_periodType) & "',N'" & QuoteSql(Elec3dadTx.Text) & "',N'" & QuoteSql(Watr3dadTx.Text) _
                & "',N'" & QuoteSql(NotsTx.Text) & "',N'" & QuoteSql(NotSelTx.Text) & "'," & SharedState.ToLongSafe(IdLabel.Text, 0)
            _lastResult = CurrentQuery.RunDml(_sqlText, False)
            If _lastResult <> ClssQyery.SUCCRSLT Then Exit Sub

            _sqlText = ""

            ' Soft delete happens only for the ReNew_Dlt action with a positive paid amount; both
            ' the contracts and their Ejar row get IsDlt=1 and the server date.
            If CurrentAction = ReNew_Dlt.Name And SharedState.ToDoubleSafe(PaidDG.Text) > 0 Then
                _sqlText = "UPDATE Aqod SET IsDlt=1,DELETER='" & QuoteSql(AkdNoTx.Text) & "',DDate=getdate() WHERE EjarID=" & SharedState.ToLongSafe(IdLabel.Text, 0)
                _sqlText &= ";UPDATE Ejar SET IsDlt=1,DDate=getdate() WHERE ID=" & SharedState.ToLongSafe(IdLabel.Text, 0)
            End If

            ' This statement is always appended, and it is joined to the others by spaces or a
            ' semicolon rather than line breaks.
            _sqlText &= "  UPDATE Aqod SET TenentCardTyp='" & QuoteSql(SelectedIds) & "' WHERE EjarID=" & SharedState.ToLongSafe(IdLabel.Text, 0)

            If MoagrCB.Checked = True Then
                Dim i As Integer = 0
                Dim aqr As String, TenBrth, IDexDate, MonthlyVal, AqodMonthVal, EgarMont, MstndMadad, TaznNsba As String

                ' i is advanced only for non-new rows, so it matches the row index while the
                ' new-row placeholder is last. Rows without a positive value in column 14 are
                ' skipped but still advance i.
                For Each rows As DataGridViewRow In Aqod_DofDGV.Rows
                    If Not rows.IsNewRow() Then
                        If SharedState.ToLongSafe(Aqod_DofDGV.Item(14, i).Value.ToString, 0) > 0 Then
                            aqr = Aqod_DofDGV.Item(14, i).Value.ToString
                            TenBrth = Aqod_DofDGV.Item(15, i).Value.ToString
                            IDexDate = Aqod_DofDGV.Item(16, i).Value.ToString
                            MonthlyVal = Aqod_DofDGV.Item(17, i).Value.ToString
                            AqodMonthVal = Aqod_DofDGV.Item(18, i).Value.ToString
                            EgarMont = Aqod_DofDGV.Item(19, i).Value.ToString
                            MstndMadad = Aqod_DofDGV.Item(20, i).Value.ToString
                            TaznNsba = Aqod_DofDGV.Item(21, i).Value.ToString
                            ' For any contract type but the first, the ID expiry date is reset to "0"
                            ' before it is formatted and stored.
                            If _contractTypeIndex > 0 Then IDexDate = "0"
                            ' Column 1 holds an existing Aqod ID. A positive ID updates that row,
                            ' and zero or unparsable text inserts a new row linked to this record.
                            idrow = CInt(SharedState.ToLongSafe(Aqod_DofDGV.Item(1, i).Value.ToString, 0))
                            If idrow > 0 Then
                                _sqlText &= " UPDATE Aqod SET EjarID=" & SharedState.ToLongSafe(IdLabel.Text, 0) & ",TenentAqr=" & SharedState.ToLongSafe(aqr, 0) & ",TenentBrthDate='" & SharedState.FormatDateForSql(TenBrth, "yyyy-MM-dd") & "',IDEXDate='" & SharedState.FormatDateForSql(IDexDate, "yyyy-MM-dd") & "',TenentBrthDate_Hijri='" & QuoteSql(TenBrth) & "',IDEXDate_Hijri='" & QuoteSql(IDexDate) _
                                           & "',Monthly=" & SharedState.ToDoubleSafe(MonthlyVal) & ",AqodMonthVal=" & SharedState.ToDoubleSafe(AqodMonthVal) & ",EgarMont='" & SharedState.FormatDateForSql(EgarMont, "yyyy-MM-dd") & "',EgarMont_Hijri='" & QuoteSql(EgarMont) & "',MstndMadad='" & QuoteSql(MstndMadad) & "',TaznNsba='" & QuoteSql(TaznNsba) & "' WHERE ID=" & idrow
                            Else
                                _sqlText &= " INSERT INTO Aqod (EjarID,TenentAqr,TenentBrthDate,IDEXDate,TenentBrthDate_Hijri,IDEXDate_Hijri,Monthly,AqodMonthVal,EgarMont,EgarMont_Hijri,MstndMadad,TaznNsba) " _
                                & " VALUES('" & SharedState.ToLongSafe(IdLabel.Text, 0) & "','" & SharedState.ToLongSafe(aqr, 0) & "','" & SharedState.FormatDateForSql(TenBrth, "yyyy-MM-dd") & "','" & SharedState.FormatDateForSql(IDexDate, "yyyy-MM-dd") & "','" & QuoteSql(TenBrth) & "','" & QuoteSql(IDexDate) _
                                & "','" & SharedState.ToDoubleSafe(MonthlyVal) & "','" & SharedState.ToDoubleSafe(AqodMonthVal) & "','" & SharedState.FormatDateForSql(EgarMont, "yyyy-MM-dd") & "','" & QuoteSql(EgarMont) & "','" & QuoteSql(MstndMadad) & "','" & QuoteSql(TaznNsba) & "')"
                            End If
                        End If
                        i = i + 1
                    End If
                Next
            End If

            If Trim(_sqlText).Length < 9 Then Exit Sub
            ' CChar keeps only the first character of vbCrLf, so this splits on carriage returns.
            ' The statements built above add none of their own, so the batch normally runs as one
            ' piece.
            Dim slst() As String = _sqlText.Split(CChar(vbCrLf))

            For Each s As String In slst
                If Len(Trim(s)) > 9 Then
                    _lastResult = CurrentQuery.RunDml(s, False)
                End If
                ' A piece of 9 characters or fewer is skipped but still checked here, so it keeps
                ' the previous result. The loop stops at the first result other than success.
                If _lastResult <> ClssQyery.SUCCRSLT Then
                    Exit Sub
                End If
            Next
        Catch ex As Exception
            ' The exception text becomes the result, so a caller comparing it with SUCCRSLT sees a
            ' failure.
            _lastResult = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Doubling each single quote lets the value sit inside a '...' literal, e.g. O'Neil becomes
    ''' O''Neil; Nothing yields an empty string.
    ''' </summary>
    Private Function QuoteSql(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Joins BuildNamTx with the trimmed type, a positive AqarNoTx number and the trimmed TabqCB
    ''' text, each separated by a space and skipped when empty or not positive. For example "Tower",
    ''' "Flat", "12" and "" give "Tower Flat 12".
    ''' </summary>
    Private Function BuildDisplayName() As String

        Dim Adrs As String
        Adrs = BuildNamTx.Text

        If Trim(TypCB.Text).Length > 0 Then Adrs &= " " & Trim(TypCB.Text)
        If SharedState.ToLongSafe(AqarNoTx.Text, 0) > 0 Then Adrs &= " " & SharedState.ToLongSafe(AqarNoTx.Text, 0)
        If Trim(TabqCB.Text).Length > 0 Then Adrs &= " " & Trim(TabqCB.Text)
        Return Adrs
    End Function
End Class
