Imports ResourceStrings
Imports App.Persistence
Imports App.ImageAssets

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "Tools Calling Sub"
    Private Sub PrintSecondSection(e As Object, m As EventArgs) Handles AboutMenuItem.Click
        SetDateRange(0, 0, AboutMenuItem.Text, StringTable.GetString(55492))
    End Sub

    Private Sub PrintFirstSection(e As Object, m As EventArgs) Handles UsersMenuItem.Click
        SetDateRange(0, 0, UsersMenuItem.Text, StringTable.GetString(40084))
    End Sub

    Private Sub ResetFormState(e As Object, m As EventArgs)
        Try
            ButMaximize.PerformClick()
            PayTypCb.SelectedIndex = 0
            LoadAutoCompleteSources()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqr.Text)
        End Try
    End Sub


    Private Sub PrintDailyEntry(e As Object, m As EventArgs) Handles LogoutMenuItem.Click
        SetDateRange(-Now.DayOfYear() + 1, 0, LogoutMenuItem.Text, "")
    End Sub

    Private Function BuildFilterClause(e As Control, m As TextBox, o As String, s As TextBox) As String
        Try
            Dim MyStrCommand As String = ""
            If e.Text.Contains(StringTable.GetString(36964)) Then

                If Trim(m.Text) <> "" Then MyStrCommand = StringTable.GetString(39606) & o & StringTable.GetString(39620) _
                        & Replace(m.Text, "'", "''") & StringTable.GetString(39638)

            ElseIf e.Text.Contains(StringTable.GetString(11520)) Then

                If Trim(m.Text) <> "" Then MyStrCommand = StringTable.GetString(39606) & o & StringTable.GetString(39646) _
                     & Replace(m.Text, "'", "''") & StringTable.GetString(39638)

            ElseIf e.Text.Contains(StringTable.GetString(37006)) Then

                If Trim(m.Text) <> "" Then MyStrCommand = StringTable.GetString(39606) & o & StringTable.GetString(39666) _
                     & Replace(m.Text, "'", "''") & StringTable.GetString(39678)

            ElseIf e.Text.Contains(StringTable.GetString(37032)) Then

                If SharedState.ToDoubleSafe(m.Text) > 0 Then MyStrCommand = StringTable.GetString(39606) & o & StringTable.GetString(39684) & CStr(SharedState.ToDoubleSafe(m.Text))

            ElseIf e.Text.Contains(StringTable.GetString(37062)) Then

                If SharedState.ToDoubleSafe(m.Text) > 0 Then MyStrCommand = StringTable.GetString(39606) & o & StringTable.GetString(39694) & CStr(SharedState.ToDoubleSafe(m.Text))

            ElseIf e.Text.Contains(StringTable.GetString(37092)) Then

                If SharedState.ToDoubleSafe(m.Text) < SharedState.ToDoubleSafe(s.Text) Then MyStrCommand = StringTable.GetString(39606) & o & StringTable.GetString(39704) _
                    & CStr(SharedState.ToDoubleSafe(m.Text)) & StringTable.GetString(39726) & CStr(SharedState.ToDoubleSafe(s.Text))

            Else

                If Trim(m.Text) <> "" Then SharedState.ShowMessageDialog(StringTable.GetString(39740), False, False, ImageResources.BitmapResource39(), Color.Blue) : MyStrCommand = StringTable.GetString(39784)

            End If

            If Trim(m.Text) <> "" Then _currentFilter += StringTable.GetString(39798) & Replace(e.Text, StringTable.GetString(35008), StringTable.GetString(5170)) & StringTable.GetString(39808) & m.Text

            Return MyStrCommand
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Private Sub ApplyAllFilters(e As Object, m As EventArgs) Handles BFind.Click
        Try
            _collectedFilterText = ""
            Dim MyStrCommand As String = ""
            _currentFilter = StringTable.GetString(88906)

            MyStrCommand = BuildFilterClause(FirstButton, NumberTextBoxOne, StringTable.GetString(14294), NumberTextBoxTwo)
            If MyStrCommand = StringTable.GetString(39784) Then FirstButton.PerformClick() : Exit Sub Else _collectedFilterText += MyStrCommand

            MyStrCommand = BuildFilterClause(SecondButton, NameTextBox, StringTable.GetString(11440), NumberTextBoxTwo)
            If MyStrCommand = StringTable.GetString(39784) Then SecondButton.PerformClick() : Exit Sub Else _collectedFilterText += MyStrCommand

            MyStrCommand = BuildFilterClause(ThirdButton, TsnifTx, StringTable.GetString(13230), NumberTextBoxTwo)
            If MyStrCommand = StringTable.GetString(39784) Then ThirdButton.PerformClick() : Exit Sub Else _collectedFilterText += MyStrCommand

            MyStrCommand = BuildFilterClause(FourthButton, Mont1, StringTable.GetString(22282), Mont2)
            If MyStrCommand = StringTable.GetString(39784) Then FourthButton.PerformClick() : Exit Sub Else _collectedFilterText += MyStrCommand

            MyStrCommand = BuildFilterClause(FifthButton, NotTx, StringTable.GetString(13680), NumberTextBoxTwo)
            If MyStrCommand = StringTable.GetString(39784) Then FifthButton.PerformClick() : Exit Sub Else _collectedFilterText += MyStrCommand

            SearchByDateRange()
            GBox.Text = _currentFilter

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqr.Text)
        End Try
    End Sub


    Private Sub ShowColumnMenu(e As Control, m As TextBox, o As Boolean)
        Try
            If o Then
                MenuItemOne.Visible = True : MenuItemTwo.Visible = True : MenuItemThree.Visible = True : MenuItemFour.Visible = False : MenuItemFive.Visible = False : MenuItemSix.Visible = False
            Else
                MenuItemFour.Visible = True : MenuItemFive.Visible = True : MenuItemSix.Visible = True : MenuItemOne.Visible = False : MenuItemTwo.Visible = False : MenuItemThree.Visible = False
            End If

            _activeMenuTarget = e
            _activeInputBox = m
            TextMenu.Show(e, e.Width, e.Height)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqr.Text)
        End Try
    End Sub

    Private Sub ShowFirstColumnMenu(e As Object, m As EventArgs) Handles FirstButton.Click
        ShowColumnMenu(FirstButton, NumberTextBoxOne, False)

    End Sub

    Private Sub ShowSecondColumnMenu(e As Object, m As EventArgs) Handles SecondButton.Click
        ShowColumnMenu(SecondButton, NameTextBox, True)
    End Sub

    Private Sub ShowThirdColumnMenu(e As Object, m As EventArgs) Handles ThirdButton.Click
        ShowColumnMenu(ThirdButton, TsnifTx, True)

    End Sub

    Private Sub ShowFourthColumnMenu(e As Object, m As EventArgs) Handles FourthButton.Click
        ShowColumnMenu(FourthButton, Mont1, False)
    End Sub

    Private Sub ShowFifthColumnMenu(e As Object, m As EventArgs) Handles FifthButton.Click
        ShowColumnMenu(FifthButton, NotTx, True)
    End Sub

    Private Sub SetSelectedMenuText(e As ToolStripMenuItem)
        Try
            Dim n As String() = _activeMenuTarget.Text.Split(vbCrLf)
            _activeMenuTarget.Text = n(0) & StringTable.GetString(35008) & e.Text

            If _activeMenuTarget.Name = StringTable.GetString(35756) And e.Text = StringTable.GetString(37092) Then
                NumberTextBoxTwo.Visible = True
            ElseIf _activeMenuTarget.Name = StringTable.GetString(35756) And e.Text <> StringTable.GetString(37092) Then
                NumberTextBoxTwo.Visible = False
            ElseIf _activeMenuTarget.Name = StringTable.GetString(35880) And e.Text = StringTable.GetString(37092) Then
                Mont2.Visible = True
            ElseIf _activeMenuTarget.Name = StringTable.GetString(35880) And e.Text <> StringTable.GetString(37092) Then
                Mont2.Visible = False

            End If
            _activeInputBox.Focus()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqr.Text)
        End Try

    End Sub

    Private Sub ApplyMenuOption1(e As Object, m As EventArgs) Handles MenuItemOne.Click
        SetSelectedMenuText(MenuItemOne)
    End Sub

    Private Sub ApplyMenuOption2(e As Object, m As EventArgs) Handles MenuItemTwo.Click
        SetSelectedMenuText(MenuItemTwo)
    End Sub

    Private Sub ApplyMenuOption3(e As Object, m As EventArgs) Handles MenuItemThree.Click
        SetSelectedMenuText(MenuItemThree)
    End Sub

    Private Sub ApplyMenuOption4(e As Object, m As EventArgs) Handles MenuItemFour.Click
        SetSelectedMenuText(MenuItemFour)
    End Sub

    Private Sub ApplyMenuOption5(e As Object, m As EventArgs) Handles MenuItemFive.Click
        SetSelectedMenuText(MenuItemFive)
    End Sub

    Private Sub ApplyMenuOption6(e As Object, m As EventArgs) Handles MenuItemSix.Click
        SetSelectedMenuText(MenuItemSix)
    End Sub

    Private Sub ClearSelectedFilter(e As Object, m As EventArgs) Handles CustomMenuItem.Click
        Try

            SetSelectedMenuText(CustomMenuItem)
            Dim n As String() = _activeMenuTarget.Text.Split(vbCrLf)
            _activeMenuTarget.Text = n(0)

            Select Case _activeMenuTarget.Name
                Case StringTable.GetString(35756) : NumberTextBoxOne.Text = "" : NumberTextBoxTwo.Text = ""
                Case StringTable.GetString(35962) : NameTextBox.Text = ""
                Case StringTable.GetString(35912) : TsnifTx.Text = ""
                Case StringTable.GetString(35880) : Mont1.Text = "" : Mont2.Text = ""
                Case StringTable.GetString(40402) : NotTx.Text = ""
            End Select
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqr.Text)
        End Try

    End Sub

#End Region

    Private Sub HandleFilterKeyPress(e As Object, m As KeyPressEventArgs)
        On Error Resume Next

        Select Case Me.ActiveControl.Name
            Case StringTable.GetString(35866), StringTable.GetString(35852)
                SharedState.FilterNumericKey(m, StringTable.GetString(3366))
                Return
            Case StringTable.GetString(35746), StringTable.GetString(87784)
                SharedState.FilterNumericKey(m, "")
                Return
            Case Else
                SharedState.FilterNumericKey(m, "")
                Return
        End Select

    End Sub

    Private Sub OpenRecordDetailDialog(e As Object, m As EventArgs) Handles BEdit.Click
        Try
            Dim Ed As New VoucherEntryForm With {.IDFltr = _rowCount, .SndNoPub = CInt(SharedState.ToLongSafe(DofatDGV(StringTable.GetString(14294), _selectedRowIndex).Value.ToString, 0))}
            Ed.ShowDialog()

            SearchByDateRange()
            BFind.PerformClick()
            Return
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqr.Text)
        End Try
    End Sub

    Private Sub ToggleGridSort(e As Object, m As EventArgs) Handles DofatDGV.Sorted
        If GetDataBindingSource().Sort = StringTable.GetString(39296) & DofatDGV.SortedColumn.DataPropertyName & StringTable.GetString(39314) Then
            GetDataBindingSource.Sort = StringTable.GetString(39296) & DofatDGV.SortedColumn.DataPropertyName & StringTable.GetString(39326)
        Else
            GetDataBindingSource.Sort = StringTable.GetString(39296) & DofatDGV.SortedColumn.DataPropertyName & StringTable.GetString(39314)
        End If
    End Sub

    Private Sub DeleteSelectedRecord(e As Object, m As EventArgs) Handles BDelt.Click
        Try
            Dim respns As String = StringTable.GetString(3558)

            SharedState.ShowMessageDialog(StringTable.GetString(88934) & CStr(SharedState.ToLongSafe(DofatDGV(StringTable.GetString(14294), _selectedRowIndex).Value.ToString, 0)) & StringTable.GetString(88994) _
                & DofatDGV(StringTable.GetString(11440), _selectedRowIndex).Value.ToString, False, True, ImageResources.BitmapResource22(), Color.Red)

            If My.Forms.DialogMsg.DialogResult = DialogResult.OK Then

                _deleteSql = StringTable.GetString(89024) & CStr(SharedState.ToLongSafe(CStr(_rowCount), 0))
                respns = _queryRunner.RunDml(_deleteSql, False)

                If respns = StringTable.GetString(3558) Then
                    GetDataBindingSource.RemoveCurrent()
                Else
                    MsgBox(respns, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqr.Text)
                End If
            End If
            Return
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqr.Text)
        End Try
    End Sub

End Class
