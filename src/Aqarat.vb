' Builds and runs a filtered property search for a Windows Forms window. The text in BViow picks a
' base condition on qrarcarbl_id and a column layout. The type combo box and four
' label-and-textbox field pairs then each add an escaped SQL fragment, and LoadProperties runs the
' combined string. Each field label holds a match mode picked from a context menu. ShowFieldMenu
' stores the clicked field in shared fields that the menu handlers read, so a field's menu must be
' opened before its items act on it. A caption of the active filters is built in _dragKey and
' shown in GBox, whose Tag then decides which print item BPrnt triggers.
Imports App.Persistence
Imports App.ImageAssets
Partial Public Class Aqarat
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Caption text for the current search. FindBtn resets it to BViow's text, and BuildFieldText
    ''' appends one segment per non-blank field before it is copied to GBox.Text.
    ''' </summary>
    Private _dragKey As String
    ''' <summary>
    ''' The field label and text box whose menu was opened last. ShowFieldMenu sets them, and the
    ''' menu item handlers read them; before any menu opens they are Nothing and those handlers fail
    ''' into their message box.
    ''' </summary>
    Private _activeControl As Control
    Private _activeTextBox As TextBox

    ''' <summary>
    ''' Turns one field into an SQL fragment on column o, chosen by which fixed text the label e
    ''' contains. Branches are tested in order, so an earlier match wins. For example, label
    ''' "X:Area" with m.Text "O'Neil" gives " AND " &amp; o &amp; " like '%O''Neil%'". When no label
    ''' text matches and m is non-blank, a dialog is shown and its text is returned as a marker;
    ''' FindBtn compares against that marker.
    ''' </summary>
    Private Function BuildFieldText(e As Control, m As TextBox, o As String, s As TextBox) As String
        Try
            Dim SqlStr As String = ""
            If e.Text.Contains(ChrW(1593) & ChrW(1605) & ChrW(1575) & ChrW(1585) & ChrW(1577)) Then
                If Trim(m.Text) <> "" Then SqlStr = " AND " & o & " like '%" & Replace(m.Text, "'", "''") & "%'"
            ElseIf e.Text.Contains("Area") Then
                If Trim(m.Text) <> "" Then SqlStr = " AND " & o & " like '%" & Replace(m.Text, "'", "''") & "%'"
            ElseIf e.Text.Contains(ChrW(1580) & ChrW(1586) & ChrW(1585)) Then
                ' Exact text match as a Unicode (N'') literal, with quotes doubled as in the LIKE
                ' branches.
                If Trim(m.Text) <> "" Then SqlStr = " AND " & o & " = N'" & Replace(m.Text, "'", "''") & "'"
            ElseIf e.Text.Contains(ChrW(1607) & ChrW(1575) & ChrW(1578) & ChrW(1601)) Then
                ' ToLongSafe falls back to 0, so blank, non-numeric or zero input adds no condition.
                If SharedState.ToLongSafe(m.Text, 0) > 0 Then SqlStr = " AND " & o & " = " & SharedState.ToLongSafe(m.Text, 0)
            ElseIf e.Text.Contains(ChrW(1740) & ChrW(1745) & ChrW(1605) & ChrW(1610) & ChrW(1604)) Then
                If SharedState.ToLongSafe(m.Text, 0) > 0 Then SqlStr = " AND " & o & " = " & SharedState.ToLongSafe(m.Text, 0)
            ElseIf e.Text.Contains(ChrW(1605) & ChrW(1576) & ChrW(1604) & ChrW(1594)) Then
                ' Range branch: a condition is added only when m is strictly below s, e.g. 10 and
                ' 20 give BETWEEN 10 AND 20. Equal or reversed values add nothing.
                If SharedState.ToDoubleSafe(m.Text) < SharedState.ToDoubleSafe(s.Text) Then SqlStr = " AND " & o & " BETWEEN " & SharedState.ToDoubleSafe(m.Text) & " AND " & SharedState.ToDoubleSafe(s.Text)
            Else
                If Trim(m.Text) <> "" Then
                    SharedState.ShowMessageDialog(ChrW(1605) & ChrW(1593) & ChrW(1608) & ChrW(1583) & ChrW(1577), False, False, ImageResources.BitmapResource39, Color.Blue)
                    SqlStr = ChrW(1605) & ChrW(1593) & ChrW(1608) & ChrW(1583) & ChrW(1577)
                End If
            End If
            ' Runs in every branch, including the marker case. The label's colons are stripped and
            ' a fixed separator character is put before each segment.
            If Trim(m.Text) <> "" Then _dragKey &= ChrW(1600) & Replace(e.Text, ChrW(58), "") & ":" & m.Text
            Return SqlStr
        Catch
            ' Any exception drops this field's condition rather than stopping the search.
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' The first nine column lookups follow e and the last two follow m. Each call in FindBtn
    ''' passes opposite values, so one group shows while the other hides.
    ''' </summary>
    Private Sub SetColumnsVisibility(e As Boolean, m As Boolean)
        AqarDGV.Columns("").Visible = e
        AqarDGV.Columns("").Visible = e
        AqarDGV.Columns("").Visible = e
        AqarDGV.Columns("").Visible = e
        AqarDGV.Columns("").Visible = e
        AqarDGV.Columns("").Visible = e
        AqarDGV.Columns("").Visible = e
        AqarDGV.Columns("").Visible = e
        AqarDGV.Columns("").Visible = e
        AqarDGV.Columns("").Visible = m
        AqarDGV.Columns("").Visible = m
    End Sub
    ''' <summary>
    ''' Builds the full condition string and loads the grid. A field that reaches BuildFieldText's
    ''' last branch aborts the search before LoadProperties runs.
    ''' </summary>
    Private Sub FindBtn(e As Object, m As EventArgs) Handles BFind.Click
        Try
            ' Default used when BViow's text matches none of the checks below; the column layout
            ' is then left as it was.
            Dim SqlStr As String = " AND qrarcarbl_id <> 100000"
            Dim C As String = ""
            If BViow.Text.Contains(ChrW(1593) & ChrW(1575) & ChrW(1602)) Then
                SqlStr = " AND qrarcarbl_id = 100000"
                SetColumnsVisibility(True, False)
            ElseIf BViow.Text.Contains(ChrW(1605) & ChrW(1584) & ChrW(1603) & ChrW(1585) & ChrW(1607)) Then
                SqlStr = " AND qrarcarbl_id <> 100000"
                SetColumnsVisibility(False, True)
            ElseIf BViow.Text.Contains(ChrW(1610) & ChrW(1605) & ChrW(1578) & ChrW(1604) & ChrW(1603)) Then
                SqlStr = " AND (qrarcarbl_id = 2 or qrarcarbl_id = 3 or qrarcarbl_id = 4 or qrarcarbl_id = 5 or qrarcarbl_id = 6 )"
                SetColumnsVisibility(True, False)
            ElseIf BViow.Text.Contains(ChrW(1605) & ChrW(1582) & ChrW(1604) & ChrW(1609) & ChrW(32) & ChrW(1605) & ChrW(1588) & ChrW(1578) & ChrW(1585) & ChrW(1603)) Then
                SqlStr = " AND (qrarcarbl_id = 51 )"
                SetColumnsVisibility(False, True)
            ElseIf BViow.Text.Contains(ChrW(1605) & ChrW(1588) & ChrW(1578) & ChrW(1585) & ChrW(1603)) Then
                SqlStr = " AND (qrarcarbl_id = 2 or qrarcarbl_id = 3 or qrarcarbl_id = 4 or qrarcarbl_id = 5 or qrarcarbl_id = 6 )"
                SetColumnsVisibility(False, True)
            ElseIf BViow.Text.Contains(ChrW(1605) & ChrW(1582) & ChrW(1604) & ChrW(1609)) Then
                SqlStr = " AND (qrarcarbl_id = 50 )"
                SetColumnsVisibility(True, False)
            End If

            ' Must be reset before the BuildFieldText calls, because they append to it.
            _dragKey = BViow.Text
            ' In a single-line If, both statements after Then are conditional, so the caption and
            ' the condition are added together.
            If TypeComboBox.Text <> "الكل" Then _dragKey &= ChrW(1606) & " " & TypeComboBox.Text : SqlStr &= " AND qraralarmTyp = N'" & Replace(TypeComboBox.Text, "'", "''") & "'"
            C = BuildFieldText(ButtonTwo, NamTx, " ARO.qrarpersno ", NamTx)
            ' On the marker, the field's button is clicked to reopen its mode menu, and the search
            ' stops with nothing loaded.
            If C = ChrW(1605) & ChrW(1593) & ChrW(1608) & ChrW(1583) & ChrW(1577) Then ButtonTwo.PerformClick() : Exit Sub Else SqlStr &= C
            C = BuildFieldText(ButtonThree, TsnifTx, " qrarcarbl_id ", TsnifTx)
            If C = ChrW(1605) & ChrW(1593) & ChrW(1608) & ChrW(1583) & ChrW(1577) Then ButtonThree.PerformClick() : Exit Sub Else SqlStr &= C
            C = BuildFieldText(Button4, AdresTx, " qrarbldg ", AdresTx)
            If C = ChrW(1605) & ChrW(1593) & ChrW(1608) & ChrW(1583) & ChrW(1577) Then Button4.PerformClick() : Exit Sub Else SqlStr &= C
            C = BuildFieldText(ButtonFive, NotsTx, " qrarrem ", NotsTx)
            If C = ChrW(1605) & ChrW(1593) & ChrW(1608) & ChrW(1583) & ChrW(1577) Then ButtonFive.PerformClick() : Exit Sub Else SqlStr &= C
            LoadProperties(SqlStr)
            GBox.Text = _dragKey
            ' An empty Tag makes OnPrintClick pick PrintMenuItem2.
            GBox.Tag = ""
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqr.Text) : Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' When o is True, items 1 to 3 show and 4 to 6 hide; when False, the reverse. All four field
    ''' buttons in this file pass True. The menu opens at the button's lower-right corner.
    ''' </summary>
    Private Sub ShowFieldMenu(e As Control, m As TextBox, o As Boolean)
        Try
            If o Then
                MenuItem1.Visible = True
                MenuItem2.Visible = True
                MenuItem3.Visible = True
                MenuItem4.Visible = False
                MenuItem5.Visible = False
                MenuItem6.Visible = False
            Else
                MenuItem4.Visible = True
                MenuItem5.Visible = True
                MenuItem6.Visible = True
                MenuItem1.Visible = False
                MenuItem2.Visible = False
                MenuItem3.Visible = False
            End If
            _activeControl = e
            _activeTextBox = m
            GetContextMenuStrip1.Show(e, e.Width, e.Height)
            GetContextMenuStrip1.Show()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqr.Text) : Exit Sub
        End Try
    End Sub
    Private Sub OnNameFieldClick(e As Object, m As EventArgs) Handles ButtonTwo.Click
        ShowFieldMenu(ButtonTwo, NamTx, True)
    End Sub
    Private Sub OnClassFieldClick(e As Object, m As EventArgs) Handles ButtonThree.Click
        ShowFieldMenu(ButtonThree, TsnifTx, True)
    End Sub
    Private Sub OnAddressFieldClick(e As Object, m As EventArgs) Handles Button4.Click
        ShowFieldMenu(Button4, AdresTx, True)
    End Sub
    Private Sub OnNotesFieldClick(e As Object, m As EventArgs) Handles ButtonFive.Click
        ShowFieldMenu(ButtonFive, NotsTx, True)
    End Sub
    ''' <summary>
    ''' Keeps the label up to its first carriage return and appends ":" plus the item text. That
    ''' appended text is what BuildFieldText later matches. With no carriage return in the label,
    ''' successive picks pile up, and the branch tested first in BuildFieldText wins.
    ''' </summary>
    Private Sub AppendMenuItemText(e As ToolStripMenuItem)
        Try
            Dim P As String() = _activeControl.Text.Split(vbCr)
            _activeControl.Text = P(0) & ":" & e.Text
            ' Moves focus back to the field's text box so the user can type the value.
            _activeTextBox.Focus()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqr.Text) : Exit Sub
        End Try
    End Sub
    Private Sub OnOption1Click(e As Object, m As EventArgs) Handles MenuItem1.Click
        AppendMenuItemText(MenuItem1)
    End Sub
    Private Sub OnOption2Click(e As Object, m As EventArgs) Handles MenuItem2.Click
        AppendMenuItemText(MenuItem2)
    End Sub
    Private Sub OnOption3Click(e As Object, m As EventArgs) Handles MenuItem3.Click
        AppendMenuItemText(MenuItem3)
    End Sub
    Private Sub OnOption4Click(e As Object, m As EventArgs) Handles MenuItem4.Click
        AppendMenuItemText(MenuItem4)
    End Sub
    Private Sub OnOption5Click(e As Object, m As EventArgs) Handles MenuItem5.Click
        AppendMenuItemText(MenuItem5)
    End Sub
    Private Sub OnOption6Click(e As Object, m As EventArgs) Handles MenuItem6.Click
        AppendMenuItemText(MenuItem6)
    End Sub
    Private Sub OnClearFieldClick(e As Object, m As EventArgs) Handles MenuItemC.Click
        Try
            ' This call sets the label first. The split below then drops only text from the first
            ' carriage return onward.
            AppendMenuItemText(MenuItemC)
            Dim a As String() = _activeControl.Text.Split(vbCr)
            _activeControl.Text = a(0)
            ' Clears the matching box by name, so BuildFieldText sees it as blank and adds no
            ' condition.
            Select Case _activeTextBox.Name
                Case NamTx.Name : NamTx.Text = ""
                Case TsnifTx.Name : TsnifTx.Text = ""
                Case AdresTx.Name : AdresTx.Text = ""
                Case NotsTx.Name : NotsTx.Text = ""
            End Select
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqr.Text) : Exit Sub
        End Try
    End Sub
    Private Sub OnSearchMenuClick(e As Object, m As EventArgs) Handles BViow.Click
        Try
            RowMenu.Show(BViow, BViow.Width, BViow.Height)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqr.Text) : Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Passes only the name, class and notes boxes to FilterNumericKey, which also allows "."; any
    ''' other focused control is left alone.
    ''' </summary>
    Private Sub FilterKeyPress(e As Object, m As KeyPressEventArgs)
        On Error Resume Next
        Select Case ActiveControl.Name
            Case NamTx.Name, TsnifTx.Name, NotsTx.Name
            Case Else : Exit Sub
        End Select
        SharedState.FilterNumericKey(m, ".")
    End Sub
    Private Sub ApplyFilterItem(e As ToolStripMenuItem)
        Try
            ' FindBtn matches on this text, so the menu item's own text chooses the base view.
            BViow.Text = ChrW(1577) & ChrW(1591) & ChrW(1585) & ChrW(1610) & ChrW(1602) & ChrW(1577) & ChrW(1575) & ChrW(1604) & ChrW(1591) & ChrW(1604) & ChrW(1576) & ":" & e.Text
            BFind.PerformClick()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqr.Text) : Exit Sub
        End Try
    End Sub
    Private Sub OnFilterOption0Click(e As Object, m As EventArgs) Handles ExportMenuItem.Click
        ApplyFilterItem(ExportMenuItem)
    End Sub
    Private Sub OnFilterOption7Click(e As Object, m As EventArgs) Handles ReportMenuItem.Click
        ApplyFilterItem(ReportMenuItem)
    End Sub
    Private Sub OnFilterOption14Click(e As Object, m As EventArgs) Handles MenuItem14.Click
        ApplyFilterItem(MenuItem14)
    End Sub
    Private Sub OnFilterOptionBClick(e As Object, m As EventArgs) Handles MenuItemB.Click
        ApplyFilterItem(MenuItemB)
    End Sub
    Private Sub OnFilterOptionB1Click(e As Object, m As EventArgs) Handles MenuItemB1.Click
        ApplyFilterItem(MenuItemB1)
    End Sub
    Private Sub OnFilterOptionSClick(e As Object, m As EventArgs) Handles MenuItemS.Click
        ApplyFilterItem(MenuItemS)
    End Sub
    Private Sub OnFilterOptionS1Click(e As Object, m As EventArgs) Handles MenuItemS1.Click
        ApplyFilterItem(MenuItemS1)
    End Sub
    Private Sub OnPrintClick(e As Object, m As EventArgs) Handles BPrnt.Click
        Try
            ' A trimmed Tag longer than two characters, as set by OnSelectionButtonClick, picks
            ' PrintMenuItem1. A Nothing Tag throws and ends in the message box.
            If Trim(GBox.Tag.ToString).Length > 2 Then
                PrintMenuItem1.PerformClick()
            Else
                PrintMenuItem2.PerformClick()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight, MainAqr.Text) : Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Expects the sender to be a Button. If it is not, A is Nothing, A.Tag throws, and nothing
    ''' here catches it. The button's Tag becomes the caption, the print selector and the class
    ''' filter value.
    ''' </summary>
    Private Sub OnSelectionButtonClick(e As Object, m As EventArgs)
        Dim A As Button = TryCast(e, Button)
        GBox.Text = A.Tag
        GBox.Tag = A.Tag
        TsnifTx.Text = A.Tag
        ' This label matches none of the texts BuildFieldText tests. A later search with TsnifTx
        ' still filled therefore takes its last branch and reopens this field's menu.
        ButtonThree.Text = ChrW(1573) & ChrW(1582) & ChrW(1578) & ChrW(1575) & ChrW(1585) & ChrW(1604) & ChrW(1606) & ChrW(1608) & ChrW(1593) & ChrW(32) & ChrW(1575) & ChrW(1604) & ChrW(1593) & ChrW(1602) & ChrW(1575) & ChrW(1585) & ChrW(32)
        LoadProperties(" AND qrarcarbl_id = '" & A.Tag & ChrW(39))
        FlowPanel.Visible = False
        ' Runs after Tag is set, so a Tag longer than two characters leads to PrintMenuItem1.
        BPrnt.PerformClick()
    End Sub
End Class
