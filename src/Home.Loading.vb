' Part of the Home form: it drives a custom title bar, switches the form between browsing and
' editing, and fills autocomplete lists, data tables and counts from the Access connection held in
' SharedState. Maximizing stores the form's position in _pageIndex and LastY, and restoring reads
' them back. ButNormal and ButMaximize visibility records which of the two window states is
' current. SetEditState sets the browse and edit controls and calls SetInputEnabled for the
' contract fields. UpdateTotals recomputes the summary labels from the rows currently in
' Aqod_DofDGV.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Imports App.Persistence

Partial Public Class Home
    Inherits System.Windows.Forms.Form


    Private Sub OnCloseClick(sender As Object, e As EventArgs) Handles ButClose.Click
        Close()
    End Sub

    ''' <summary>
    ''' Y coordinate saved by ButMaximize_Click and used by RestoreWindow together with the X kept
    ''' in _pageIndex.
    ''' </summary>
    Dim LastY As Integer

    Private Sub RestoreWindow(sender As Object, e As EventArgs) Handles ButNormal.Click
        Try

            ' Undocking must come first, because a Fill-docked form ignores Location.
            Me.Dock = DockStyle.None
            Me.Location = New Point(_pageIndex, LastY)
            ButNormal.Visible = False
            ButMaximize.Visible = True
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    Private Sub ButMaximize_Click(sender As Object, e As EventArgs) Handles ButMaximize.Click
        Try
            ' The position is stored before docking, because Dock = Fill moves the form to the
            ' parent's corner.
            _pageIndex = Me.Location.X
            LastY = Me.Location.Y
            Me.Dock = DockStyle.Fill
            ButMaximize.Visible = False
            ButNormal.Visible = True
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    ''' <summary>
    ''' A double click toggles maximize or restore through whichever button is visible. A single
    ''' press while not maximized hands the drag to Windows: ReleaseCapture followed by
    ''' WM_SYSCOMMAND (&amp;H112) with &amp;HF012 lets the user move the form by its title bar.
    ''' </summary>
    Private Sub OnTitleBarDoubleClick(sender As Object, e As Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown, titlForm.MouseDown
        On Error Resume Next
        If e.Clicks = 2 Then
            If ButNormal.Visible Then
                ButNormal.PerformClick()
            Else
                If ButMaximize.Visible = True Then ButMaximize.PerformClick()
            End If
        End If
        ' This is checked after the toggle, so a double click that just maximized the form starts
        ' no drag.
        If ButMaximize.Visible = True Then
            ReleaseCapture()
            SendMessage(Me.Handle, &H112, &HF012, 0)
        End If
    End Sub


    ''' <summary>
    ''' The flag s enables the contract buttons and pickers, and its inverse sets the text boxes
    ''' read-only. SetInputEnabled(True) therefore enables the buttons and makes the text editable.
    ''' </summary>
    Private Sub SetInputEnabled(ByVal s As Boolean)
        AmelBros.Enabled = s
        PricEgarBtn.Enabled = s
        BMdh.Enabled = s
        PrintButton.Enabled = s
        StartEgarDP.Enabled = s
        EndEgarDP.Enabled = s
        BPirod.Enabled = s
        PirodTypCB.Enabled = s
        PirodB.Enabled = s
        PirodRqmTx.Enabled = s
        If s = True Then s = False Else s = True

        AmelMobilTx.ReadOnly = s
        AmelNamTx.ReadOnly = s
        AkdNoTx.ReadOnly = s
        PricEgarTx.ReadOnly = s
        NotSelTx.ReadOnly = s
        ZydaNsbaTx.ReadOnly = s
        TaminMontTx.ReadOnly = s

    End Sub

    ''' <summary>
    ''' The flag u drives browse mode: navigation buttons are enabled and fields are read-only. The
    ''' flag t drives edit mode: Save and the pickers are enabled.
    ''' </summary>
    Private Sub SetEditState(ByVal u As Boolean, ByVal t As Boolean)
        Try
            BNew.Enabled = u
            SaveButton.Enabled = t
            BFind.Enabled = u
            BDelt.Enabled = u
            EditButton.Enabled = u
            BEndAkd.Enabled = u
            BPrnt.Enabled = u
            BReNew.Enabled = u
            Tnql.Enabled = u
            TypCB.Enabled = t
            TabqCB.Enabled = t
            BuildNamTx.ReadOnly = u
            AqarNoTx.ReadOnly = u
            MalkBros.Enabled = t
            AdresTx.ReadOnly = u
            MalkMobilTx.ReadOnly = u
            MalkNamTx.ReadOnly = u
            NotsTx.ReadOnly = u
            Elec3dadTx.ReadOnly = u
            Watr3dadTx.ReadOnly = u
            ' This may be overridden on the next lines when MoagrCB is unchecked in edit mode.
            SetInputEnabled(t)
            Aqod_DofDGV.MultiSelect = u
            StartEgarTx.Visible = u
            EndEgarTx.Visible = u
            DatTx.Visible = u
            ' In a single-line If, every statement after the colon is conditional, so both combos
            ' are disabled together.
            If MoagrCB.Enabled = True Then MoagrCB.Enabled = False : TypeComboBox.Enabled = False
            ' In edit mode with MoagrCB unchecked, the check box stays usable but the contract
            ' inputs are locked again.
            If (Not MoagrCB.Checked And SaveButton.Enabled = True) Then MoagrCB.Enabled = True : TypeComboBox.Enabled = True : SetInputEnabled(False)

            Aqod_DofDGV.ReadOnly = u
            Aqod_DofDGV.AllowUserToAddRows = t
            Aqod_DofDGV.AllowUserToDeleteRows = t

            If PanelEdt.Visible = True Then PanelEdt.Visible = False

            ' The exit caption depends only on whether Save is currently enabled.
            If SaveButton.Enabled = True Then ExitButton.Text = "خروج" Else ExitButton.Text = "رجوع"

        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Each assignment reads the suggestion lists straight after the query it belongs to, so the
    ''' order of these lines matters. On Error Resume Next lets a failing query skip to the next
    ''' assignment.
    ''' </summary>
    Private Sub LoadAutoCompleteSources()
        On Error Resume Next
        SharedState.LoadAutoCompleteData("SELECT (NamMalk) FROM Aqar  ")
        BuildNamTx.AutoCompleteCustomSource = SharedState.CodeSuggestions
        SharedState.LoadAutoCompleteData("SELECT NamTnfza FROM AqarTnfza  ")
        TypCB.AutoCompleteCustomSource = SharedState.CodeSuggestions
        ' The condition 0>1 is never true, so this query returns no rows.
        SharedState.LoadAutoCompleteData("SELECT AqarNo FROM Aqar wHERE 0>1")

        MalkMobilTx.AutoCompleteCustomSource = SharedState.NameSuggestions
        MalkNamTx.AutoCompleteCustomSource = SharedState.CodeSuggestions
        SharedState.LoadAutoCompleteData("SELECT Adres FROM Aqar  ")
        AdresTx.AutoCompleteCustomSource = SharedState.CodeSuggestions
        SharedState.LoadAutoCompleteData("SELECT AqarNo FROM Aqar wHERE 0>1")

        AmelMobilTx.AutoCompleteCustomSource = SharedState.NameSuggestions
        AmelNamTx.AutoCompleteCustomSource = SharedState.CodeSuggestions

    End Sub

    Private Sub LoadAqodData()
        Try
            ' The table is cleared before Fill so that old rows cannot remain beside the new ones.
            Me.AqrDataSet.Aqod.Rows.Clear()
            GetDataAdapter().SelectCommand.Connection = SharedState.AccessConnection
            ' The LEFT JOIN keeps contracts that have no matching Eng row. SqlFilter and
            ' OrderByClause are appended as given.
            GetDataAdapter().SelectCommand.CommandText = "SELECT  " & vbCrLf & "            " & SharedState.FormatIniIndex("Aqod.BkyNo") & ", " & vbCrLf & "            Aqod.*,Eng.* " & vbCrLf & "FROM Aqod " & vbCrLf & "LEFT JOIN Eng ON Aqod.EngNo=Eng.EngNo " & vbCrLf & SqlFilter & vbCrLf & SharedState.OrderByClause
            GetDataAdapter().Fill(Me.AqrDataSet.Aqod)
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    Private Sub LoadAqodDofData()
        Try

            Me.AqrDataSet.Aqod_Dof.Rows.Clear()
            GetDataAdapter2().SelectCommand.Connection = SharedState.AccessConnection
            ' This loads every row of Aqod_Dof, with no filter.
            GetDataAdapter2().SelectCommand.CommandText = "SELECT * From Aqod_Dof"
            GetDataAdapter2().Fill(Me.AqrDataSet.Aqod_Dof)
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    Private Function GetCodeAfterDaysA() As Integer
        Try

            ' This counts open contracts whose end date is later than now plus ExpiryDays; with 30
            ' days it counts those ending more than 30 days from now. The # marks wrap an Access
            ' date literal, and any error yields 0.
            GetCodeAfterDaysA = CurrentQuery.GetInt("SELECT Count(*) From Aqod INNER JOIN Eng ON Aqod.EngNo=Eng.EngNo WHERE Aqod.IsClosed=False AND Eng.EndEgarDat>#" &
                                   SharedState.FormatDateForReport(CStr(Now.AddDays(SharedState.ExpiryDays))) & "#", False)

        Catch ex As Exception
            Return 0
        End Try

    End Function

    Private Function GetCodeAfterDaysB() As Integer
        Try
            ' This is the same count using ReminderDays as the offset.
            GetCodeAfterDaysB = CurrentQuery.GetInt("SELECT Count(*) From Aqod INNER JOIN Eng ON Aqod.EngNo=Eng.EngNo WHERE Aqod.IsClosed=False AND Eng.EndEgarDat>#" &
                        SharedState.FormatDateForReport(CStr(Now.AddDays(SharedState.ReminderDays))) & "#", False)
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Only rows with AmelNo &gt; 0 are counted and summed, and T0 tracks the row index alongside
    ''' r. Example: rows with (AmelNo 5, MonteIjar 100) and (AmelNo 0, MonteIjar 50) give a count of
    ''' 1 and a rent total of 100.
    ''' </summary>
    Private Sub UpdateTotals()
        On Error Resume Next
        Dim u As Integer = 0 : Dim m As Double = 0 : Dim s As Double = 0 : Dim Taminat As Double = 0
        Dim T0 As Integer = 0
        For Each r As DataGridViewRow In Aqod_DofDGV.Rows
            ' The new-row placeholder is always last, so the loop stops there.
            If r.IsNewRow Then Exit For
            If SharedState.ToLongSafe(Convert.ToString(Aqod_DofDGV.Item("AmelNo", T0).Value), 0) > 0 Then
                u += 1
                m += SharedState.ToDoubleSafe(Aqod_DofDGV.Item("MonteIjar", T0).Value.ToString)
                s += SharedState.ToDoubleSafe(Aqod_DofDGV.Item("MonteDfa3", T0).Value.ToString)
                Taminat += SharedState.ToDoubleSafe(Aqod_DofDGV.Item("Tamin", T0).Value.ToString)
            End If
            T0 += 1
        Next
        ' Each total is shown with two decimals, and Tamin's total goes to BaqyDG.
        BaqyDG.Text = FormatNumber(Taminat, 2)
        PaidDG.Text = FormatNumber(s, 2)
        MonteDG.Text = FormatNumber(m, 2)
        ContDG.Text = CStr(u)
    End Sub

End Class
