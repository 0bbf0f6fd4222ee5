Imports App.Persistence
Imports App.ImageAssets
Imports ResourceStrings

Partial Public Class StatMent
    Inherits System.Windows.Forms.Form

    Private Sub LoadStatement(itmSql As String, numSql As String, exchnSql As String)

        Try

            Dim DifDateq As String = ""

            If BalanceCheckBox.Checked Then

                Dim Difsdate As String = StringTable.GetString(86416) & SharedState.FormatDateForReport(DatePicker1.Value) & StringTable.GetString(41536)
                Dim Difdeb As Double = SharedState.ToDoubleSafe(_dataQuery.GetText(StringTable.GetString(95240) & numSql & Difsdate & itmSql & exchnSql, False))
                Dim Difcdit As Double = SharedState.ToDoubleSafe(_dataQuery.GetText(StringTable.GetString(95304) & numSql & Difsdate & itmSql & exchnSql, False))
                Dim Difexc As Double = SharedState.ToDoubleSafe(_dataQuery.GetText(StringTable.GetString(95370) & numSql & Difsdate & itmSql & exchnSql, False))
                Dim up As String = StringTable.GetString(38514) &
                    SharedState.FormatDateForReport(DatePicker1.Value.AddDays(-1)) & StringTable.GetString(38514)

                Dim down As String = DatePicker1.Value.AddDays(-1)

                DifDateq = StringTable.GetString(95442) & up & StringTable.GetString(86662) & down & StringTable.GetString(95518) &
                    Difexc & StringTable.GetString(95598) & Difdeb & StringTable.GetString(86762) & Difcdit & StringTable.GetString(95630)
                If SharedState.ToDoubleSafe(Difdeb) = 0 And SharedState.ToDoubleSafe(Difcdit) = 0 And SharedState.ToDoubleSafe(Difexc) = 0 Then DifDateq = ""
            End If
            Dim CurDateq As String = StringTable.GetString(55596) & SharedState.FormatDateForReport(DatePicker1.Value) & StringTable.GetString(53026) & SharedState.FormatDateForReport(DatePicker2.Value) & StringTable.GetString(38514)

            _filterText2 = DifDateq & StringTable.GetString(95696) & numSql & CurDateq & itmSql & exchnSql & StringTable.GetString(88850)
            _commissionRate = SharedState.ToDoubleSafe(_dataQuery.GetText(StringTable.GetString(95240) & numSql & CurDateq & itmSql & exchnSql, False))
            _totalAmount = SharedState.ToDoubleSafe(_dataQuery.GetText(StringTable.GetString(95304) & numSql & CurDateq & itmSql & exchnSql, False))

            If BFind.Tag = 1 Then FormDGV.Columns(StringTable.GetString(13388)).Visible = False : AkdLabel.Visible = False : AkdValue.Visible = False _
            Else FormDGV.Columns(StringTable.GetString(13388)).Visible = True : AkdLabel.Visible = True : AkdValue.Visible = True

            Me.ReportDataSet.StatMent.Rows.Clear()
            GetDataAdapter().SelectCommand.Connection = SharedState.AccessConnection
            GetDataAdapter().SelectCommand.CommandText = _filterText2
            GetDataAdapter().Fill(Me.ReportDataSet.StatMent)

            RecalculateTotals()
            LoadNameSuggestions("")
            LoadReferenceSuggestions("")

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub
    Private Sub ToggleSortOrder(sender As Object, e As EventArgs) Handles FormDGV.Sorted
        If GetBindingSource().Sort = StringTable.GetString(39296) & FormDGV.SortedColumn.DataPropertyName & StringTable.GetString(39314) Then
            GetBindingSource().Sort = StringTable.GetString(39296) & FormDGV.SortedColumn.DataPropertyName & StringTable.GetString(39326)
            Exit Sub
        Else
            GetBindingSource().Sort = StringTable.GetString(39296) & FormDGV.SortedColumn.DataPropertyName & StringTable.GetString(39314)
            Exit Sub
        End If
    End Sub
    Private Function BuildFilterClause(ByVal Cbx As Control, ByVal txtb As TextBox, ByVal Fld As String, ByVal TxtB1 As TextBox) As String
        Try
            Dim StStr As String = ""
            If Cbx.Text.Contains(StringTable.GetString(36964)) Then
                If Trim(txtb.Text) <> "" Then
                    StStr = StringTable.GetString(39606) & Fld & StringTable.GetString(39620) & Replace(txtb.Text, "'", "''") & StringTable.GetString(39638)
                End If
            ElseIf Cbx.Text.Contains(StringTable.GetString(11520)) Then
                If Trim(txtb.Text) <> "" Then
                    StStr = StringTable.GetString(39606) & Fld & StringTable.GetString(39646) & Replace(txtb.Text, "'", "''") & StringTable.GetString(39638)
                End If
            ElseIf Cbx.Text.Contains(StringTable.GetString(37006)) Then
                If Trim(txtb.Text) <> "" Then
                    StStr = StringTable.GetString(39606) & Fld & StringTable.GetString(39666) & Replace(txtb.Text, "'", "''") & StringTable.GetString(39678)
                End If
            ElseIf Cbx.Text.Contains(StringTable.GetString(37032)) Then
                If SharedState.ToDoubleSafe(txtb.Text) > 0 Then
                    StStr = StringTable.GetString(39606) & Fld & StringTable.GetString(39684) & SharedState.ToDoubleSafe(txtb.Text)
                End If
            ElseIf Cbx.Text.Contains(StringTable.GetString(37062)) Then
                If SharedState.ToDoubleSafe(txtb.Text) > 0 Then
                    StStr = StringTable.GetString(39606) & Fld & StringTable.GetString(39694) & SharedState.ToDoubleSafe(txtb.Text)
                End If
            ElseIf Cbx.Text.Contains(StringTable.GetString(37092)) Then
                If SharedState.ToDoubleSafe(txtb.Text) < SharedState.ToDoubleSafe(TxtB1.Text) Then
                    StStr = StringTable.GetString(39606) & Fld & StringTable.GetString(39704) & SharedState.ToDoubleSafe(txtb.Text) & StringTable.GetString(39726) & SharedState.ToDoubleSafe(TxtB1.Text)
                End If
            Else
                If Trim(txtb.Text) <> "" Then
                    SharedState.ShowMessageDialog(StringTable.GetString(39740), False, False, ImageResources.BitmapResource39(), Color.Blue)
                    StStr = StringTable.GetString(39784)
                End If
            End If
            If Trim(txtb.Text) <> "" Then
                _filterText = _filterText & StringTable.GetString(39798) & Replace(Cbx.Text, StringTable.GetString(35008), StringTable.GetString(5170)) & StringTable.GetString(39808) & txtb.Text
            End If
            Return StStr
        Catch ex As Exception
            Return ""
        End Try
    End Function
    Private Sub SearchStatement(exchnSql As String)
        Try
            Dim srchtxt As String = ""
            Dim srchtxtt As String = ""
            Dim srchtxttt As String = ""
            If DateDiff(StringTable.GetString(39290), DatePicker1.Value, DatePicker2.Value) < 0 Then

                SharedState.ShowMessageDialog(StringTable.GetString(87686), False, False, ImageResources.BitmapResource39(), Color.Blue)
                DatePicker2.Focus()
                Exit Sub
            End If
            _filterText = BViow.Text
            _filterText = _filterText & StringTable.GetString(83690) & DatePicker1.Value.ToString(SharedState.ShortDateFormat) & StringTable.GetString(52946) & DatePicker2.Value.ToString(SharedState.ShortDateFormat)

            If NameLabel.Text.Contains(StringTable.GetString(45784)) Then
                srchtxtt = StringTable.GetString(95870) & Replace(Trim(NameTextBox.Text), "'", "''") & StringTable.GetString(39678)
                _filterText = _filterText & StringTable.GetString(95906) & Trim(NameTextBox.Text)
            ElseIf NameLabel.Text.Contains(StringTable.GetString(46330)) Then
                srchtxtt = StringTable.GetString(95944) & Replace(Trim(NameTextBox.Text), "'", "''") & StringTable.GetString(39678)
                _filterText = _filterText & StringTable.GetString(95980) & Trim(NameTextBox.Text)
                srchtxttt = StringTable.GetString(90546)
            End If
            srchtxt = srchtxt & srchtxtt

            srchtxtt = BuildFilterClause(ExportButton, TsnifTx, StringTable.GetString(13230), TsnifTx)
            If srchtxtt = StringTable.GetString(39784) Then ExportButton.PerformClick() : Exit Sub
            srchtxt = srchtxt & srchtxtt

            GBox.Text = _filterText
            LoadStatement(srchtxt, srchtxttt, exchnSql)
            SharedState.LocalIni.WriteString(StringTable.GetString(12972), StringTable.GetString(14156), DatePicker1.Value.ToString(SharedState.ShortDateFormat))

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub
    Private Sub OnSummaryClick(sender As Object, e As EventArgs) Handles PrintMenuItem1.Click
        BFind.Tag = 1 : SearchStatement(StringTable.GetString(96014))
    End Sub
    Private Sub OnDetailClick(sender As Object, e As EventArgs) Handles PrintMenuItem2.Click
        BFind.Tag = 2 : SearchStatement("")
    End Sub
    Private Sub OnFindMenuClick(sender As Object, e As EventArgs) Handles BFind.Click
        Try
            GetContextMenu().Show(Me.BFind, BFind.Width, BFind.Height)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub
    Private Sub ShowTagMenu(Cbx As Control, txtb As TextBox, State As Boolean)
        Try

            If State = True Then
                MenuItem1.Visible = True : MenuItem2.Visible = True : MenuItem3.Visible = True
                MenuItem4.Visible = False : MenuItem5.Visible = False : MenuItem6.Visible = False

            Else
                MenuItem4.Visible = True : MenuItem5.Visible = True : MenuItem6.Visible = True
                MenuItem1.Visible = False : MenuItem2.Visible = False : MenuItem3.Visible = False
            End If
            _activeControl = Cbx : _activeTextBox = txtb
            GetTabContextMenu().Show(Cbx, Cbx.Width, Cbx.Height)
            GetTabContextMenu().Show()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub
    Private Sub OnTsnifButtonClick(sender As Object, e As EventArgs) Handles ExportButton.Click
        ShowTagMenu(ExportButton, TsnifTx, True)
    End Sub
    Private Sub InsertMenuItemText(Tsm As ToolStripMenuItem)
        Try
            Dim parts() As String = _activeControl.Text.Split("-"c)
            _activeControl.Text = Trim(parts(0)) & StringTable.GetString(34446) & Tsm.Text
            _activeTextBox.Focus()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub
    Private Sub OnFirstItemClick(sender As Object, e As EventArgs) Handles MenuItem1.Click
        InsertMenuItemText(MenuItem1)
    End Sub
    Private Sub OnSecondItemClick(sender As Object, e As EventArgs) Handles MenuItem2.Click
        InsertMenuItemText(MenuItem2)
    End Sub
    Private Sub OnThirdItemClick(sender As Object, e As EventArgs) Handles MenuItem3.Click
        InsertMenuItemText(MenuItem3)
    End Sub
    Private Sub OnFourthItemClick(sender As Object, e As EventArgs) Handles MenuItem4.Click
        InsertMenuItemText(MenuItem4)
    End Sub
    Private Sub OnFifthItemClick(sender As Object, e As EventArgs) Handles MenuItem5.Click
        InsertMenuItemText(MenuItem5)
    End Sub
    Private Sub OnSixthItemClick(sender As Object, e As EventArgs) Handles MenuItem6.Click
        InsertMenuItemText(MenuItem6)
    End Sub
    Private Sub OnClearItemClick(sender As Object, e As EventArgs) Handles MenuItemC.Click
        Try
            InsertMenuItemText(MenuItemC)
            Dim lines() As String = _activeControl.Text.Split(ControlChars.Cr)
            _activeControl.Text = lines(0)
            Select Case _activeControl.Name
                Case StringTable.GetString(35912)
                    TsnifTx.Text = ""
            End Select
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub
    Private Sub OnViewMenuClick(sender As Object, e As EventArgs) Handles BViow.Click
        Try
            GetGridContextMenu().Show(BViow, BViow.Width, BViow.Height)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub
End Class
