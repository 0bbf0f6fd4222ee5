' Runs the installment grid on the Home form and the menus and search buttons around it. Menu
' items set a fixed or custom period, or store a batch count in the local INI and reload data
' behind a wait dialog. A grid click places an edit panel beside the clicked row and fills it from
' DetailBindingSource's current record. Saving writes the panel back into the current grid row and
' moves to the first row whose number column is zero. Deleting refuses rows with a value above
' 0.01 in one column and collects removed ids in SelectedIds. The click handler stores
' _clickedRow, and the cell-click, save and delete handlers all place the panel using the same
' 28-pixel row height.
Imports App.Persistence
Imports ResourceStrings
Imports App.ImageAssets

Partial Public Class Home
    Inherits System.Windows.Forms.Form

    Private Sub SetTabGroupTwoFour(sender As Object, e As EventArgs) Handles MenuItemFour.Click
        ' The three period handlers differ only in the fixed pair of values they pass to
        ' ApplyPeriod.
        ApplyPeriod(2, 4)
    End Sub
    Private Sub SetTabGroupTwoSix(sender As Object, e As EventArgs) Handles MenuItemFive2.Click
        ApplyPeriod(2, 6)
    End Sub
    Private Sub SetTabGroupThreeOne(sender As Object, e As EventArgs) Handles PrimaryMenuItem.Click
        ApplyPeriod(3, 1)
    End Sub
    Private Sub EnablePirodControls(sender As Object, e As EventArgs) Handles Custm.Click
        ' Unlocks the period text box, type combo and button together, so a period can be entered
        ' by hand instead of picked from one of the fixed pairs.
        PirodRqmTx.Enabled = True
        PirodTypCB.Enabled = True
        PirodB.Enabled = True
    End Sub
    Private Sub RunBatchOperation(count As Integer)
        Try
            ' The count is written under key 69356 before LoadAqodData runs inside the wait
            ' dialog. A count that does not convert is stored as 0.
            SharedState.LocalIni.WriteString(StringTable.GetString(74328), StringTable.GetString(69356), SharedState.ToLongSafe(count, 0))
            ' The wait form is shown modally, owned by this form, and Using disposes it once
            ' ShowDialog returns.
            Using waitDialog As New WaitForm(AddressOf LoadAqodData)
                waitDialog.ShowDialog(Me)
            End Using
            ' This reads the INI back under the same key just written, so the label shows the
            ' stored count rather than the argument.
            ViowRowLbl.Text = SharedState.GetIniIntegerText(StringTable.GetString(69356))
            ' After the reload, the main record shown is the last one in the binding.
            MainBindingSource.MoveLast()
            titlForm.Text = StringTable.GetString(65908)
        Catch ex As Exception
            ' A failure in the INI write, the load or the navigation ends here as a message box
            ' and never leaves the handler.
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub
    Private Sub RunBatchOfOne(sender As Object, e As EventArgs) Handles MenuItemOne2.Click
        ' The three batch handlers differ only in the count passed: 1, 5 or 10.
        RunBatchOperation(1)
    End Sub
    Private Sub RunBatchOfFive(sender As Object, e As EventArgs) Handles MenuItemFive.Click
        RunBatchOperation(5)
    End Sub
    Private Sub RunBatchOfTen(sender As Object, e As EventArgs) Handles MenuItemTen.Click
        RunBatchOperation(10)
    End Sub
    Private Sub OnGridMouseMove(sender As Object, e As MouseEventArgs) Handles Aqod_DofDGV.MouseClick
        On Error Resume Next
        If e.Y < 28 Then Exit Sub
        ' Rows are taken as 28 pixels high. VB "\" divides as whole numbers and drops the
        ' remainder, so any click within a row gives that row's number.
        ' Clicks in the top 28 pixels leave the previous value in place.
        _clickedRow = e.Y \ 28
    End Sub
    Private Sub OnKeyDownHidePanel(sender As Object, e As KeyEventArgs) Handles Aqod_DofDGV.KeyDown
        Select Case e.KeyCode
            ' Arrow keys change the current row without updating _clickedRow, so the edit panel is
            ' hidden rather than left beside the wrong row.
            Case Keys.Up, Keys.Down
                PanelEdt.Visible = False
        End Select
    End Sub
    Private Sub OnGridCellMouseDown2(sender As Object, e As DataGridViewCellMouseEventArgs) Handles Aqod_DofDGV.CellMouseClick
        Try
            ' Clicks only open the editor while SaveButton is enabled; otherwise the grid behaves
            ' as plain display.
            If SaveButton.Enabled Then
                ' This keeps a blank row after the current one. With three rows, position 2 equals
                ' RowCount-1, so AddNew appends a fourth.
                If DetailBindingSource.Position = Aqod_DofDGV.RowCount - 1 Then
                    DetailBindingSource.AddNew()
                End If
                If e.RowIndex = Aqod_DofDGV.NewRowIndex Then
                    ' A click on the new row proposes its one-based number, so clicking row index
                    ' 4 puts 5 in DofatNoTx.
                    DofatNoTx.Text = e.RowIndex + 1
                    DetailBindingSource.MoveNext()
                End If
                ' This repeats RefreshDetailFields' filling for position 0 while the panel is
                ' hidden. The dates come from the two labels, not from the record, and fall back
                ' to Today when they do not parse.
                If DetailBindingSource.Position = 0 And Not PanelEdt.Visible Then
                    DofatNoTx.Text = SharedState.ToLongSafe(DetailBindingSource.Current(StringTable.GetString(14138)).ToString, 0)
                    If IsDate(DateManualLabel.Text) Then
                        DatMnP.Value = CDate(DateManualLabel.Text).ToShortDateString
                    Else
                        DatMnP.Value = Today
                    End If
                    If IsDate(DateToLabel.Text) Then
                        DatToP.Value = CDate(DateToLabel.Text).ToShortDateString
                    Else
                        DatToP.Value = Today
                    End If
                    MonteTx.Text = SharedState.ToDoubleSafe(DetailBindingSource.Current(StringTable.GetString(14220)).ToString)
                    SendNumberLabel.Text = DetailBindingSource.Current(StringTable.GetString(14294)).ToString
                    SendDateLabel.Text = DetailBindingSource.Current(StringTable.GetString(14274)).ToString
                    WsfTextBox.Text = DetailBindingSource.Current(StringTable.GetString(14308)).ToString
                End If
                PanelEdt.Visible = True
                ' The panel is moved only when it would still fit above the grid's bottom row.
                ' With the grid at Y 40 and height 300 the limit is 312: row 11 gives 308 and is
                ' placed, while row 12 gives 336 and the panel stays where it was.
                If Not (_clickedRow * 28 > Aqod_DofDGV.Size.Height + Aqod_DofDGV.Location.Y - 28) Then
                    PanelEdt.Location = New Point(PnlDgv1.Size.Width - 710, _clickedRow * 28)
                End If
            End If
        Catch ex As Exception
            ' Any failure while opening the editor only beeps; nothing is reset.
            Beep()
        End Try
    End Sub
    Private Sub OnGridCellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles Aqod_DofDGV.CellFormatting
        Try
            ' Only the column named by string 14346 drives the row colour. A Nothing value leaves
            ' the row's current colour untouched.
            If Aqod_DofDGV.Columns(e.ColumnIndex).Name = StringTable.GetString(14346) Then
                If e.Value IsNot Nothing Then
                    ' Rows whose value in this column converts to 0 are highlighted. Other rows
                    ' go back to the default colour.
                    If SharedState.ToLongSafe(CStr(e.Value), 0) = 0 Then
                        Aqod_DofDGV.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.Honeydew
                    Else
                        Aqod_DofDGV.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.Empty
                    End If
                End If
            End If
        Catch ex As Exception
            ' If formatting throws, the row's text colour is set to black instead of changing the
            ' background.
            Aqod_DofDGV.Rows(e.RowIndex).DefaultCellStyle.ForeColor = Color.Black
        End Try
    End Sub
    Private Sub RefreshDetailFields(sender As Object, e As EventArgs) Handles DetailBindingSource.CurrentChanged
        Try
            ' Fields are only refreshed in edit mode, so moving through the grid otherwise leaves
            ' the panel as it is.
            If SaveButton.Enabled Then
                DofatNoTx.Text = SharedState.ToLongSafe(DetailBindingSource.Current(StringTable.GetString(14138)).ToString, 0)
                If IsDate(DateManualLabel.Text) Then
                    ' ToShortDateString drops the time, and the string converts back into a date
                    ' when assigned to Value.
                    DatMnP.Value = CDate(DateManualLabel.Text).ToShortDateString
                Else
                    DatMnP.Value = Today
                End If
                If IsDate(DateToLabel.Text) Then
                    DatToP.Value = CDate(DateToLabel.Text).ToShortDateString
                Else
                    DatToP.Value = Today
                End If
                MonteTx.Text = SharedState.ToDoubleSafe(DetailBindingSource.Current(StringTable.GetString(14220)).ToString)
                SendNumberLabel.Text = DetailBindingSource.Current(StringTable.GetString(14294)).ToString
                SendDateLabel.Text = DetailBindingSource.Current(StringTable.GetString(14274)).ToString
                WsfTextBox.Text = DetailBindingSource.Current(StringTable.GetString(14308)).ToString
            End If
        Catch ex As Exception
            ' If any read from the current record fails, for example when there is no current row,
            ' every panel field is reset. This keeps values from a previous row from remaining on
            ' screen.
            DofatNoTx.Text = 0
            DatMnP.Value = Today
            DatToP.Value = Today
            MonteTx.Text = 0
            SendNumberLabel.Text = 0
            SendDateLabel.Text = ""
            WsfTextBox.Text = ""
        End Try
    End Sub
    Private Sub DeleteCurrentRow(sender As Object, e As EventArgs) Handles DeltBut.Click
        Try
            ' The row is the grid's current one: when Mono's grid removes a row it leaves the
            ' binding on the row after the one it then shows as current.
            DetailBindingSource.Position = Aqod_DofDGV.CurrentRow.Index
            ' The record id comes from column 1856 and reads as 0 when it is empty or not numeric.
            Dim rowId As Integer = SharedState.ToLongSafe(DetailBindingSource.Current(StringTable.GetString(1856)).ToString, 0)
            ' Rows with more than 0.01 in column 14234 cannot be deleted. Saving sets this column
            ' to 0, so rows saved through the panel pass this check.
            If SharedState.ToDoubleSafe(DetailBindingSource.Current(StringTable.GetString(14234)).ToString) > 0.01 Then
                SharedState.ShowMessageDialog(StringTable.GetString(74348), False, False, ImageResources.BitmapResource39(), Color.Blue)
                Exit Sub
            End If
            SharedState.ShowMessageDialog(StringTable.GetString(74440), False, True, ImageResources.BitmapResource22(), Color.Red)
            ' The user's answer is read from DialogMsg after ShowMessageDialog returns.
            If DialogMsg.DialogResult = DialogResult.OK Then
                ' Only rows with a positive id are appended to SelectedIds, each preceded by
                ' separator string 70204. A row whose id reads as 0 is removed without being
                ' recorded.
                If rowId > 0 Then
                    SelectedIds &= StringTable.GetString(70204) & rowId
                End If
                DetailBindingSource.RemoveCurrent()
                ' After removal, the panel moves to the row below the new current row, but only
                ' while it is at least two rows above the grid's bottom. With the grid at Y 40 and
                ' current index 2, it lands at 40 + 28 × 3 = 124.
                If PanelEdt.Location.Y <= Aqod_DofDGV.Size.Height + Aqod_DofDGV.Location.Y - 56 Then
                    PanelEdt.Location = New Point(PnlDgv1.Size.Width - 710, Aqod_DofDGV.Location.Y + 28 * (Aqod_DofDGV.CurrentRow.Index + 1))
                End If
                UpdateTotals()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub
    Private Sub SaveCurrentRow(sender As Object, e As EventArgs) Handles OkBut.Click
        Try
            ' The checks run in order, and the first failure focuses or reports and stops: a
            ' non-zero number first, then the date order, then a non-zero amount.
            If SharedState.ToLongSafe(DofatNoTx.Text, 0) = 0 Then
                SharedState.ShowMessageDialog(StringTable.GetString(74498), False, False, ImageResources.BitmapResource39(), Color.Blue)
                DofatNoTx.Focus()
                Exit Sub
            End If
            ' DateDiff returns the second date minus the first, so this is positive when DatMnP
            ' falls after DatToP. It only blocks saving when TypeComboBox is on its first entry.
            If DateDiff(StringTable.GetString(39290), DatToP.Value, DatMnP.Value) > 0 And TypeComboBox.SelectedIndex = 0 Then
                SharedState.ShowMessageDialog(StringTable.GetString(74542), False, False, ImageResources.BitmapResource39(), Color.Blue)
                Exit Sub
            End If
            If SharedState.ToDoubleSafe(MonteTx.Text) = 0 Then
                SharedState.ShowMessageDialog(StringTable.GetString(74626), False, False, ImageResources.BitmapResource39(), Color.Blue)
                MonteTx.Focus()
                Exit Sub
            End If
            Dim rowIndex As Integer = Aqod_DofDGV.CurrentRow.Index
            Aqod_DofDGV.Item(StringTable.GetString(14138), rowIndex).Value = SharedState.ToDoubleSafe(DofatNoTx.Text)
            Aqod_DofDGV.Item(StringTable.GetString(14170), rowIndex).Value = Format(DatMnP.Value, SharedState.ShortDateFormat)
            Aqod_DofDGV.Item(StringTable.GetString(14202), rowIndex).Value = Format(DatToP.Value, SharedState.ShortDateFormat)
            Aqod_DofDGV.Item(StringTable.GetString(14220), rowIndex).Value = SharedState.ToDoubleSafe(MonteTx.Text)
            ' Column 14234 is reset to 0 on every save, which is the value the delete handler
            ' requires.
            Aqod_DofDGV.Item(StringTable.GetString(14234), rowIndex).Value = 0
            Aqod_DofDGV.Item(StringTable.GetString(14308), rowIndex).Value = WsfTextBox.Text
            Dim position As Integer = 0
            ' This counts leading rows whose number column is non-zero and stops at the first
            ' zero. With numbers 1, 2, 0 the position becomes 2, the first unnumbered row.
            For Each row As DataGridViewRow In Aqod_DofDGV.Rows
                If Not (row.IsNewRow) Then
                    If SharedState.ToLongSafe(Aqod_DofDGV.Item(StringTable.GetString(14138), position).Value.ToString(), 0) = 0 Then Exit For
                    position += 1
                End If
            Next
            DetailBindingSource.Position = position
            ' When that row is the grid's last, a blank row is appended, so the next save still
            ' has a row to move to.
            If position = Aqod_DofDGV.RowCount - 1 Then
                DetailBindingSource.AddNew()
            End If
            ' The panel follows the next row to edit, using the same two-row margin at the bottom
            ' as the delete handler.
            If PanelEdt.Location.Y <= Aqod_DofDGV.Size.Height + Aqod_DofDGV.Location.Y - 56 Then
                PanelEdt.Location = New Point(PnlDgv1.Size.Width - 710, Aqod_DofDGV.Location.Y + 28 * (position + 1))
            End If
            UpdateTotals()
            DofatNoTx.Focus()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqr.Text)
            ' After an error message a new row is still added, so the editor has a row to continue
            ' on.
            DetailBindingSource.AddNew()
        End Try
    End Sub
    Private Sub ApplyRecordFilter(fieldName As String, Optional displayFields As String = "")
        Try
            ' With no extra fields, only the filter field is listed. Otherwise the filter field
            ' comes first, joined by separator string 74672.
            If displayFields = "" Then
                displayFields = fieldName
            Else
                displayFields = fieldName & StringTable.GetString(74672) & displayFields
            End If
            ' The browser query is assembled from fixed fragments, with fieldName used twice and
            ' the display list once.
            SharedState.ShowCustomerBrowser(StringTable.GetString(74702) + fieldName + StringTable.GetString(74738) + displayFields + StringTable.GetString(74766) + fieldName + StringTable.GetString(74828), StringTable.GetString(74844), StringTable.GetString(74860))
            If CustBros.DialogResult = DialogResult.OK Then
                ' The filter puts the chosen number from CustBros between two fixed fragments
                ' after the field name, and only when the browser closed with OK.
                MainBindingSource.Filter = fieldName + StringTable.GetString(39666) + CustBros.BrosNo.Text + StringTable.GetString(39678)
                BFind.Text = StringTable.GetString(36510)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub
    Private Sub FilterByFirstCategory(sender As Object, e As EventArgs) Handles Find_1.Click
        ApplyRecordFilter(StringTable.GetString(13230))
    End Sub
    Private Sub FilterBySecondCategory(sender As Object, e As EventArgs) Handles Find_2.Click
        ApplyRecordFilter(StringTable.GetString(13350))
    End Sub
    Private Sub FilterByThirdCategory(sender As Object, e As EventArgs) Handles Find_3.Click
        ApplyRecordFilter(StringTable.GetString(13730))
    End Sub
    Private Sub FilterByFourthCategory(sender As Object, e As EventArgs) Handles Find_4.Click
        ' The fourth and sixth searches pass a second field to show alongside the filtered one.
        ' The other searches show only the filtered field.
        ApplyRecordFilter(StringTable.GetString(13708), StringTable.GetString(13730))
    End Sub
    Private Sub FilterByFifthCategory(sender As Object, e As EventArgs) Handles Find_5.Click
        ApplyRecordFilter(StringTable.GetString(13770))
    End Sub
    Private Sub FilterBySixthCategory(sender As Object, e As EventArgs) Handles Find_6.Click
        ApplyRecordFilter(StringTable.GetString(13748), StringTable.GetString(13770))
    End Sub
    Private Sub FilterBySeventhCategory(sender As Object, e As EventArgs) Handles Find_7.Click
        ApplyRecordFilter(StringTable.GetString(13680))
    End Sub
    Private Sub TogglePanelVisibility(sender As Object, e As EventArgs) Handles BFind.Click
        Try
            ' When FlpPanel is hidden, the mode decides what is loaded: normal mode rebuilds its
            ' buttons with an empty filter, while _altPanelMode loads building details into
            ' PnlShqa. FlpPanel stays hidden in the second case, so each click there reloads the
            ' details.
            If Not FlpPanel.Visible Then
                If Not _altPanelMode Then
                    LoadFilteredButtons("")
                    FlpPanel.Visible = True
                Else
                    LoadBuildingDetails()
                    PnlShqa.Visible = True
                End If
            Else
                ' Only FlpPanel is hidden here; PnlShqa's visibility is not changed by this
                ' toggle.
                FlpPanel.Visible = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub
End Class
