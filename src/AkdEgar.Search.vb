Imports App.ImageAssets
Imports App.Persistence
Imports ResourceStrings

Partial Public Class AkdEgar
    Inherits Form

    Private _activeControl As Control

    Private Sub OnCopyClick(ByVal sender As Object, ByVal e As EventArgs) Handles WSUP.Click
        Try
            Dim Tstr As String = SharedState.LocalIni.GetString(StringTable.GetString(9360), StringTable.GetString(9622), StringTable.GetString(39340))
            If AkodEgarDGV.Item(StringTable.GetString(13708), _selectedIndex).Value.ToString.Length > 9 Then
                Tstr = Replace(Tstr, "PayYear", AkodEgarDGV.Item(StringTable.GetString(13230), _selectedIndex).Value.ToString)
                Tstr = Replace(Tstr, "Quat1", AkodEgarDGV.Item(StringTable.GetString(13730), _selectedIndex).Value.ToString)
                Tstr = Replace(Tstr, "Quat2", AkodEgarDGV.Item(StringTable.GetString(13350), _selectedIndex).Value.ToString)
                Tstr = Replace(Tstr, "adfmm", FormatNumber(AkodEgarDGV.Item(StringTable.GetString(13388), _selectedIndex).Value, 0) + "" + SharedState.CurrencySymbol)
                Tstr = Replace(Tstr, "Date3", Format(AkodEgarDGV.Item(StringTable.GetString(13560), _selectedIndex).Value, SharedState.ShortDateFormat))
                Tstr = Replace(Tstr, "Date", Format(AkodEgarDGV.Item(StringTable.GetString(13512), _selectedIndex).Value, SharedState.ShortDateFormat))
                SharedState.SendSmsViaBrowser(SharedState.GetLastDigits(AkodEgarDGV.Item(StringTable.GetString(13708), _selectedIndex).Value.ToString), Tstr)
            Else
                MsgBox("عذرا لا يوجد بيانات تسوية بعد المغادره ", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight,
                       MainAqr.Text)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    Private Sub OnGridCellMouseDown(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs) _
        Handles AkodEgarDGV.CellMouseUp
        Try
            If e.Button = MouseButtons.Left Then
                If e.RowIndex >= 0 And e.ColumnIndex > 0 Then
                    _selectedIndex = e.RowIndex
                    GetGridContextMenu().Show(Cursor.Position)
                End If
            End If
        Catch ex As Exception
            Beep()
        End Try
    End Sub

    Private Function BuildFieldText(ByVal button As Control, ByVal valueBox As TextBox, ByVal fieldName As String,
                                    ByVal upperBox As TextBox) As String
        Try
            Dim cRes As String = ""
            If button.Text.Contains("ايجار سنوي") Then
                If Trim(valueBox.Text) <> "" Then
                    cRes = "And" + " T2." + fieldName + "=" + valueBox.Text + "|"
                End If
            ElseIf button.Text.Contains("اسم الايجار") Then
                If Trim(valueBox.Text) <> "" Then
                    cRes = "And" + " T2." + fieldName + " Like " + valueBox.Text + "|"
                End If
            ElseIf button.Text.Contains("عدد الايجار") Then
                If Trim(valueBox.Text) <> "" Then
                    cRes = "And" + " T2." + fieldName + "=" + valueBox.Text + "|"
                End If
            ElseIf button.Text.Contains("مبلغ الايجار") Then
                If SharedState.ToDoubleSafe(valueBox.Text) > 0 Then
                    cRes = "And" + " T2." + fieldName + ">=" + CStr(SharedState.ToDoubleSafe(valueBox.Text))
                End If
            ElseIf button.Text.Contains("مبلغ الاجمالي") Then
                If SharedState.ToDoubleSafe(valueBox.Text) > 0 Then
                    cRes = "And" + " T2." + fieldName + ">=" + CStr(SharedState.ToDoubleSafe(valueBox.Text))
                End If
            ElseIf button.Text.Contains("اقل من او يساوي") Then
                If SharedState.ToDoubleSafe(valueBox.Text) < SharedState.ToDoubleSafe(upperBox.Text) Then
                    cRes = "And" + " T2." + fieldName + ">=" + CStr(SharedState.ToDoubleSafe(valueBox.Text)) + StringTable.GetString(39726) +
                           CStr(SharedState.ToDoubleSafe(upperBox.Text))
                End If
            Else
                If Trim(valueBox.Text) <> "" Then
                    SharedState.ShowMessageDialog("الاختيار غير صحيح", False, False, ImageResources.BitmapResource39(), Color.Blue)
                    cRes = "الاختيار غير صحيح"
                End If
            End If

            If Trim(valueBox.Text) <> "" Then
                _accumulatedText += "" + " And " + Replace(button.Text, "And ", "") + " " + valueBox.Text
            End If
            Return cRes
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Private Sub OnFindClick(ByVal sender As Object, ByVal e As EventArgs) Handles BFind.Click
        Try
            Dim str As String = ""
            Dim tst As String = ""

            _accumulatedText = " And  T2.Youmi=Fasle "

            If DataCheckBox.Checked Then
                _accumulatedText += "And T2.Dateend>=" + CodeDatePicker.Value.ToString(SharedState.ShortDateFormat)
                str += " And T0.DateEnded>=" + SharedState.FormatDateForReport(CStr(CodeDatePicker.Value)) + " "
            End If

            If TypeComboBox.Text <> "الكل" Then
                _accumulatedText += "And T2.TypeRent=" + TypeComboBox.Text
                str += "And T2.TypeRent=" + TypeComboBox.Text + "|"
            End If

            tst = BuildFieldText(FirstActionButton, SearchBox, "NumContr", SearchBox)
            If tst = "الاختيار غير صحيح" Then
                FirstActionButton.PerformClick()
                Exit Sub
            Else
                str += tst
            End If

            tst = BuildFieldText(SecondActionButton, NameTextBox, "NameTA", NameTextBox)
            If tst = "الاختيار غير صحيح" Then
                SecondActionButton.PerformClick()
                Exit Sub
            Else
                str += tst
            End If

            tst = BuildFieldText(ThirdActionButton, TsnifTx, "TRentKind", TsnifTx)
            If tst = "الاختيار غير صحيح" Then
                ThirdActionButton.PerformClick()
                Exit Sub
            Else
                str += tst
            End If

            tst = BuildFieldText(FourthActionButton, Mont1, "TotRent", Mont2)
            If tst = "الاختيار غير صحيح" Then
                FourthActionButton.PerformClick()
                Exit Sub
            Else
                str += tst
            End If

            LoadRecords(str, "")
            GBox.Text = _accumulatedText
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    Private Sub ShowFieldMenu(ByVal button As Control, ByVal valueBox As TextBox, ByVal isTextField As Boolean)
        Try
            If isTextField Then
                EditMenuItem.Visible = True
                DeleteMenuItem.Visible = True
                RefreshMenuItem.Visible = True
                ImportMenuItem.Visible = False
                ExitMenuItem.Visible = False
                SettingsMenuItem.Visible = False
            Else
                ImportMenuItem.Visible = True
                ExitMenuItem.Visible = True
                SettingsMenuItem.Visible = True
                EditMenuItem.Visible = False
                DeleteMenuItem.Visible = False
                RefreshMenuItem.Visible = False
            End If
            _activeControl = button
            _activeTextBox = valueBox
            GetRowContextMenu().Show(button, button.Width, button.Height)
            GetRowContextMenu().Show()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    Private Sub OnFirstSetClick(ByVal sender As Object, ByVal e As EventArgs) Handles FirstActionButton.Click
        ShowFieldMenu(FirstActionButton, SearchBox, True)
    End Sub

    Private Sub OnSecondSetClick(ByVal sender As Object, ByVal e As EventArgs) Handles SecondActionButton.Click
        ShowFieldMenu(SecondActionButton, NameTextBox, True)
    End Sub

    Private Sub OnThirdSetClick(ByVal sender As Object, ByVal e As EventArgs) Handles ThirdActionButton.Click
        ShowFieldMenu(ThirdActionButton, TsnifTx, True)
    End Sub

    Private Sub OnFourthSetClick(ByVal sender As Object, ByVal e As EventArgs) Handles FourthActionButton.Click
        ShowFieldMenu(FourthActionButton, Mont1, False)
    End Sub

    Private Sub ApplyMenuChoice(ByVal item As ToolStripMenuItem)
        Try
            Dim Astr As String() = _activeControl.Text.Split(vbCr)
            _activeControl.Text = Astr(0) + vbCrLf + "And " + item.Text
            If _activeControl.Name = "B4" And item.Text = "اقل من او يساوي" Then
                Mont2.Visible = True
            ElseIf _activeControl.Name = "B4" And item.Text <> "اقل من او يساوي" Then
                Mont2.Visible = False
            End If
            _activeTextBox.Focus()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    Private Sub OnMenuItem1Click(ByVal sender As Object, ByVal e As EventArgs) Handles EditMenuItem.Click
        ApplyMenuChoice(EditMenuItem)
    End Sub

    Private Sub OnMenuItem2Click(ByVal sender As Object, ByVal e As EventArgs) Handles DeleteMenuItem.Click
        ApplyMenuChoice(DeleteMenuItem)
    End Sub

    Private Sub OnMenuItem3Click(ByVal sender As Object, ByVal e As EventArgs) Handles RefreshMenuItem.Click
        ApplyMenuChoice(RefreshMenuItem)
    End Sub

    Private Sub OnMenuItem4Click(ByVal sender As Object, ByVal e As EventArgs) Handles ImportMenuItem.Click
        ApplyMenuChoice(ImportMenuItem)
    End Sub

    Private Sub OnMenuItem5Click(ByVal sender As Object, ByVal e As EventArgs) Handles ExitMenuItem.Click
        ApplyMenuChoice(ExitMenuItem)
    End Sub

    Private Sub OnMenuItem6Click(ByVal sender As Object, ByVal e As EventArgs) Handles SettingsMenuItem.Click
        ApplyMenuChoice(SettingsMenuItem)
    End Sub

    Private Sub OnClearClick(ByVal sender As Object, ByVal e As EventArgs) Handles CopyMenuItem.Click
        Try
            ApplyMenuChoice(CopyMenuItem)
            Dim Astr As String() = _activeControl.Text.Split(vbCr)
            _activeControl.Text = Astr(0)
            Select Case _activeTextBox.Name
                Case "No1"
                    SearchBox.Text = ""
                Case "NamTx"
                    NameTextBox.Text = ""
                Case "TsnifTx"
                    TsnifTx.Text = ""
                Case "Mont1"
                    Mont1.Text = ""
                    Mont2.Text = ""
            End Select
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    Private Sub OnDropdownClick(ByVal sender As Object, ByVal e As EventArgs) Handles BViow.Click
        Try
            GetContextMenu().Show(BViow, BViow.Width, BViow.Height)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    Private Sub OnFormKeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles MyBase.KeyPress
        On Error Resume Next
        Select Case Me.ActiveControl.Name
            Case "No1", "Mont1", "Mont2"
                SharedState.FilterNumericKey(e, StringTable.GetString(3366))
        End Select
    End Sub

End Class
