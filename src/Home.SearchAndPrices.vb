' Event handlers for the Home form's results grid, search box, price button and several small
' context menus. Typing in SerchTx filters MainBindingSource, and a left click on a grid row
' stores that row's key in _selectedRowKey, which ClearSearchAndFind later uses to move the
' binding source to that row. Price and display choices are written under one section of
' SharedState.LocalIni and are mirrored onto PricEgarBtn's caption or SharedState.DisplayOption.
' The menu Opening handlers read those values back to set check marks. The chosen mode for
' ZydaNsbaTx is kept in its Tag as a number from 1 to 5, which both the menu Opening handler and
' the tooltip handler read.
Imports System.ComponentModel

Imports App.Persistence
Imports ResourceStrings

Partial Public Class Home
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Looks up two integer ids by appending IdLabel's number (0 when ToLongSafe cannot use the
    ''' text) to two stored query prefixes, then passes the grid, both text fields and both ids to
    ''' SharedState.ProcessSaleRows. Afterwards, any LastErrorMessage that differs from one stored
    ''' string is shown to the user.
    ''' </summary>
    Private Sub SaveRecord(ByVal e As Object, ByVal m As EventArgs) Handles Bill.Click
        Try
            Dim eidd As Integer = CurrentQuery.GetInt(StringTable.GetString(61506) & SharedState.ToLongSafe(IdLabel.Text, 0), False)
            Dim eid As Integer = CurrentQuery.GetInt(StringTable.GetString(61588) & SharedState.ToLongSafe(IdLabel.Text, 0), False)
            SharedState.ProcessSaleRows(Aqod_DofDGV, AqarNamTx.Text, AkdNoTx.Text, eid, eidd, False)
            If SharedState.LastErrorMessage <> StringTable.GetString(3558) Then MsgBox(SharedState.LastErrorMessage,,)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqr.Text)
        End Try

    End Sub

    ''' <summary>
    ''' Rewrites the text as a number with two decimals once it validates, e.g. 1234.5 becomes
    ''' 1,234.50 under a culture that groups with commas.
    ''' </summary>
    Private Sub FormatMonteAmount(ByVal e As Object, ByVal m As EventArgs) Handles MonteTx.Validated
        MonteTx.Text = FormatNumber(SharedState.ToDoubleSafe(MonteTx.Text), 2)
    End Sub
    Private Sub ApplySearchFilter(ByVal e As Object, ByVal m As EventArgs) Handles SerchTx.TextChanged
        ' Single quotes are doubled so the typed text stays inside the filter's quoted literal,
        ' e.g. O'Neil becomes O''Neil.
        MainBindingSource.Filter = StringTable.GetString(77532) & Replace(SerchTx.Text, "'", "''") & StringTable.GetString(39638)
        ' Empty or whitespace-only text replaces the filter just set with none, so every row shows
        ' again.
        If Trim(SerchTx.Text).Length < 1 Then MainBindingSource.Filter = ""
    End Sub

    Private Sub ShowRowMenu(ByVal e As Object, ByVal m As DataGridViewCellMouseEventArgs) Handles ResultsGrid.CellMouseUp
        Try
            If m.Button = Windows.Forms.MouseButtons.Left Then

                ' RowIndex -1 is the header row, so header clicks are ignored, as are clicks in
                ' column 0.
                If m.RowIndex >= 0 And m.ColumnIndex > 0 Then
                    ' The key is read from a named column of the clicked row and defaults to 0, so
                    ' the menu appears only for rows with a positive key. The key stays in
                    ' _selectedRowKey for ClearSearchAndFind.
                    _selectedRowKey = CInt(SharedState.ToLongSafe(ResultsGrid(StringTable.GetString(63552), m.RowIndex).Value.ToString(), 0))
                    If _selectedRowKey > 0 Then
                        GetMainMenu().Show(System.Windows.Forms.Cursor.Position)
                    End If
                End If
            End If
        Catch ex As Exception
            ' Any failure here, such as a cell whose Value is Nothing, only produces a beep.
            Beep()
        End Try
    End Sub


    ''' <summary>
    ''' Clearing SerchTx first raises ApplySearchFilter, which removes the filter, so Find searches
    ''' all rows and not just the filtered ones. When the key is not found (-1), the position and
    ''' the search panel stay unchanged.
    ''' </summary>
    Private Sub ClearSearchAndFind(ByVal e As Object, ByVal m As EventArgs) Handles ViewMenuItem.Click
        SerchTx.Text = ""
        Dim x As Integer = MainBindingSource.Find(StringTable.GetString(1856), _selectedRowKey)
        If x <> -1 Then
            MainBindingSource.Position = x
            SearchPanel.Visible = False
        End If

    End Sub
    Private Sub ShowPriceMenu(ByVal e As Object, ByVal m As EventArgs) Handles PricEgarBtn.Click
        Try
            ' Opens the price menu at the button's bottom-right corner.
            GetDetailMenu().Show(PricEgarBtn, PricEgarBtn.Width, PricEgarBtn.Height)

        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqr.Text)

        End Try

    End Sub
    ''' <summary>
    ''' Both price items write to the same ini section and key, so the last one clicked is what is
    ''' stored. The button caption copies the item text, and SyncPriceMenuChecks later inspects that
    ''' caption.
    ''' </summary>
    Private Sub SavePriceOne(ByVal e As Object, ByVal m As EventArgs) Handles PricEgarT1.Click
        Try
            SharedState.LocalIni.WriteString(StringTable.GetString(58362), StringTable.GetString(13388), PricEgarT1.Text)
            PricEgarBtn.Text = PricEgarT1.Text

        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqr.Text)

        End Try
    End Sub
    Private Sub SavePriceTwo(ByVal e As Object, ByVal m As EventArgs) Handles PricEgarT2.Click
        Try
            SharedState.LocalIni.WriteString(StringTable.GetString(58362), StringTable.GetString(13388), PricEgarT2.Text)
            PricEgarBtn.Text = PricEgarT2.Text

        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqr.Text)

        End Try
    End Sub
    ''' <summary>
    ''' Runs after the grid has sorted and replaces the binding source's sort. For one stored column
    ''' name, each sort event flips between two stored sort expressions, whatever direction the grid
    ''' chose.
    ''' </summary>
    Private Sub ToggleSortOrder(ByVal e As Object, ByVal m As EventArgs) Handles ResultsGrid.Sorted
        Try
            Select Case ResultsGrid.SortedColumn.DataPropertyName
                Case StringTable.GetString(13230)
                    If MainBindingSource.Sort = StringTable.GetString(77560) Then
                        MainBindingSource.Sort = StringTable.GetString(77630)
                    Else
                        MainBindingSource.Sort = StringTable.GetString(77560)
                    End If

                Case Else
                    ' Other columns sort by their DataPropertyName, then a stored separator, then
                    ' the SortOrder name (Ascending or Descending) with a stored substring
                    ' removed.
                    MainBindingSource.Sort = ResultsGrid.SortedColumn.DataPropertyName & StringTable.GetString(5170) & Replace(ResultsGrid.SortOrder.ToString, StringTable.GetString(60160), "")

            End Select
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqr.Text)
        End Try
    End Sub
    ''' <summary>
    ''' When the named column's value is an empty string, the whole row turns red; any other value
    ''' turns it black. A value of Nothing leaves the row's colour as it was.
    ''' </summary>
    Private Sub ColorEmptyCells(ByVal e As Object, ByVal m As DataGridViewCellFormattingEventArgs) Handles ResultsGrid.CellFormatting
        Try
            Select Case ResultsGrid.Columns(m.ColumnIndex).Name
                Case StringTable.GetString(63562)
                    If Not m.Value Is Nothing Then
                        If m.Value.ToString.Length < 1 Then
                            ResultsGrid.Rows(m.RowIndex).DefaultCellStyle.ForeColor = System.Drawing.Color.Red
                        Else

                            ResultsGrid.Rows(m.RowIndex).DefaultCellStyle.ForeColor = System.Drawing.Color.Black
                        End If
                    End If

            End Select
        Catch ex As Exception
            Beep()
        End Try
    End Sub
    Private Sub ApplyPriceMarkup(ByVal e As Object, ByVal m As KeyEventArgs) Handles PricEgarTx.KeyDown
        Try

            ' Keys.Add is the numeric keypad plus key. It multiplies the price by 1 plus a
            ' percentage read from the ini, with a stored default, e.g. 200 with 15 becomes 200 ×
            ' 1.15 = 230.00.
            If m.KeyCode = Keys.Add Then
                PricEgarTx.Text = FormatNumber(SharedState.ToDoubleSafe(PricEgarTx.Text) * (1 + (SharedState.ToDoubleSafe(SharedState.LocalIni.GetString(StringTable.GetString(58362), StringTable.GetString(77706), StringTable.GetString(1714))) / 100)), 2)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqr.Text)
        End Try
    End Sub
    Private Sub LookupCustomerDetails(ByVal e As Object, ByVal m As EventArgs) Handles AmelNamTx.Validated

        Try

            ' Lookups run only for trimmed names longer than three characters while SaveButton is
            ' enabled.
            If Trim(AmelNamTx.Text).Length > 3 And SaveButton.Enabled = True Then

                ' Both queries use the trimmed, quote-escaped name. The text result replaces the
                ' mobile field only when it is longer than eight characters, so an empty or short
                ' result keeps the existing value. Errors are swallowed without a message.
                Dim s2 As String = CurrentQuery.GetText(StringTable.GetString(48558) & Replace(Trim(AmelNamTx.Text), "'", "''") & StringTable.GetString(39678), False)
                IdATLabel.Text = SharedState.ToLongSafe((CurrentQuery.GetInt(StringTable.GetString(70524) & Replace(Trim(AmelNamTx.Text), "'", "''") & StringTable.GetString(39678), False)), 0)
                If s2.Length > 8 Then
                    AmelMobilTx.Text = s2
                End If

            End If
        Catch ex As Exception

        End Try

    End Sub
    Private Sub ResetDefaultView(ByVal e As Object, ByVal m As EventArgs) Handles SandK.Click
        ConfirmUpdateRecord()
    End Sub

    ''' <summary>
    ''' TSM25, TSM50 and TSM100 differ only in the number they pass to RunBatchOperation.
    ''' </summary>
    Private Sub SetDiscount25(ByVal e As Object, ByVal m As EventArgs) Handles TSM25.Click
        RunBatchOperation(25)
    End Sub
    Private Sub SetDiscount50(ByVal e As Object, ByVal m As EventArgs) Handles TSM50.Click
        RunBatchOperation(50)
    End Sub

    Private Sub ShowBasicPanel(ByVal e As Object, ByVal m As EventArgs) Handles ButBack.Click
        ' Reloads the buttons with an empty filter, then shows FlpPanel in place of PnlShqa.
        LoadFilteredButtons("")
        FlpPanel.Visible = True
        PnlShqa.Visible = False
    End Sub

    Private Sub ShowZydaMenu(ByVal e As Object, ByVal m As EventArgs) Handles PrintButton.Click
        Try
            ' Opens the menu at the button's bottom-right corner and moves focus to ZydaNsbaTx.
            GetZydaMenu().Show(PrintButton, PrintButton.Width, PrintButton.Height)
            ZydaNsbaTx.Focus()

        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqr.Text)

        End Try

    End Sub
    Private Sub SetZydaModeOne(ByVal e As Object, ByVal m As EventArgs) Handles YearT1.Click
        ' Each of the five items stores 1 to 5 in the Tag. The Opening and MouseEnter handlers
        ' subtract 1 from it to get a menu item index.
        ZydaNsbaTx.Tag = 1
    End Sub

    Private Sub SetZydaModeTwo(ByVal e As Object, ByVal m As EventArgs) Handles YearT2.Click
        ZydaNsbaTx.Tag = 2
    End Sub
    Private Sub SetZydaModeThree(ByVal e As Object, ByVal m As EventArgs) Handles YearT3.Click
        ZydaNsbaTx.Tag = 3
    End Sub
    Private Sub SetZydaModeFour(ByVal e As Object, ByVal m As EventArgs) Handles YearT4.Click
        ZydaNsbaTx.Tag = 4
    End Sub

    Private Sub SetZydaModeFive(ByVal e As Object, ByVal m As EventArgs) Handles YearT5.Click
        ZydaNsbaTx.Tag = 5
    End Sub
    Private Sub UpdateZydaMenuChecks(ByVal e As Object, ByVal m As System.ComponentModel.CancelEventArgs) Handles _yearContextMenu.Opening
        Try

            ' Tag 3 gives index 2, so the third item is checked and the other four are unchecked.
            ' A Tag of 0 or one ToLongSafe cannot read gives -1 and leaves every check untouched.
            ' A Tag above 5 matches no index and unchecks all five.
            Dim Yrnmr As Integer = CInt(SharedState.ToLongSafe(ZydaNsbaTx.Tag.ToString, 0) - 1)
            For i = 0 To 4
                If Yrnmr >= 0 Then
                    If i = Yrnmr Then
                        CType(GetZydaMenu().Items(i), System.Windows.Forms.ToolStripMenuItem).Checked = True
                    Else
                        CType(GetZydaMenu().Items(i), System.Windows.Forms.ToolStripMenuItem).Checked = False
                    End If
                End If
            Next

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqr.Text)
        End Try
    End Sub


    Private Sub UpdateZydaTooltip(ByVal e As Object, ByVal m As EventArgs) Handles ZydaNsbaTx.MouseEnter
        Try
            Dim KadrYsetMa As String = ""
            ' Same index as UpdateZydaMenuChecks. The tooltip shows the matching item's text, or a
            ' stored default when no mode is set. A Tag above 5 leaves the tooltip empty.
            Dim Yrnmr As Integer = CInt(SharedState.ToLongSafe(ZydaNsbaTx.Tag.ToString, 0) - 1)

            For i = 0 To 4
                If Yrnmr >= 0 Then
                    If i = Yrnmr Then
                        KadrYsetMa = CType(GetZydaMenu().Items(i), System.Windows.Forms.ToolStripMenuItem).Text
                    End If
                Else
                    KadrYsetMa = StringTable.GetString(77720)
                End If
            Next

            HelpHints.SetToolTip(ZydaNsbaTx, KadrYsetMa)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqr.Text)
        End Try
    End Sub

    Private Sub SetDiscount100(ByVal e As Object, ByVal m As EventArgs) Handles TSM100.Click
        RunBatchOperation(100)
    End Sub

    Private Sub SyncPriceMenuChecks(ByVal e As Object, ByVal m As System.ComponentModel.CancelEventArgs) Handles AppraisalContextMenu.Opening
        Try


            ' The check marks are derived from the button caption, not from the ini. A caption
            ' containing the stored substring checks item 0; any other caption checks item 1.
            If PricEgarBtn.Text.Contains(StringTable.GetString(70190)) Then

                CType(GetDetailMenu().Items(0), System.Windows.Forms.ToolStripMenuItem).Checked = True
                CType(GetDetailMenu().Items(1), System.Windows.Forms.ToolStripMenuItem).Checked = False

            Else
                CType(GetDetailMenu().Items(0), System.Windows.Forms.ToolStripMenuItem).Checked = False
                CType(GetDetailMenu().Items(1), System.Windows.Forms.ToolStripMenuItem).Checked = True

            End If


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqr.Text)
        End Try
    End Sub

    Private Sub ShowAqarNameMenu(ByVal e As Object, ByVal m As System.EventArgs) Handles AqarNamALabel.Click

        Try


            ' Opens the sort menu at the label's bottom-right corner.
            GetSortMenu().Show(AqarNamALabel, AqarNamALabel.Width, AqarNamALabel.Height)


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqr.Text)
        End Try
    End Sub

    Private Sub SaveDefaultStateOn(ByVal e As Object, ByVal m As EventArgs) Handles sortid.Click
        ' The two items set DisplayOption to different values and write the chosen one under the
        ' same ini key. sortid2's value uses the same string id that ClearSearchAndFind passes to
        ' Find as the column name.
        SharedState.DisplayOption = StringTable.GetString(77766)

        SharedState.LocalIni.WriteString(StringTable.GetString(58362), StringTable.GetString(77812), SharedState.DisplayOption)
    End Sub

    Private Sub SaveDefaultStateOff(ByVal e As Object, ByVal m As EventArgs) Handles sortid2.Click

        SharedState.DisplayOption = StringTable.GetString(1856)
        SharedState.LocalIni.WriteString(StringTable.GetString(58362), StringTable.GetString(77812), SharedState.DisplayOption)
    End Sub

    Private Sub SyncAqarMenuChecks(ByVal e As Object, ByVal m As System.ComponentModel.CancelEventArgs) Handles _sortContextMenu.Opening
        Try

            ' Item 1 is checked only when DisplayOption equals sortid2's value. Any other value,
            ' including one set outside these handlers, checks item 0.
            If SharedState.DisplayOption = StringTable.GetString(1856) Then
                CType(GetSortMenu().Items(0), System.Windows.Forms.ToolStripMenuItem).Checked = False
                CType(GetSortMenu().Items(1), System.Windows.Forms.ToolStripMenuItem).Checked = True
            Else
                CType(GetSortMenu().Items(0), System.Windows.Forms.ToolStripMenuItem).Checked = True
                CType(GetSortMenu().Items(1), System.Windows.Forms.ToolStripMenuItem).Checked = False

            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqr.Text)
        End Try

    End Sub


End Class
