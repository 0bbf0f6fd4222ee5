Imports App.Persistence
Imports ResourceStrings.StringTable

Partial Public Class DofatEgr
    Inherits System.Windows.Forms.Form

    Private Sub HandleEnterKey(e As Object, m As KeyEventArgs)
        On Error Resume Next
        Select Case m.KeyCode
            Case Keys.Enter
                m.SuppressKeyPress = True
                SendKeys.Send(GetString(2846))
        End Select
    End Sub

    Private Sub RestoreWindow(e As Object, m As EventArgs) Handles ButNormal.Click
        Try
            [Dock] = DockStyle.None
            Location = New Point(_savedLeft, _savedTop)
            ButNormal.Visible = False
            ButMaximize.Visible = True
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbOKOnly + vbMsgBoxRight, My.Forms.MainAqr.Text)
        End Try
    End Sub

    Private Sub MaximizeWindow(e As Object, m As EventArgs) Handles ButMaximize.Click
        Try
            _savedLeft = Location.X
            _savedTop = Location.Y
            [Dock] = DockStyle.Fill
            ButMaximize.Visible = False
            ButNormal.Visible = True
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbOKOnly + vbMsgBoxRight, My.Forms.MainAqr.Text)
        End Try
    End Sub

    Private Sub MinimizeWindow(e As Object, m As EventArgs) Handles ButMinimize.Click
        WindowState = FormWindowState.Minimized
    End Sub

    Private Sub HandleTitleDoubleClick(e As Object, m As MouseEventArgs) Handles PictureBox1.MouseDown, titlForm.MouseDown
        On Error Resume Next
        If m.Clicks = 2 Then
            If ButNormal.Visible = True Then
                ButNormal.PerformClick()
            ElseIf ButMaximize.Visible = True Then
                ButMaximize.PerformClick()
            End If
        End If

        If ButMaximize.Visible = True Then
            ReleaseCapture()
            SendMessage(Handle, &H112, &HF012, 0)
        End If

    End Sub

    Public Sub DofatFill(_sql As String, Optional sqlB As Boolean = False)
        Try
            _activeFilterText = GetString(58442) & _sql & GetString(58996) & _sql
            If sqlB = True Then _activeFilterText = _sql
            Me.ClientDataSet.Dofat.Rows.Clear()
            GetDataAdapter().SelectCommand.Connection = SharedState.AccessConnection
            GetDataAdapter().SelectCommand.CommandText = _activeFilterText
            GetDataAdapter().Fill(Me.ClientDataSet.Dofat)

            InitializeAutoComplete()
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbOKOnly + vbMsgBoxRight, My.Forms.MainAqr.Text)
        End Try
    End Sub

    Private Sub RunSearch2(e As Object, m As EventArgs) Handles PrintButton.Click
        Try
            Dim reportName As String = GetString(59518)
            Dim filterText As String = _activeFilterText
            Dim isMainFilter As Boolean = True
            If DofatDataGrid.Visible = True Then
                reportName = GetString(59550)
                filterText = ReportFilter
                isMainFilter = False
            End If
            My.Forms.FrmRepV.GetHeaderAdapter().SelectCommand.CommandText = GetString(40108) & Now.ToString(SharedState.DateTimeFormat) & GetString(45316) & Replace(GBox.Text, "'", "''") & GetString(59582)
            SharedState.ShowReport(GetString(59632), 0, GetString(12894), reportName, filterText, My.Forms.FrmRepV.GetReportDataSet().Dofat, GetString(40222), isMainFilter, GetClientBindingSource().Sort, Nothing)
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbOKOnly + vbMsgBoxRight, My.Forms.MainAqr.Text)
        End Try

    End Sub

    Private Sub ShowDetails(e As Object, m As EventArgs) Handles SandK.Click
        Try
            Dim amount As String = _query.GetText(GetString(59662) & _rowCount, False)
            My.Forms.FrmRepV.GetHeaderAdapter().SelectCommand.CommandText = GetString(40108) & Now.ToString(SharedState.DateTimeFormat) & GetString(45316) & NumberWords.AmountInWords.ConvertToWords(amount) & GetString(59582)
            SharedState.ShowReport(GetString(59748), _rowCount, GetString(12894), GetString(59766), GetString(59794) & SharedState.ToLongSafe(_rowCount, 0), My.Forms.FrmRepV.GetReportDataSet().Dofat, GetString(40222), False, GetClientBindingSource().Sort, Nothing)

        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbOKOnly + vbMsgBoxRight, My.Forms.MainAqr.Text)
        End Try

    End Sub

    Private Sub HandleCellMouseDown(e As Object, m As DataGridViewCellMouseEventArgs) Handles DofatDGV.CellMouseUp
        Try
            If m.Button = Windows.Forms.MouseButtons.Left Then
                If m.RowIndex >= 0 And m.ColumnIndex > 0 Then
                    _pageIndex = m.RowIndex
                    _rowCount = SharedState.ToLongSafe(DofatDGV(GetString(1856), _pageIndex).Value.ToString(), 0)
                    If _rowCount > 0 Then
                        If SharedState.ToDoubleSafe(DofatDGV(GetString(14346), _pageIndex).Value) > 0 And
                        SharedState.ToDoubleSafe(DofatDGV(GetString(14234), _pageIndex).Value) = 0 Then
                            SandK.Visible = False
                            GetRowContextMenu().Show(DofatDGV, m.Location)
                            GetRowContextMenu().Show(Cursor.Position)
                        Else
                            SandK.Visible = True
                            GetRowContextMenu().Show(DofatDGV, m.Location)
                            GetRowContextMenu().Show(Cursor.Position)
                        End If

                    End If

                End If

            End If
        Catch ex As Exception
            Beep()
        End Try

    End Sub

    Private Sub ApplyRowEdit(e As Object, m As EventArgs) Handles SadadP.Click
        Try
            Dim flgh = 0
            If DofatDGV(GetString(14202), _pageIndex).Value.ToString() = GetString(59870) Then flgh = 1
            SharedState.SavePaymentRecord(DofatDGV, _pageIndex, _rowCount, DofatDGV(GetString(13230), _pageIndex).Value.ToString(), DofatDGV(GetString(13350), _pageIndex).Value.ToString(), flgh)

            If Trim(SharedState.LastErrorMessage) = GetString(3558) Then
                DofatFill(_activeFilterText, True)
                My.Forms.MainAqr.EsharViow(0)
                Dim homeForm = DirectCast(My.Forms.MainAqr.PnlContenr.Controls.OfType(Of Home).FirstOrDefault(), Form)
                If homeForm Is Nothing Then
                Else
                    homeForm.Close()
                End If
            Else
                If Trim(SharedState.LastErrorMessage).Length > 5 Then MsgBox(SharedState.LastErrorMessage, vbInformation + vbOKOnly + vbMsgBoxRight, My.Forms.MainAqr.Text)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbOKOnly + vbMsgBoxRight, My.Forms.MainAqr.Text)
        End Try

    End Sub

    Private Sub ExecuteRowAction(e As Object, m As EventArgs) Handles WSUP.Click, BSms.Click
        Try
            Dim senderType As String = e.ToolTipText
            Dim phoneNumber As String = DofatDGV(GetString(13708), _pageIndex).Value.ToString()
            Dim messageText As String = SharedState.BuildReceiptText(DofatDGV, _pageIndex, DofatDGV(GetString(13230), _pageIndex).Value.ToString(), DofatDGV(GetString(13350), _pageIndex).Value.ToString(), DofatDGV(GetString(13730), _pageIndex).Value.ToString())

            If senderType = GetString(1202) Then messageText = SharedState.SendSmsToNumbers(phoneNumber, messageText) Else If senderType = GetString(1316) Then messageText = SharedState.SendSmsViaBrowser(phoneNumber, messageText)

            If messageText = GetString(220) Then
                messageText = _query.RunDml(GetString(59892) & senderType & GetString(59936) & senderType & GetString(59952) & _rowCount, False)
            Else
                MsgBox(messageText, vbInformation + vbOKOnly + vbMsgBoxRight, My.Forms.MainAqr.Text)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbOKOnly + vbMsgBoxRight, My.Forms.MainAqr.Text)
        End Try

    End Sub

    Private Sub HandleColumnSort(e As Object, m As EventArgs) Handles DofatDGV.Sorted
        Try
            Dim sortColumn = DofatDGV.SortedColumn.DataPropertyName
            Select Case sortColumn
                Case GetString(13230)
                    If GetClientBindingSource().Sort = GetString(59986) Then GetClientBindingSource().Sort = GetString(60070) Else GetClientBindingSource().Sort = GetString(59986)
                Case Else
                    GetClientBindingSource().Sort = GetString(39296) + DofatDGV.SortedColumn.DataPropertyName + GetString(5170) + Replace(DofatDGV.SortOrder.ToString, GetString(60160), "")
            End Select
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbOKOnly + vbMsgBoxRight, My.Forms.MainAqr.Text)
        End Try

    End Sub

    Private Sub FormatCellStyle(e As Object, m As DataGridViewCellFormattingEventArgs) Handles DofatDGV.CellFormatting
        Try
            If DofatDGV.Columns(m.ColumnIndex).Name = GetString(1856) Then
                If Not m.Value Is Nothing Then
                    Select Case m.Value()
                        Case -2
                            DofatDGV.Rows(m.RowIndex).DefaultCellStyle.BackColor = Color.DarkCyan
                            DofatDGV.Rows(m.RowIndex).DefaultCellStyle.ForeColor = Color.White
                    End Select
                    If m.Value() < -1 Then DofatDGV.Rows(m.RowIndex).DefaultCellStyle.Font = New Font(m.CellStyle.Font, FontStyle.Bold)
                End If
            End If
        Catch ex As Exception
            Beep()
        End Try

    End Sub

End Class
