Imports App.Persistence

Partial Public Class Aqarat
    Inherits Form

    Private ReadOnly _propertyQuery As New ClssQyery
    Private _searchText As String
    Private _pageIndex As Integer
    Private _clickCount As Integer
    Private _colorRandom As New Random()

    Private Sub LoadButtons()
        On Error Resume Next
        FlowPanel.Controls.Clear()
        Dim cmd As New OleDb.OleDbCommand(ResourceStrings.StringTable.GetString(43994), SharedState.AccessConnection)
        SharedState.AccessConnection.Open()
        Dim dr As OleDb.OleDbDataReader = cmd.ExecuteReader
        Dim i As Integer
        While dr IsNot Nothing AndAlso dr.Read
            i += 1
            Dim but As New Button
            but.Name = ResourceStrings.StringTable.GetString(44102) & i
            but.Tag = dr.GetString(0)
            but.Text = dr.GetString(0)
            but.FlatStyle = FlatStyle.Flat
            but.Font = New Font(ResourceStrings.StringTable.GetString(1478), 12)
            but.ForeColor = Color.White
            but.BackColor = Color.FromArgb(_colorRandom.Next(127), _colorRandom.Next(127), _colorRandom.Next(127))
            but.Size = New Size(180, 55)
            but.UseVisualStyleBackColor = True
            AddHandler but.Click, AddressOf OnSelectionButtonClick
            FlowPanel.Controls.Add(but)
        End While
        SharedState.AccessConnection.Close()
    End Sub

    Private Sub ShowButtonPanel(ByVal sender As Object, ByVal e As EventArgs) Handles ButBack.Click
        LoadButtons()
        FlowPanel.Visible = True
    End Sub

    Private Sub RunReport(ByVal sender As Object, ByVal e As EventArgs) Handles PrintMenuItem1.Click
        Try
            Dim ttt As String = GBox.Tag.ToString
            Dim WhrRprD As String

            Dim TxtFindNm As String = ""
            Dim TxtFindAdd1 As String = ""
            Dim TxtFindAdd2 As String = ""
            Dim TxtFindWly As String = ""
            Dim TxtFindDist As String = ""
            Dim TxtFindRg As String = ""
            Dim TxtFindStr As String = ""
            Dim TxtFindCurent As String = ""
            Dim TxtFindConfir As String = ""
            Dim TxtFindConfir2 As String = ""

            Dim TxtFindSum As String = ""
            If _searchText.Contains(ResourceStrings.StringTable.GetString(44112)) Then
                WhrRprD = ResourceStrings.StringTable.GetString(1714)
            Else
                WhrRprD = ResourceStrings.StringTable.GetString(220)
            End If

            If ttt.Length > 2 Then

                TxtFindNm = _propertyQuery.GetText(ResourceStrings.StringTable.GetString(44142) & ttt & ResourceStrings.StringTable.GetString(39678), False)
                TxtFindAdd1 = _propertyQuery.GetText(ResourceStrings.StringTable.GetString(44142) & ttt & ResourceStrings.StringTable.GetString(44236), False)
                TxtFindAdd2 = _propertyQuery.GetText(ResourceStrings.StringTable.GetString(44142) & ttt & ResourceStrings.StringTable.GetString(44298), False)
                TxtFindWly = _propertyQuery.GetText(ResourceStrings.StringTable.GetString(44142) & ttt & ResourceStrings.StringTable.GetString(44362), False)
                TxtFindDist = _propertyQuery.GetText(ResourceStrings.StringTable.GetString(44142) & ttt & ResourceStrings.StringTable.GetString(44424), False)
                TxtFindRg = _propertyQuery.GetText(ResourceStrings.StringTable.GetString(44142) & ttt & ResourceStrings.StringTable.GetString(44488), False)
                TxtFindStr = _propertyQuery.GetText(ResourceStrings.StringTable.GetString(44142) & ttt & ResourceStrings.StringTable.GetString(44550), False)
                TxtFindCurent = FormatNumber(SharedState.ToDoubleSafe(_propertyQuery.GetText(ResourceStrings.StringTable.GetString(44614) & ttt & ResourceStrings.StringTable.GetString(44826) & SharedState.FormatDateForReport(Today) & ResourceStrings.StringTable.GetString(44880), False)), 2)
                TxtFindConfir = FormatNumber(SharedState.ToDoubleSafe(_propertyQuery.GetText(ResourceStrings.StringTable.GetString(44922) & ttt & ResourceStrings.StringTable.GetString(44826) & SharedState.FormatDateForReport(Today) & ResourceStrings.StringTable.GetString(44880), False)), 2)
                TxtFindConfir2 = FormatNumber(SharedState.ToDoubleSafe(TxtFindCurent) - SharedState.ToDoubleSafe(TxtFindConfir), 2)
                TxtFindSum = _propertyQuery.GetText(ResourceStrings.StringTable.GetString(45132) & ttt & ResourceStrings.StringTable.GetString(45278), False)
                WhrRprD = ""
            End If

            FrmRepV.GetHeaderAdapter().SelectCommand.CommandText = ResourceStrings.StringTable.GetString(40108) & Now.ToString(SharedState.DateTimeFormat) & ResourceStrings.StringTable.GetString(45316) & Replace(GBox.Text, "'", "''") & ResourceStrings.StringTable.GetString(45342) & TxtFindNm & ResourceStrings.StringTable.GetString(45372) & TxtFindAdd1 & ResourceStrings.StringTable.GetString(45402) & TxtFindAdd2 & ResourceStrings.StringTable.GetString(45432) & TxtFindWly & ResourceStrings.StringTable.GetString(45462) & TxtFindDist & ResourceStrings.StringTable.GetString(45490) & TxtFindRg & ResourceStrings.StringTable.GetString(45520) & TxtFindStr & ResourceStrings.StringTable.GetString(45550) & TxtFindCurent & ResourceStrings.StringTable.GetString(45580) & TxtFindConfir & ResourceStrings.StringTable.GetString(45610) & TxtFindConfir2 & ResourceStrings.StringTable.GetString(45642) & TxtFindSum & ResourceStrings.StringTable.GetString(45674)

            SharedState.ShowReport(ResourceStrings.StringTable.GetString(36260), 0, ResourceStrings.StringTable.GetString(4186), ResourceStrings.StringTable.GetString(41400) & WhrRprD & ResourceStrings.StringTable.GetString(45726), _searchText, FrmRepV.ReportDataSet.Aqod, ResourceStrings.StringTable.GetString(40222), True, ItemBindings.Sort, Nothing)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    Private Sub RefreshReport(ByVal sender As Object, ByVal e As EventArgs) Handles PrintMenuItem2.Click
        Try
            Dim ttt As String = GBox.Tag.ToString
            BFind.PerformClick()
            Dim WhrRprD As String
            If _searchText.Contains(ResourceStrings.StringTable.GetString(44112)) Then
                WhrRprD = ResourceStrings.StringTable.GetString(1714)
            Else
                WhrRprD = ResourceStrings.StringTable.GetString(220)
            End If

            FrmRepV.GetHeaderAdapter().SelectCommand.CommandText = ResourceStrings.StringTable.GetString(40108) & Now.ToString(SharedState.DateTimeFormat) & ResourceStrings.StringTable.GetString(45316) & Replace(GBox.Text, "'", "''") & ResourceStrings.StringTable.GetString(40148)

            SharedState.ShowReport(ResourceStrings.StringTable.GetString(36260), 0, ResourceStrings.StringTable.GetString(4186), ResourceStrings.StringTable.GetString(41400) & WhrRprD & ResourceStrings.StringTable.GetString(45726), _searchText, FrmRepV.ReportDataSet.Aqod, ResourceStrings.StringTable.GetString(40222), True, ItemBindings.Sort, Nothing)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    Private Sub OnGridCellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs) Handles AqarDGV.CellMouseUp
        Try
            If e.Button = MouseButtons.Left Then
                If e.RowIndex >= 0 And e.ColumnIndex > 0 Then
                    _pageIndex = e.RowIndex
                    _clickCount = SharedState.ToLongSafe(AqarDGV(ResourceStrings.StringTable.GetString(1856), _pageIndex).Value.ToString, 0)

                    If _clickCount > 0 Then
                        GetContextMenuStrip3().Show(CType(AqarDGV, Control), e.Location)
                        GetContextMenuStrip3().Show(Cursor.Position)
                    End If
                End If
            End If
        Catch ex As Exception
            Beep()
        End Try
    End Sub

    Private Sub FormatCellStyle(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs) Handles AqarDGV.CellFormatting
        Try
            If AqarDGV.Columns(e.ColumnIndex).Name = ResourceStrings.StringTable.GetString(1856) AndAlso e.Value IsNot Nothing Then
                If e.Value = -2 Then AqarDGV.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.DarkCyan : AqarDGV.Rows(e.RowIndex).DefaultCellStyle.ForeColor = Color.White
                If e.Value < -1 Then AqarDGV.Rows(e.RowIndex).DefaultCellStyle.Font = New Font(e.CellStyle.Font, FontStyle.Bold)
            End If
        Catch ex As Exception
            Beep()
        End Try
    End Sub

    Private Sub ToggleSortOrder(ByVal sender As Object, ByVal e As EventArgs) Handles AqarDGV.Sorted
        ' Mono's BindingSource takes no brackets around the column name.
        Dim col As String = AqarDGV.SortedColumn.DataPropertyName & " "
        If ItemBindings.Sort = col & "desc" Then ItemBindings.Sort = col & "asc" Else ItemBindings.Sort = col & "desc"
    End Sub

    Private Sub LoadNameSuggestions(ByVal sender As Object, ByVal e As EventArgs) Handles NamTx.Validated
        Try
            SharedState.LoadAutoCompleteData(SharedState.QuoteIdentifier(Trim(NamTx.Text)))
            TsnifTx.AutoCompleteCustomSource = SharedState.CodeSuggestions
        Catch ex As Exception
            Beep()
        End Try
    End Sub

    Private Sub OpenHomeForm(ByVal sender As Object, ByVal e As EventArgs) Handles Bvew.Click
        Dim v As New Home With {
            .SqlFilter = ResourceStrings.StringTable.GetString(45740) & _clickCount
        }
        v.ShowDialog()
    End Sub

    Private Sub OpenEditHomeForm(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItemD.Click
        Dim v As New Home With {
            .SqlFilter = ResourceStrings.StringTable.GetString(45740) & _clickCount,
            .BtnEdt = True
        }
        v.ShowDialog()
    End Sub

    Private Sub UpdateContextMenuVisibility(ByVal sender As Object, e As ComponentModel.CancelEventArgs)
        If AqarDGV(ResourceStrings.StringTable.GetString(13336), _pageIndex).Value = True Then
            MenuItemD.Visible = False
        Else
            MenuItemD.Visible = True
        End If
    End Sub

    Private Sub OpenMessageForm(ByVal sender As Object, ByVal e As EventArgs) Handles WSUP.Click
        Dim MsgCntn As String = ""
        Dim wh As New Whatsms
        If AqarDGV(ResourceStrings.StringTable.GetString(13336), _pageIndex).Value = True Then
            wh.TextTel.Text = AqarDGV(ResourceStrings.StringTable.GetString(13708), _pageIndex).Value.ToString
            MsgCntn = AqarDGV.Columns(ResourceStrings.StringTable.GetString(13230)).HeaderText & ResourceStrings.StringTable.GetString(45764) & AqarDGV(ResourceStrings.StringTable.GetString(13230), _pageIndex).Value.ToString & ResourceStrings.StringTable.GetString(45774)
            MsgCntn &= AqarDGV.Columns(ResourceStrings.StringTable.GetString(13294)).HeaderText & ResourceStrings.StringTable.GetString(45764) & AqarDGV(ResourceStrings.StringTable.GetString(13294), _pageIndex).Value.ToString & ResourceStrings.StringTable.GetString(45774)
            MsgCntn &= AqarDGV.Columns(ResourceStrings.StringTable.GetString(13350)).HeaderText & ResourceStrings.StringTable.GetString(45764) & AqarDGV(ResourceStrings.StringTable.GetString(13350), _pageIndex).Value.ToString & ResourceStrings.StringTable.GetString(45774)
            MsgCntn &= AqarDGV.Columns(ResourceStrings.StringTable.GetString(13534)).HeaderText & ResourceStrings.StringTable.GetString(45764) & AqarDGV(ResourceStrings.StringTable.GetString(13534), _pageIndex).Value.ToString & ResourceStrings.StringTable.GetString(45774)
            MsgCntn &= AqarDGV.Columns(ResourceStrings.StringTable.GetString(13578)).HeaderText & ResourceStrings.StringTable.GetString(45764) & AqarDGV(ResourceStrings.StringTable.GetString(13578), _pageIndex).Value.ToString & ResourceStrings.StringTable.GetString(45774)
            MsgCntn &= AqarDGV.Columns(ResourceStrings.StringTable.GetString(13388)).HeaderText & ResourceStrings.StringTable.GetString(45764) & AqarDGV(ResourceStrings.StringTable.GetString(13388), _pageIndex).Value.ToString & ResourceStrings.StringTable.GetString(45774)
            MsgCntn &= AqarDGV.Columns(ResourceStrings.StringTable.GetString(13852)).HeaderText & ResourceStrings.StringTable.GetString(45764) & AqarDGV(ResourceStrings.StringTable.GetString(13852), _pageIndex).Value.ToString & ResourceStrings.StringTable.GetString(45774)
            MsgCntn &= AqarDGV.Columns(ResourceStrings.StringTable.GetString(13862)).HeaderText & ResourceStrings.StringTable.GetString(45764) & AqarDGV(ResourceStrings.StringTable.GetString(13862), _pageIndex).Value.ToString & ResourceStrings.StringTable.GetString(45774)
            wh.TextMsg.Text = MsgCntn
        Else
            wh.TextTel.Text = ""
            MsgCntn = AqarDGV.Columns(ResourceStrings.StringTable.GetString(13230)).HeaderText & ResourceStrings.StringTable.GetString(45764) & AqarDGV(ResourceStrings.StringTable.GetString(13230), _pageIndex).Value.ToString & ResourceStrings.StringTable.GetString(45774)
            MsgCntn &= AqarDGV.Columns(ResourceStrings.StringTable.GetString(13294)).HeaderText & ResourceStrings.StringTable.GetString(45764) & AqarDGV(ResourceStrings.StringTable.GetString(13294), _pageIndex).Value.ToString & ResourceStrings.StringTable.GetString(45774)
            MsgCntn &= AqarDGV.Columns(ResourceStrings.StringTable.GetString(13814)).HeaderText & ResourceStrings.StringTable.GetString(45764) & AqarDGV(ResourceStrings.StringTable.GetString(13814), _pageIndex).Value.ToString & ResourceStrings.StringTable.GetString(45774)
            MsgCntn &= AqarDGV.Columns(ResourceStrings.StringTable.GetString(13306)).HeaderText & ResourceStrings.StringTable.GetString(45764) & AqarDGV(ResourceStrings.StringTable.GetString(13306), _pageIndex).Value.ToString & ResourceStrings.StringTable.GetString(45774)
            MsgCntn &= AqarDGV.Columns(ResourceStrings.StringTable.GetString(13680)).HeaderText & ResourceStrings.StringTable.GetString(45764) & AqarDGV(ResourceStrings.StringTable.GetString(13680), _pageIndex).Value.ToString & ResourceStrings.StringTable.GetString(45774)
            wh.TextMsg.Text = MsgCntn
        End If
        wh.ShowDialog()
    End Sub

    ''' <summary>
    ''' Fills the grid from the properties statement with the given condition; the statement is
    ''' kept in _searchText for the reports.
    ''' </summary>
    Private Sub LoadProperties(ByVal where As String)
        Try
            _searchText = "SELECT ARO.* FROM Aqar AS ARO WHERE 1 = 1" & where
            AqrDataSet.Aqod.Rows.Clear()
            FormDataAdapter.SelectCommand.Connection = SharedState.AccessConnection
            FormDataAdapter.SelectCommand.CommandText = _searchText
            FormDataAdapter.Fill(AqrDataSet.Aqod)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    Private Sub CloseForm(ByVal sender As Object, ByVal e As EventArgs) Handles ButClose.Click, BClos.Click
        Close()
    End Sub

    Private Sub MaximizeForm(ByVal sender As Object, ByVal e As EventArgs) Handles ButMaximize.Click
        Dock = DockStyle.Fill
        ButMaximize.Visible = False
        ButNormal.Visible = True
    End Sub

    Private Sub RestoreForm(ByVal sender As Object, ByVal e As EventArgs) Handles ButNormal.Click
        Dock = DockStyle.None
        ButNormal.Visible = False
        ButMaximize.Visible = True
    End Sub

    Private Sub MinimizeForm(ByVal sender As Object, ByVal e As EventArgs) Handles ButMinimize.Click
        WindowState = FormWindowState.Minimized
    End Sub

    Private Sub ToggleOnDoubleClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PictureBox1.MouseDown, titlForm.MouseDown
        If e.Clicks = 2 Then If ButNormal.Visible Then ButNormal.PerformClick() Else ButMaximize.PerformClick()
    End Sub

End Class
