' Picks and shows the owner or tenant of the current property, and builds the building view that
' filters this form's contract data. PopupMode decides which side the ID, mobile and name boxes
' belong to and which customer type the dialogs open on. The building path runs
' LoadFilteredButtons to OnCategoryClick to LoadBuildingDetails, and then through each card's
' buttons to OnBuildingActionClick, which moves MainBindingSource. Every building and unit query
' is scoped by ID_Aqar. Readers open and close SharedState.AccessConnection around their loops,
' and BuildingIdLiteral turns a title into an ID_B through CurrentQuery's positional parameters.
Imports System.Data.OleDb
Imports App.Persistence

Partial Public Class Home
    Inherits System.Windows.Forms.Form

    Private Sub OnPickCustomerClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TMserch.Click
        Try

            ' Only "I_Owner" and "I_Tenant" are handled; any other PopupMode makes the click do
            ' nothing. The owner branch fills the IdMT/Malk boxes and the tenant branch fills the
            ' IdAT/Amel boxes.
            If PopupMode = "I_Owner" Then
                SharedState.ShowCustomerBrowser(SharedState.BuildSelectClause("I_Owner", ""), "M_Owner", "ID_M")
                ' The result is read from the default CustBros instance after ShowCustomerBrowser
                ' returns, so the three boxes change only when that dialog closed with OK.
                If My.Forms.CustBros.DialogResult = DialogResult.OK Then
                    ' SelectedIndex goes through a string and ToLongSafe with 0 as the fallback,
                    ' so the label always holds a whole number.
                    IdMTLabel.Text = CStr(SharedState.ToLongSafe(CStr(SharedState.SelectedIndex), 0))
                    MalkMobilTx.Text = My.Forms.CustBros.BrosNo.Text
                    MalkNamTx.Text = My.Forms.CustBros.BrosNam.Text
                End If
            ElseIf PopupMode = "I_Tenant" Then
                SharedState.ShowCustomerBrowser(SharedState.BuildSelectClause("I_Tenant", ""), "I_Tenant", "ID_T")
                If My.Forms.CustBros.DialogResult = DialogResult.OK Then
                    IdATLabel.Text = CStr(SharedState.ToLongSafe(CStr(SharedState.SelectedIndex), 0))
                    AmelMobilTx.Text = My.Forms.CustBros.BrosNo.Text
                    AmelNamTx.Text = My.Forms.CustBros.BrosNam.Text
                End If
            End If
        Catch ex As Exception
            ' The leading + does nothing. Information plus MsgBoxRight gives a right-aligned
            ' message box that carries the main form's caption, and the other handlers in this
            ' file report errors the same way.
            MsgBox(ex.Message, +MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqr.Text)
        End Try
    End Sub
    Private Sub OnOpenCustomerClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TMadd.Click
        Try
            Dim customerForm = New Cust()
            ' The new Cust dialog gets the current PopupMode, so it opens on the same customer
            ' type that the picker uses.
            customerForm.typStrP = PopupMode
            customerForm.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, +MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqr.Text)
        End Try
    End Sub
    Private Sub OnShowFilteredCustomerClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TMDetlis.Click

        Try
            Dim customerForm = New Cust()
            If PopupMode = "I_Owner" Then
                ' The label falls back to 0 when it does not parse. A value above Integer.MaxValue
                ' makes CInt throw, and the Catch shows that as a message.
                customerForm.FilterId = CInt(SharedState.ToLongSafe(IdMTLabel.Text, 0))
            ElseIf PopupMode = "I_Tenant" Then
                customerForm.FilterId = CInt(SharedState.ToLongSafe(IdATLabel.Text, 0))
            End If
            customerForm.ShowDialog()

        Catch ex As Exception
            MsgBox(ex.Message, +MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqr.Text)
        End Try
    End Sub
    Private Sub UpdateDetailsVisibility(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles _customerContextMenu.Opening
        Try
            ' Details starts hidden on each menu opening. It is shown only when the current mode's
            ' ID label parses to a number above 0, that is, after a customer has been picked.
            TMDetlis.Visible = False
            If PopupMode = "I_Owner" Then
                If SharedState.ToLongSafe(IdMTLabel.Text, 0) > 0 Then
                    TMDetlis.Visible = True
                End If
            ElseIf PopupMode = "I_Tenant" Then
                If SharedState.ToLongSafe(IdATLabel.Text, 0) > 0 Then
                    TMDetlis.Visible = True
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, +MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqr.Text)
        End Try
    End Sub

    Private Sub FillDefaultAqarNo(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AqarNoTx.Leave
        ' Leave runs before Validating and Validated, so an empty box is validated as "0".
        If AqarNoTx.Text = "" Then AqarNoTx.Text = "0"
    End Sub

    Private Sub ClearZeroAqarNo(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AqarNoTx.Validated
        ' This runs after validation and turns a "0" back into an empty box. Both an empty entry
        ' and a typed 0 end up blank, while the validators see "0".
        If AqarNoTx.Text = "0" Then AqarNoTx.Text = ""
    End Sub
    Private Sub OnFindTextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles findTx.TextChanged

        ' Text made only of spaces counts as empty and reloads every building. Otherwise the raw
        ' text has its quotes doubled before it goes into the LIKE pattern, so "O'Neil" becomes
        ' '%O''Neil%'.
        If Trim(findTx.Text).Length > 0 Then
            LoadFilteredButtons(" and ( Buildings.titl Like '%" & findTx.Text.Replace("'", "''") & "%' )")
        Else
            LoadFilteredButtons("")
        End If
    End Sub

    Private Sub OnOpenSenderClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SandS.Click
        Dim voucherForm = New VoucherEntryForm()
        ' The voucher form receives the property name shown in AqarNamTx.
        voucherForm.srfTsnif = AqarNamTx.Text
        voucherForm.ShowDialog()
    End Sub
    Private Sub OnPageSmallClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSM500.Click
        ' The three page items differ only in the count they pass to RunBatchOperation: 500, 1000
        ' and 0.
        RunBatchOperation(500)
    End Sub

    Private Sub OnPageLargeClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSM1000.Click
        RunBatchOperation(1000)
    End Sub
    Private Sub OnPageResetClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMAll.Click
        RunBatchOperation(0)
    End Sub

    Private Sub PositionEditPanel(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aqod_DofDGV.SizeChanged
        Try
            ' The edit panel sits 710 px left of PnlDgv1's right edge and 28 px below the grid's
            ' top. For example, a panel 1200 px wide puts it at x = 490.
            PanelEdt.Location = New Point(PnlDgv1.Size.Width - 710, Aqod_DofDGV.Location.Y + 28)
            ' Any grid height other than 431 hides a visible edit panel, so resizing the grid
            ' closes it.
            If Aqod_DofDGV.Size.Height <> 431 And PanelEdt.Visible = True Then PanelEdt.Visible = False
        Catch ex As Exception
            MsgBox(ex.Message, +MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqr.Text)
        End Try

    End Sub
    ''' <summary>
    ''' This handles the buttons made by LoadFilteredButtons. A Tag longer than two characters is a
    ''' building title and adds an ID_B filter; the "all buildings" button, with an empty Tag, adds
    ''' none.
    ''' </summary>
    Private Sub OnCategoryClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim clickedButton = TryCast(sender, Button)
            Dim filterExpr = ""
            If (clickedButton.Tag.ToString.Length > 2) Then
                filterExpr = " AND dbo.Buildings.ID_B = " & BuildingIdLiteral(clickedButton.Tag.ToString)
                titlForm.Text = "شاشة العرض ( " & clickedButton.Tag & " ) "
            Else
                titlForm.Text = "شاشة العرض"
            End If
            ' BildTitl must be set before LoadBuildingDetails runs, because that method reads the
            ' title from it. There a title longer than one character selects one building.
            BildTitl.Text = clickedButton.Tag
            LoadBuildingDetails()
            FlpPanel.Visible = False
            PnlShqa.Visible = True
            ' SqlFilter is set before both contract loads are called, and the panel mode is reset
            ' to the building view last.
            SqlFilter = filterExpr
            LoadAqodData()
            LoadAqodDofData()
            _altPanelMode = False
        Catch ex As Exception
            MsgBox(ex.Message, +MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqr.Text)

        End Try


    End Sub
    Private Sub LoadFilteredButtons(ByVal filter As String)
        ' An error on any statement is skipped. A failed Open or query leaves only the "all
        ' buildings" button and no message.
        On Error Resume Next
        ' Clear only removes the buttons: each is disposed, with the font that ButtonZ made for it.
        For Each oldButton As Control In FLPnl.Controls.Cast(Of Control).ToArray() : oldButton.Dispose() : oldButton.Font.Dispose() : Next
        FLPnl.Controls.Clear()
        ' Only buildings whose typAqr matches PopupMode are listed. The caller's filter is added
        ' before ORDER BY, so it must start with "and" or be empty.
        Dim CbBldng As New OleDbCommand("SELECT Buildings.Titl FROM Buildings WHERE Buildings.typAqr like '" & PopupMode & "' " & filter & "  ORDER BY Buildings.titl", SharedState.AccessConnection)
        SharedState.AccessConnection.Open()
        Dim BldngDr = CbBldng.ExecuteReader
        Dim BnowkbLsh As Integer = 0
        Dim ButnAdd As New ButtonZ()
        ButnAdd.Text = "جميع العمارات"
        ' The empty Tag marks this button as "all buildings" in OnCategoryClick.
        ButnAdd.Tag = ""
        ButnAdd.BackColor = SystemColors.HotTrack
        AddHandler ButnAdd.Click, AddressOf OnCategoryClick
        FLPnl.Controls.Add(ButnAdd)
        While BldngDr IsNot Nothing AndAlso BldngDr.Read()
            BnowkbLsh += 1
            Dim ButnAdd0 = New ButtonZ()
            ButnAdd0.Name = "BldngBtnAdd" & BnowkbLsh
            ButnAdd0.Tag = BldngDr.GetString(0)
            ButnAdd0.Text = BldngDr.GetString(0)
            ' Random.Next(127) gives 0 to 126 for each channel, so every building button gets a
            ' dark colour that keeps ButtonZ's white text readable.
            ButnAdd0.BackColor = Color.FromArgb(_colorRandom.Next(127), _colorRandom.Next(127), _colorRandom.Next(127))
            AddHandler ButnAdd0.Click, AddressOf OnCategoryClick
            FLPnl.Controls.Add(ButnAdd0)
        End While
        SharedState.AccessConnection.Close()
    End Sub
    Private Shared Function SqlLiteral(ByVal value As String) As String
        ' Nothing becomes '' and inner quotes are doubled, so O'Neil gives 'O''Neil'.
        Return "'" & If(value, "").Replace("'", "''") & "'"
    End Function
    Private Function BuildingIdLiteral(ByVal title As String) As String
        ' The building buttons carry the title, and the statements compare ID_B: this is the ID_B
        ' of the property's building with that title.
        CurrentQuery.Cmd.Parameters.Clear()
        ' OleDb parameters are positional. ID_Aqar must be added before the title to match the two
        ' ? marks in order.
        CurrentQuery.Cmd.Parameters.AddWithValue("?", ID_Aqar)
        CurrentQuery.Cmd.Parameters.AddWithValue("?", title)
        Dim buildingId = CurrentQuery.GetText("SELECT ID_B FROM Buildings WHERE ID_Aqr = ? AND Titl = ?", False)
        ' The parameters are cleared on both sides so they don't carry over into other queries run
        ' through CurrentQuery.Cmd.
        CurrentQuery.Cmd.Parameters.Clear()
        ' The ID comes back quoted, so callers compare ID_B against a string literal.
        Return SqlLiteral(buildingId)
    End Function
    Private Sub OnBuildingActionClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim clickedButton = TryCast(sender, Button)
            ' Find returns -1 when no row is in that building. The position and the building
            ' panel then stay as they were, but _altPanelMode is still set.
            Dim foundIndex = MainBindingSource.Find(AqrDataSet.Aqod.BuildNamColumn.ColumnName, clickedButton.Tag.ToString)
            If foundIndex <> -1 Then
                MainBindingSource.Position = foundIndex
                PnlShqa.Visible = False
            End If
            _altPanelMode = True
            ' Only the Bakd button, which is shown for buildings without typStopot, is expected to
            ' carry this text. PerformClick runs the Edit handler at once, and MoagrCB is checked
            ' after it.
            If clickedButton.Text.Contains("إنتقال..") Then
                EditButton.PerformClick()
                MoagrCB.Checked = True

            End If
        Catch ex As Exception
            MsgBox(ex.Message, +MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, My.Forms.MainAqr.Text)
        End Try
    End Sub
    Private Sub LoadBuildingDetails()
        On Error Resume Next
        FLShqa.Controls.Clear()
        Dim buildingFilter = ""
        ' One building's title resolves its ID_B once, and that ID is used for every summary and
        ' for the card query. Any shorter title summarises the whole property and clears
        ' TbqLinkLabel.
        If Trim(BildTitl.Text).Length > 1 Then
            Dim buildingId = BuildingIdLiteral(BildTitl.Text)
            buildingFilter = " AND dbo.Buildings.ID_B = " & buildingId

            UntLb.Text = CurrentQuery.GetText("SELECT SUM(Units.UnitC) AS totalUnit  FROM                         dbo.Units WHERE        (dbo.Units.ID_Aqr = " & ID_Aqar & ") and dbo.Units.ID_B = " & buildingId, False)
            ' Units with Statu = 1 and all other units are counted separately. Rows whose Statu is
            ' NULL fall in neither count.
            ManagerLinkFirst.Text = CurrentQuery.GetText("SELECT COUNT(*) AS expr1 from Units where (ID_Aqr = " & ID_Aqar & ")  AND Units.ID_B = " & buildingId & " AND (Statu = 1)", False)
            ManagerLinkSecond.Text = CurrentQuery.GetText("SELECT COUNT(*) AS expr1 from Units where (ID_Aqr = " & ID_Aqar & ")  AND Units.ID_B = " & buildingId & " AND (Statu <> 1)", False)
            MontT.Text = FormatNumber(SharedState.ToDoubleSafe(CurrentQuery.GetText("SELECT SUM(Units.AmelMntT)   FROM                         dbo.Units WHERE        (dbo.Units.ID_Aqr = " & ID_Aqar & ") and dbo.Units.ID_B = " & buildingId, False)), 2)
            MontP.Text = FormatNumber(SharedState.ToDoubleSafe(CurrentQuery.GetText("SELECT SUM(Units.AmelMntT - Units.AmelMnt1)   FROM                         dbo.Units WHERE        (dbo.Units.ID_Aqr = " & ID_Aqar & ") and dbo.Units.ID_B = " & buildingId, False)), 2)
            Montb.Text = FormatNumber((SharedState.ToDoubleSafe(MontT.Text) - SharedState.ToDoubleSafe(MontP.Text)), 2)
            TbqLinkLabel.Text = CurrentQuery.GetText("SELECT dbo.Buildings.tbqzTnkt  FROM                         dbo.Buildings WHERE        (dbo.Buildings.ID_Aqr = " & ID_Aqar & ") and dbo.Buildings.ID_B = " & buildingId & "", False)
        Else
            UntLb.Text = CurrentQuery.GetText("SELECT SUM(Units.UnitC) AS totalUnit  FROM                         dbo.Units WHERE        (dbo.Units.ID_Aqr = " & ID_Aqar & ")", False)
            ManagerLinkFirst.Text = CurrentQuery.GetText("SELECT COUNT(*) AS expr1 from Units where (ID_Aqr = " & ID_Aqar & ")  AND (Statu = 1)", False)
            ManagerLinkSecond.Text = CurrentQuery.GetText("SELECT COUNT(*) AS expr1 from Units where (ID_Aqr = " & ID_Aqar & ")  AND (Statu <> 1)", False)
            MontT.Text = FormatNumber(SharedState.ToDoubleSafe(CurrentQuery.GetText("SELECT SUM(Units.AmelMntT)   FROM                         dbo.Units WHERE        (dbo.Units.ID_Aqr = " & ID_Aqar & ")", False)), 2)
            MontP.Text = FormatNumber(SharedState.ToDoubleSafe(CurrentQuery.GetText("SELECT SUM(Units.AmelMntT - Units.AmelMnt1)  FROM                         dbo.Units WHERE        (dbo.Units.ID_Aqr = " & ID_Aqar & ")", False)), 2)
            Montb.Text = FormatNumber((SharedState.ToDoubleSafe(MontT.Text) - SharedState.ToDoubleSafe(MontP.Text)), 2)
            TbqLinkLabel.Text = ""

        End If

        ' OrderByClause is appended after the WHERE, so it must be an ordering clause or empty.
        Dim Cbamtzg As New OleDbCommand("SELECT dbo.Buildings.ID_B,dbo.Buildings.Titl,dbo.Buildings.amel,dbo.Buildings.typStopot   FROM                         dbo.Buildings WHERE        (dbo.Buildings.ID_Aqr = " & ID_Aqar & ") " & buildingFilter & " " & SharedState.OrderByClause, SharedState.AccessConnection)
        SharedState.AccessConnection.Open()
        Dim mtzgDr = Cbamtzg.ExecuteReader
        Dim mtzgLsh As Integer = 0
        ' Each row becomes one card, showing the title and amel. Its two buttons carry the title,
        ' which OnBuildingActionClick looks up in the BuildNam column.
        While mtzgDr IsNot Nothing AndAlso mtzgDr.Read()
            mtzgLsh += 1
            Dim BldngC = New Buiding()
            BldngC.Titl.Text = mtzgDr.GetString(1)
            BldngC.StatusLabel.Text = mtzgDr.GetString(2)
            BldngC.Bview.Tag = mtzgDr.GetString(1)
            BldngC.Bakd.Tag = mtzgDr.GetString(1)
            ' A true typStopot shows the building green and hides Bakd. Otherwise it is red with
            ' Bakd shown. Both buttons carry the title and share one handler.
            If mtzgDr.GetValue(3) = True Then
                BldngC.PanelColor = Color.Green
                BldngC.Bakd.Visible = False
            Else
                BldngC.PanelColor = Color.Red
                BldngC.Bakd.Visible = True
            End If
            AddHandler BldngC.Bview.Click, AddressOf OnBuildingActionClick
            AddHandler BldngC.Bakd.Click, AddressOf OnBuildingActionClick
            FLShqa.Controls.Add(BldngC)
        End While
        SharedState.AccessConnection.Close()
    End Sub

    Private Sub UpdatePriceTooltip(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PricEgarTx.MouseEnter
        On Error Resume Next
        ' The tooltip follows PricEgarBtn's caption. With "للأفراد" it asks for a percentage of
        ' income; otherwise it asks for a fixed annual rent.
        If PricEgarBtn.Text.Contains("للأفراد") Then
            HelpHints.SetToolTip(PricEgarTx, "قيمة الإيجار السنوي " & vbCrLf & " تكتب هنا قيمة %    إذا كان إيجار الوحدات  " _
                                      & vbCrLf & "على أساس نسبة من الداخل " & vbCrLf & "بمعني نسبة الإيجار السنوي + المصاريف")
        Else
            HelpHints.SetToolTip(PricEgarTx, "قيمة الإيجار السنوي " & vbCrLf & " تكتب هنا قيم الإيجار (السنوي) إذا كان الإيجار بقيمة ثابته " & vbCrLf & "(لا يتغير)")
        End If
    End Sub

End Class
''' <summary>
''' Flat, white-text buttons of 180 x 60. Each button creates its own Cairo Light 12 font, and
''' LoadFilteredButtons disposes that font when it removes the button.
''' </summary>
Public Class ButtonZ
    Inherits Button
    Public Sub New()
        FlatStyle = FlatStyle.Flat
        Font = New Font("Cairo Light", 12)
        ForeColor = Color.White
        Size = New Size(180, 60)
        UseVisualStyleBackColor = True
    End Sub
End Class
