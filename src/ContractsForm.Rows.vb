' Handles the row actions of the DofatDGV grid: editing, deleting, printing, sorting, styling and
' filter reset. ShowRowContextMenu records the clicked row in _currentRow and its id_sndk in
' _pageIndex, and the handlers below read both fields. Those handlers therefore act on whichever
' row was last left-clicked. The TypSnd cell of that row picks the path: empty means an SndK
' record, while "8sqd" and "3sqd" lead to the sqdhura and sqdsakn tables. After a change, most
' paths call BFind.PerformClick so the search runs again and the grid is reloaded.
Imports App.Persistence
Imports App.ImageAssets
Imports NumberWords

Partial Public Class ContractsForm
    Inherits Form

    ''' <summary>
    ''' Rows of type "3sqd" are refused with a dialog. Rows with an empty type are saved in place
    ''' through SavePaymentRecord. Every other type opens RentalContractForm modally on the row's
    ''' SndNo.
    ''' </summary>
    Private Sub HandleRowAction(sender As Object, e As EventArgs) Handles BEdit.Click
        Try
            Dim stt As String
            stt = DofatDGV.Item("TypSnd", _currentRow).Value.ToString
            If stt = "3sqd" Then
                SharedState.ShowMessageDialog("لا يمكن تعديل هذا السند" & vbCrLf & "يرجى استخدام اعادة فتح العقد", False, False, ImageResources.BitmapResource39(), Color.Blue)
                Exit Sub
            ElseIf stt = "" Then
                SharedState.SavePaymentRecord(DofatDGV, _currentRow, _pageIndex, "", "", -1)
                If Trim(SharedState.LastErrorMessage) = ClssQyery.SUCCRSLT Then
                    BFind.PerformClick()
                Else
                    ' Errors of five characters or fewer after trimming are dropped silently, so a
                    ' three-character error text shows nothing.
                    If Trim(SharedState.LastErrorMessage).Length > 5 Then
                        MsgBox(SharedState.LastErrorMessage, vbInformation + vbMsgBoxRight, MainAqr.Text)
                    End If
                End If
                Exit Sub
            End If
            Dim contractForm As New RentalContractForm
            contractForm.FilterId = _pageIndex
            ' A SndNo that cannot be parsed becomes 0 through the fallback of ToLongSafe.
            contractForm.PublishedContractNo = SharedState.ToLongSafe(DofatDGV.Item("SndNo", _currentRow).Value.ToString, 0)
            contractForm.ShowDialog()
            ' The search runs again however the dialog was closed, so the grid shows any edits
            ' made inside it.
            BFind.PerformClick()
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqr.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Runs after the grid sorts and flips the binding source between descending and ascending on
    ''' the sorted column. For a column bound to Mont, "Mont desc" becomes "Mont asc". Any other
    ''' sort string, including one on a different column, becomes "Mont desc".
    ''' </summary>
    Private Sub ToggleSortOrder(sender As Object, e As EventArgs) Handles DofatDGV.Sorted

        If GetItemsBindingSource().Sort = DofatDGV.SortedColumn.DataPropertyName & " desc" Then
            GetItemsBindingSource().Sort = DofatDGV.SortedColumn.DataPropertyName & " asc"
        Else
            GetItemsBindingSource().Sort = DofatDGV.SortedColumn.DataPropertyName & " desc"
        End If

    End Sub


    ''' <summary>
    ''' Asks for confirmation, showing the row's SndNo and StaDat, and goes on only when the shared
    ''' dialog returns OK. The table to delete from is chosen by TypSnd, with _pageIndex as the key.
    ''' </summary>
    Private Sub DeleteCurrentRecord(sender As Object, e As EventArgs) Handles BDelt.Click
        Try

            Dim MSGHOL As String
            MSGHOL = "اضافة المستخدمين الى النظام لن يتم"
            SharedState.ShowMessageDialog("تنبيه سيتم حذف السند رقم :" & SharedState.ToLongSafe(DofatDGV.Item("SndNo", _currentRow).Value.ToString, 0) & vbCrLf & "بتاريخ" & DofatDGV.Item("StaDat", _currentRow).Value.ToString, False, True, ImageResources.BitmapResource22(), Color.Red)

            If DialogMsg.DialogResult = Windows.Forms.DialogResult.OK Then

                Select Case DofatDGV.Item("TypSnd", _currentRow).Value.ToString
                    Case ""
                        _filterText2 = "DELETE  FROM    SndK WHERE id_sndk  =" & _pageIndex
                    Case "8sqd"
                        _filterText2 = "DELETE  FROM    sqdhura WHERE auto_key_sqdhura  =" & SharedState.ToLongSafe(CStr(_pageIndex), 0)
                    Case "3sqd"
                        _filterText2 = "DELETE  FROM    sqdsakn WHERE auto_key_sqdsak  =" & _pageIndex
                End Select


                ' RunDml returns ClssQyery.SUCCRSLT on success and any other text is shown as the
                ' error.
                MSGHOL = _query.RunDml(_filterText2, False)
                If MSGHOL = ClssQyery.SUCCRSLT Then
                    ' On success the item is removed from the binding source directly, so no new
                    ' search is needed.
                    GetItemsBindingSource().RemoveCurrent()
                Else
                    MsgBox(MSGHOL, vbInformation + vbMsgBoxRight, MainAqr.Text)
                End If

            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Sets the report adapter's command to SP_A_qbod with the current time and the amount spelled
    ''' out in words, then opens RPT/SndKRep.rdlc for the record.
    ''' </summary>
    Private Sub RefreshSelectionQuery(sender As Object, e As EventArgs) Handles PrintMenuItem.Click
        Try
            If DofatDGV.Item("TypSnd", _currentRow).Value.ToString = "" Then
                ' For SndK rows the amount is read from QabdHand in the database. CDbl throws on
                ' text that is not numeric, and the Catch below shows that error.
                Dim ss As String = _query.GetText(("select QabdHand from SndK where id_sndk=" & _pageIndex), False)
                FrmRepV.GetReportAdapter().SelectCommand.CommandText = "EXEC SP_A_qbod 0,1, '" & Now.ToString(SharedState.DateTimeFormat) & "', " & AmountInWords.ConvertToWords(CDbl(ss)) & ", '"

                SharedState.ShowReport("", CStr(_pageIndex), "SndKR", "", "" & SharedState.ToLongSafe(CStr(_pageIndex), 0), FrmRepV.GetReportDataSet().Dofat, "RPT/SndKRep.rdlc", False, "", Nothing)
            Else
                FrmRepV.GetReportAdapter().SelectCommand.CommandText = "EXEC SP_A_qbod 0,1, '" & Now.ToString(SharedState.DateTimeFormat) & "', " & AmountInWords.ConvertToWords(SharedState.ToDoubleSafe(DofatDGV.Item("Mont", _currentRow).Value.ToString)) & ", '"

                SharedState.ShowReport("", CStr(_pageIndex), "SndKR", "", "" & _pageIndex, FrmRepV.GetReportDataSet().SndK, "RPT/SndKRep.rdlc", False, "", Nothing)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqr.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Only cells in the id_sndk column are examined, but the style is set on the whole row. A
    ''' value of -2 turns the row blue, and any value below -1, such as -2 or -5, makes the row
    ''' bold. Formatting errors only beep.
    ''' </summary>
    Private Sub FormatCellStyle(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DofatDGV.CellFormatting
        Try
            If DofatDGV.Columns(e.ColumnIndex).Name = "id_sndk" Then
                If Not e.Value Is Nothing Then
                    Select Case e.Value
                        Case -2
                            DofatDGV.Rows(e.RowIndex).DefaultCellStyle.ForeColor = Color.Blue
                    End Select
                    If e.Value < -1 Then
                        DofatDGV.Rows(e.RowIndex).DefaultCellStyle.Font = New Font(e.CellStyle.Font, FontStyle.Bold)
                    End If
                End If
            End If
        Catch ex As Exception
            Beep()
        End Try
    End Sub

    Private Sub NewRecordClick(sender As Object, e As EventArgs) Handles BAdd.Click
        BNew.PerformClick()
    End Sub
    ''' <summary>
    ''' The date pickers can be used only while the date check box is ticked.
    ''' </summary>
    Private Sub ToggleDateFields(sender As Object, e As EventArgs) Handles DateCheckBox.CheckedChanged

        If DateCheckBox.Checked Then

            StartDatePicker.Enabled = True
            EndDatePicker.Enabled = True
        Else

            StartDatePicker.Enabled = False
            EndDatePicker.Enabled = False
        End If
    End Sub
    Private Sub ClearFilters(sender As Object, e As EventArgs) Handles TSMAll.Click
        ' Unticking here also raises ToggleDateFields, which disables the pickers before the
        ' search runs again.
        DateCheckBox.Checked = False
        FirstNumberTextBox.Text = ""
        SecondNumberTextBox.Text = ""
        PayTypCb.SelectedIndex = 0
        NameTextBox.Text = ""
        TsnifTx.Text = ""
        Mont1.Text = ""
        Mont2.Text = ""
        NotTx.Text = ""
        BFind.PerformClick()
    End Sub
    ''' <summary>
    ''' Looks up the records linked to the row's SndNo, then passes one key and the match count to
    ''' ProcessSaleRows. SndK rows are matched on notPub. Other rows are matched on NO_BILL_WSl
    ''' where LNaw2y is non-zero.
    ''' </summary>
    Private Sub ApplyRangeFilter(sender As Object, e As EventArgs) Handles BPrntBill.Click
        Try
            If DofatDGV.Item("TypSnd", _currentRow).Value.ToString = "" Then
                Dim Fok As Integer = _query.GetInt(("select  count(id_sndk) from sndk  where notPub=" & SharedState.ToLongSafe(CStr(GetItemsBindingSource().Current("SndNo")), 0)), False)
                Dim Fok1 As Integer = _query.GetInt(("select  id_sndk from sndk  where notPub=" & SharedState.ToLongSafe(CStr(GetItemsBindingSource().Current("SndNo")), 0)), False)
                SharedState.ProcessSaleRows(DofatDGV, ("SndkPays"), "", Fok1, Fok, True)
            Else
                ' GetInt's count goes through a string to Long and back to Integer before it is
                ' passed on.
                Dim Ok As Long = SharedState.ToLongSafe(CStr(_query.GetInt(("select  count(auto_key_sqdhura) from sqdhura  where NO_BILL_WSl=" & GetItemsBindingSource().Current("SndNo") & " and LNaw2y<>0"), False)), 0)
                Dim Ok1 As Integer = _query.GetInt(("select  auto_key_sqdhura from sqdhura  where NO_BILL_WSl=" & GetItemsBindingSource().Current("SndNo") & " and LNaw2y<>0"), False)
                SharedState.ProcessSaleRows(DofatDGV, ("SndkPays"), "", Ok1, CType(Ok, Integer), True)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqr.Text)
        End Try

    End Sub

    ''' <summary>
    ''' Only left clicks on a data row outside column 0 count. Such a click updates the shared row
    ''' and key fields. The menu opens only when id_sndk is positive, so rows with negative ids get
    ''' none.
    ''' </summary>
    Private Sub ShowRowContextMenu(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DofatDGV.CellMouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Try
                If e.RowIndex >= 0 And e.ColumnIndex > 0 Then
                    _currentRow = e.RowIndex
                    _pageIndex = SharedState.ToLongSafe(DofatDGV.Item("id_sndk", _currentRow).Value.ToString, 0)
                    If _pageIndex > 0 Then
                        GetRowContextMenu().Show(DofatDGV, e.Location)
                        ' The second Show moves the menu to the mouse position on screen.
                        GetRowContextMenu().Show(Windows.Forms.Cursor.Position)
                    End If
                End If
            Catch ex As Exception
                Beep()
            End Try
        End If
    End Sub
End Class
