Partial Public Class StatMent
    Inherits System.Windows.Forms.Form

    Private Sub ApplyMode(e As String)
        Try
            If NamBros.Enabled = False Then
                NamBros.Enabled = True
                NameTextBox.Enabled = True
            End If

            BViow.Text = ResourceStrings.StringTable.GetString(96112) & e
            GBox.Text = ResourceStrings.StringTable.GetString(96134) & e
            titlForm.Text = ResourceStrings.StringTable.GetString(96112) & e
            NameLabel.Text = ResourceStrings.StringTable.GetString(96170) & e


            If e = ResourceStrings.StringTable.GetString(45784) Then
                LoadNameSuggestions(ResourceStrings.StringTable.GetString(96186))
            Else
                LoadNameSuggestions(ResourceStrings.StringTable.GetString(90546))

            End If

            NameTextBox.Focus()
            NameTextBox.SelectAll()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try

    End Sub
    Private Sub OnModeOneClick(sender As System.Object, e As System.EventArgs) Handles MenuNewItem.Click
        ApplyMode(ResourceStrings.StringTable.GetString(46330))
    End Sub

    Private Sub OnModeTwoClick(sender As System.Object, e As System.EventArgs) Handles MenuCloseItem.Click
        ApplyMode(ResourceStrings.StringTable.GetString(45784))
    End Sub

    Private Sub PrintStatement(sender As System.Object, e As System.EventArgs) Handles PrintButton.Click
        Try


            Dim str As String = ""
            Dim IsZero As Boolean = True
            If BFind.Tag = 1 Then
                str = ResourceStrings.StringTable.GetString(96192)
                IsZero = False
            End If


            FrmRepV.GetStatementAdapter().SelectCommand.CommandText = ResourceStrings.StringTable.GetString(40108) & Now.ToString(App.Persistence.SharedState.DateTimeFormat) & ResourceStrings.StringTable.GetString(45316) & Replace(GBox.Text, "'", "''") & ResourceStrings.StringTable.GetString(45342) & Replace(_accountCode, "'", "''") & ResourceStrings.StringTable.GetString(45372) & Replace(_branchCode, "'", "''") & ResourceStrings.StringTable.GetString(45402) & _commissionRate & ResourceStrings.StringTable.GetString(45432) & _commissionText & ResourceStrings.StringTable.GetString(96200) & Replace(_netText, "'", "''") & ResourceStrings.StringTable.GetString(45490) & Replace(_remark, "'", "''") & ResourceStrings.StringTable.GetString(96230)
            App.Persistence.SharedState.ShowReport(ResourceStrings.StringTable.GetString(36260), 0, ResourceStrings.StringTable.GetString(12972), ResourceStrings.StringTable.GetString(96280) & str & ResourceStrings.StringTable.GetString(45726), _filterText2, FrmRepV.GetReportDataSet().StatMent, ResourceStrings.StringTable.GetString(40222), IsZero, GetBindingSource().Sort, Nothing)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    Private Sub OnNamSubmit(sender As Object, e As System.EventArgs) Handles NameTextBox.Validated
        Try
            LoadReferenceSuggestions(Trim(NameTextBox.Text))
            TsnifTx.Focus()
            TsnifTx.SelectAll()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    Private Sub OnNamBrowseReturned(sender As System.Object, e As System.EventArgs) Handles NamBros.Click
        Try
            If NameLabel.Text.Contains(ResourceStrings.StringTable.GetString(45784)) Then
                App.Persistence.SharedState.ShowCustomerBrowser(ResourceStrings.StringTable.GetString(96302), ResourceStrings.StringTable.GetString(77884), ResourceStrings.StringTable.GetString(77910))
            ElseIf NameLabel.Text.Contains(ResourceStrings.StringTable.GetString(46330)) Then
                App.Persistence.SharedState.ShowCustomerBrowser(ResourceStrings.StringTable.GetString(96462), ResourceStrings.StringTable.GetString(77840), ResourceStrings.StringTable.GetString(77858))
            End If
            If CustBros.DialogResult = Windows.Forms.DialogResult.OK Then
                NameTextBox.Text = CustBros.BrosNam.Text
            Else
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    Private Sub OnTsnifBrowseReturned(sender As System.Object, e As System.EventArgs) Handles AqrBros.Click
        Try
            If NameTextBox.Text.Length > 3 Then
                If NameLabel.Text.Contains(ResourceStrings.StringTable.GetString(45784)) Then
                    App.Persistence.SharedState.ShowCustomerBrowser(ResourceStrings.StringTable.GetString(96618) & Trim(NameTextBox.Text) & ResourceStrings.StringTable.GetString(39678), ResourceStrings.StringTable.GetString(96778), ResourceStrings.StringTable.GetString(96800))
                ElseIf NameLabel.Text.Contains(ResourceStrings.StringTable.GetString(46330)) Then
                    App.Persistence.SharedState.ShowCustomerBrowser(ResourceStrings.StringTable.GetString(96826) & Trim(NameTextBox.Text) & ResourceStrings.StringTable.GetString(39678), ResourceStrings.StringTable.GetString(96778), ResourceStrings.StringTable.GetString(96800))


                End If
            Else
                App.Persistence.SharedState.ShowCustomerBrowser(ResourceStrings.StringTable.GetString(96986), ResourceStrings.StringTable.GetString(96778), ResourceStrings.StringTable.GetString(96800))
            End If
            If CustBros.DialogResult = Windows.Forms.DialogResult.OK Then
                TsnifTx.Text = CustBros.BrosNam.Text
            Else
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub


    Private Sub SetToolTips(sender As Object, e As System.EventArgs) Handles amolaLb.MouseEnter, NetLabel.MouseEnter
        GetHelpTips().SetToolTip(amolaLb, ResourceStrings.StringTable.GetString(97108))
    End Sub

    Private Sub UpdateBalanceColors(sender As Object, e As System.EventArgs) Handles NetValue.TextChanged
        On Error Resume Next
        If App.Persistence.SharedState.ToDoubleSafe(NetValue.Text) >= 0 Then
            NetLabel.ForeColor = Color.Green
            NetValue.ForeColor = Color.Green
        Else
            NetLabel.ForeColor = Color.Red
            NetValue.ForeColor = Color.Red

        End If
    End Sub

    Private Sub ValidateAndSend(sender As System.Object, e As System.EventArgs) Handles sdadB.Click

        Dim I As Integer = 0
        For Each item As DataGridViewRow In FormDGV.Rows
            If item.IsNewRow = False Then
                If FormDGV.Item(ResourceStrings.StringTable.GetString(23328), I).Value.ToString.Contains(ResourceStrings.StringTable.GetString(97310)) Then
                    App.Persistence.SharedState.ShowMessageDialog(ResourceStrings.StringTable.GetString(97330) & FormatNumber(FormDGV.Item(ResourceStrings.StringTable.GetString(23344), I).Value.ToString, 0) & ResourceStrings.StringTable.GetString(97426), False, False, App.ImageAssets.ImageResources.BitmapResource39, Color.Blue)

                    Exit Sub
                End If
            End If

            I = I + 1
        Next
        Dim S As New VoucherEntryForm
        S.srfMont = App.Persistence.SharedState.ToDoubleSafe(NetValue.Text)
        S.srfamola = App.Persistence.SharedState.ToDoubleSafe(amolaV.Text)
        S.srfNam = _categoryName
        If Trim(TsnifTx.Text).Length > 0 Then
            S.srfTsnif = Trim(TsnifTx.Text)
        Else
            S.srfTsnif = ResourceStrings.StringTable.GetString(97680)
        End If
        S.srfbyn = ResourceStrings.StringTable.GetString(97716) & DatePicker1.Value.ToString(App.Persistence.SharedState.ShortDateFormat) & ResourceStrings.StringTable.GetString(52946) & DatePicker2.Value.ToString(App.Persistence.SharedState.ShortDateFormat)
        S.srfbynAmola = ResourceStrings.StringTable.GetString(97794) & DatePicker1.Value.ToString(App.Persistence.SharedState.ShortDateFormat) & ResourceStrings.StringTable.GetString(52946) & DatePicker2.Value.ToString(App.Persistence.SharedState.ShortDateFormat)
        S.ShowDialog()
        If BFind.Tag = 1 Then
            PrintMenuItem1.PerformClick()
        Else
            PrintMenuItem2.PerformClick()
        End If
    End Sub
End Class
