' Handles the voucher grid on the main form. A left click on a row stores that row's index and a
' count read from one of its cells, and opens a context menu when the count is positive. The print
' item later reads both stored values to build the report query. Cell formatting colours and bolds
' rows by a cell value, and the filter controls can be reset and searched again in one step.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Private Sub BuildReportQuery(sender As Object, e As EventArgs) Handles PrintMenuItem.Click
        Try

            ' The query text joins resource strings with the current time, in the shared date-time
            ' format, and the selected row's amount written in words; it depends on
            ' _selectedRowIndex set by the last grid click.
            My.Forms.FrmRepV.VoucherReportAdapter().SelectCommand.CommandText = ResourceStrings.StringTable.GetString(40108) & Now.ToString(App.Persistence.SharedState.DateTimeFormat) & ResourceStrings.StringTable.GetString(45316) & NumberWords.AmountInWords.ConvertToWords(App.Persistence.SharedState.ToDoubleSafe(DofatDGV(ResourceStrings.StringTable.GetString(22282), _selectedRowIndex).Value.ToString)) & ResourceStrings.StringTable.GetString(59582)
            App.Persistence.SharedState.ShowReport(ResourceStrings.StringTable.GetString(59748), CStr(_rowCount), ResourceStrings.StringTable.GetString(12940), ResourceStrings.StringTable.GetString(89082), ResourceStrings.StringTable.GetString(89104) & _rowCount, My.Forms.FrmRepV.ReportDataSet().SndS, ResourceStrings.StringTable.GetString(40222), False, ResourceStrings.StringTable.GetString(89184), Nothing)
        Catch ex As Exception
            ' Any failure while building or showing the report ends here as a message box instead
            ' of propagating.
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try

    End Sub

    ''' <summary>
    ''' Created once, on first need, and reused for every bold row, so repeated formatting passes do
    ''' not allocate new fonts.
    ''' </summary>
    Private _boldRowFont As Font

    Private Sub HighlightRowsOnFormat(sender As Object, m As DataGridViewCellFormattingEventArgs) Handles DofatDGV.CellFormatting
        Try
            If DofatDGV.Columns(m.ColumnIndex).Name = ResourceStrings.StringTable.GetString(1856) Then
                If Not m.Value Is Nothing Then
                    Select Case m.Value
                        Case -2
                            DofatDGV.Rows(m.RowIndex).DefaultCellStyle.ForeColor = Color.Blue
                    End Select
                    ' A value of -2 gets both blue text and bold, while -3 or lower gets only
                    ' bold.
                    If m.Value < -1 Then
                        If _boldRowFont Is Nothing Then _boldRowFont = New Font(m.CellStyle.Font, FontStyle.Bold)
                        DofatDGV.Rows(m.RowIndex).DefaultCellStyle.Font = _boldRowFont
                    End If
                End If
            End If
        Catch ex As Exception
            ' Formatting errors just beep, so painting of the grid continues.
            Beep()
        End Try
    End Sub


    Private Sub TriggerNewEntry(sender As Object, e As EventArgs) Handles BAdd.Click
        BNew.PerformClick()
    End Sub

    Private Sub ToggleDateFilters(sender As Object, e As EventArgs) Handles DateCheckBox.CheckedChanged
        If DateCheckBox.Checked Then
            StartDatePicker.Enabled = True
            EndDatePicker.Enabled = True
        Else
            StartDatePicker.Enabled = False
            EndDatePicker.Enabled = False
        End If
    End Sub

    Private Sub ClearFilters(sender As Object, e As EventArgs) Handles TSMAll.Click
        ' Unchecking this also disables both date pickers through ToggleDateFilters.
        DateCheckBox.Checked = False
        NumberTextBoxOne.Text = ""
        NumberTextBoxTwo.Text = ""
        PayTypCb.SelectedIndex = 0
        NameTextBox.Text = ""
        TsnifTx.Text = ""
        Mont1.Text = ""
        Mont2.Text = ""
        NotTx.Text = ""
        ' Reruns the search with every filter cleared.
        BFind.PerformClick()
    End Sub

    Private Sub ShowRowContextMenu(sender As Object, m As DataGridViewCellMouseEventArgs) Handles DofatDGV.CellMouseUp

        Try
            If m.Button = Windows.Forms.MouseButtons.Left Then
                ' This excludes the header row (index -1) and the first column.
                If m.RowIndex >= 0 And m.ColumnIndex > 0 Then
                    _selectedRowIndex = m.RowIndex
                    _rowCount = CInt(App.Persistence.SharedState.ToLongSafe(DofatDGV(ResourceStrings.StringTable.GetString(1856), _selectedRowIndex).Value.ToString, 0))
                    ' A zero or negative count leaves the menu closed, but _selectedRowIndex and
                    ' _rowCount are still overwritten.
                    If _rowCount > 0 Then
                        GridMenu.Show(DofatDGV, m.Location)
                        GridMenu.Show(System.Windows.Forms.Cursor.Position)
                    End If
                End If
            End If
        Catch ex As Exception
            Beep()
        End Try

    End Sub
End Class
