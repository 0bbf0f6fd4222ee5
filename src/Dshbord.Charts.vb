' Builds and shows three charts on the dashboard form from the Access database, and also handles
' window dragging and the popup menus. Each menu item calls LoadCharts with a mode number and a
' caption. LoadCharts fills three tables in AqrData through three shared adapters and the shared
' SharedState.AccessConnection, then rebinds ChartHrka, ChartDof and ChartAmel. InitDashboard
' styles both context menus, fills the parent area and then clicks two menu items, so the charts
' load with data at startup.
Imports System.Data.OleDb
Imports System.Runtime.InteropServices
Imports App.Persistence

Partial Public Class Dshbord
    Inherits System.Windows.Forms.Form

    Private Sub ButClose_Click(sender As Object, e As EventArgs) Handles ButClose.Click
        Try
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqr.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Lets the user drag the form by its picture box or title label.
    ''' </summary>
    Private Sub TitleBar_MouseDown(sender As Object, e As MouseEventArgs) Handles PictureBox1.MouseDown, titlForm.MouseDown
        On Error Resume Next
        ' Ends the mouse capture held by the clicked control, then sends WM_SYSCOMMAND with a
        ' move-by-caption command, so Windows handles the drag. On Error Resume Next ignores any
        ' failure of these native calls.
        ReleaseCapture()
        SendMessage(Me.Handle, &H112&, &HF012&, 0)
    End Sub
    ''' <summary>
    ''' Runs three queries and binds three charts. Only the first query depends on chartMode; the
    ''' other two are the same for every mode. Any exception stops the remaining steps and is shown
    ''' in a message box.
    ''' </summary>
    Private Sub LoadCharts(ByVal chartMode As Integer, ByVal caption As String)
        Try
            Dim whereClause As String, dateFormat As String
            S_HrakaLB.Text = "الحركة اليومية من تاريخ  " & DatTpMn.Value & " إلي تاريخ   " & DatTpTo.Value & " " & caption
            ' Skips rows whose StatH equals the given status literal. Dates are wrapped in #
            ' delimiters, the Access date-literal form, so FormatDateForReport must return a date
            ' text that Access can parse.
            whereClause = " Where StatH<>'جارى الاضافة'  And Tam_Hrkatb Between #" & SharedState.FormatDateForReport(Me.DatTpMn.Value) & "# And #" _
            & SharedState.FormatDateForReport(Me.DatTpTo.Value) & "#"
            Dim groupExpr As String = ""
            Dim labelExpr As String = ""
            ' Each mode sets the Expr1 grouping/sort key, the Expr2 label text and the X-axis
            ' format. The menu handlers pass only the values 0 to 6.
            Select Case chartMode
                Case 0
                    groupExpr = "IIF(StatE='جارى القبض','قبض',StatE)"
                    labelExpr = "IIF(StatE='جارى القبض','قبض',StatE)"
                    dateFormat = "None"
                Case 1
                    groupExpr = "StatE"
                    labelExpr = "StatE"
                    dateFormat = "None"
                Case 2
                    groupExpr = "TypeNum1"
                    labelExpr = "StatE2 & TypeNum1"
                    dateFormat = "None"
                Case 3
                    groupExpr = "[LoWxmdt]+' '+[LoSmeMdd]"
                    labelExpr = "[LoWxmdt]+' '+[LoSmeMdd]+' '+StatE2 & TypeNum1"
                    dateFormat = "dd-MMM-yy"
                Case 4
                    groupExpr = "[StatE2] & '  '    & [TypeNum1]"
                    labelExpr = "[StatE2] & '  '    & [TypeNum1]"
                    dateFormat = "dd-MMM-yy"
                Case 5
                    groupExpr = "[StatE2] & '  '  & [TypeNum1]"
                    labelExpr = "[StatE2] & '  '  & [LoWxmdt] & '  ' & [LoSmeMdd]"
                    dateFormat = "dd-MMM-yy"
                Case 6
                    groupExpr = "Tam_Hrkatb"
                    labelExpr = "Tam_Hrkatb"
                    dateFormat = "dddd yyyy MMMM"
            End Select
            ' Runs the same select against achq and amsak_aqr and joins the results with UNION,
            ' which also drops duplicate rows. The final ORDER BY sorts the combined result.
            ' Adding ' ' to the label turns Expr2 into text.
            SQlTxt = "SELECT " & groupExpr & " As Expr1," & labelExpr & "+' ' AS Expr2 , Tam_Hrkatb AS TrgmDate FROM achq" & whereClause _
                & "  UNION SELECT  " & groupExpr & " As Expr1," & labelExpr & "+' ' AS Expr2,  Tam_Hrkatb AS TrgmDate FROM amsak_aqr" & whereClause & "  ORDER BY " & groupExpr & ""
            ' The table is cleared first so that Fill replaces the earlier rows instead of adding
            ' to them.
            Me.AqrData.ChrtAqr.Rows.Clear()
            _dataAdapter.SelectCommand = New OleDbCommand(SQlTxt, SharedState.AccessConnection)
            _dataAdapter.Fill(Me.AqrData.ChrtAqr)
            ' Only modes 3 to 6 set a real date pattern. Modes 0 to 2 set the format to the
            ' literal text "None".
            Me.ChartHrka.ChartAreas(0).AxisX.LabelStyle.Format = dateFormat
            Me.ChartHrka.DataBind()

            Me.ThsilEjar.Text = "  تم  تحصيل  ايجار  من تاريخ  " & DatTpMn.Value & " إلي تاريخ   " & DatTpTo.Value & "  "
            ' The second chart filters on TrgmDate. That column exists in Schk_aqr, and in
            ' amsak_aqr it is built from Tam_Hrkatb.
            whereClause = " Where TrgmDate Between #" & SharedState.FormatDateForReport(Me.DatTpMn.Value) & "# And #" _
            & SharedState.FormatDateForReport(Me.DatTpTo.Value) & "#"
            groupExpr = "[LoWxmdt]+' '+[LoSmeMdd]"
            labelExpr = "[LoWxmdt]+' '+[LoSmeMdd]+' '+StatE2 & TypeNum1"
            SQlTxt = "SELECT " & groupExpr & " As Expr1," & labelExpr & "+' ' AS Expr2, TrgmDate FROM Schk_aqr" & whereClause _
            & "  UNION SELECT  " & groupExpr & " As Expr1," & labelExpr & "+' ' AS Expr2,  Tam_Hrkatb AS TrgmDate FROM amsak_aqr  ORDER BY " & groupExpr

            Me.AqrData.DofChrt.Rows.Clear()
            _secondAdapter.SelectCommand = New OleDbCommand(SQlTxt, SharedState.AccessConnection)
            _secondAdapter.Fill(Me.AqrData.DofChrt)
            ' ChartDof always shows day-month-year labels, whatever the mode.
            Me.ChartDof.ChartAreas(0).AxisX.LabelStyle.Format = "dd-MMM-yy"
            Me.ChartDof.DataBind()

            ' Totals Rygh for each BnkMs2 over rows with the given StatH value. This query has no
            ' date filter.
            SQlTxt = "SELECT  SUM(Rygh) AS Meno, BnkMs2  FROM Bros Where StatH='مدخل' GROUP BY BnkMs2" '    --------------- Chart Bnk

            Me.AqrData.Bros.Rows.Clear()
            _thirdAdapter.SelectCommand = New OleDbCommand(SQlTxt, SharedState.AccessConnection)
            _thirdAdapter.Fill(Me.AqrData.Bros)
            Me.ChartAmel.DataBind()
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqr.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Each handler in this group passes a fixed mode and a caption, which is appended to the
    ''' heading text.
    ''' </summary>
    Private Sub TSMd1_Click(sender As Object, e As EventArgs) Handles MenuItemDate1.Click
        LoadCharts(0, "   (مقبوض - مدفوع)  المالية    ")
    End Sub
    Private Sub TSMw1_Click(sender As Object, e As EventArgs) Handles MenuItemWindow1.Click
        LoadCharts(1, "   (مقبوض - مدفوع)  المالية    ")
    End Sub
    Private Sub TSMd15_Click(sender As Object, e As EventArgs) Handles MenuItemDate15.Click
        LoadCharts(2, " الحركات التى تمت بالتفصيل  ")
    End Sub
    Private Sub MenuItemMain1_Click(sender As Object, e As EventArgs) Handles MenuItemMain1.Click
        LoadCharts(3, "  (المضخة)  من تاريخ  ")
    End Sub
    Private Sub TSMm3_Click(sender As Object, e As EventArgs) Handles MenuItemMain3.Click
        LoadCharts(4, "   (طنبورة أوسمة) من تاريخ  ")
    End Sub
    Private Sub TSMm6_Click(sender As Object, e As EventArgs) Handles MenuItemMain6.Click
        LoadCharts(5, "         (سنابك / الكوبانى) من تاريخ  ")
    End Sub
    Private Sub TSMy1_Click(sender As Object, e As EventArgs) Handles MenuItemYear1.Click
        LoadCharts(6, "  الحركات السنوية من تاريخ  ")
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Try
            ' Shows the menu at the 35, 26 offset from the button's top-left corner.
            Me.GetSecondContextMenu().Show(Me.Button4, 35, 26)
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqr.Text)
        End Try
    End Sub
    Private Sub S_HrakaB_Click(sender As Object, e As EventArgs) Handles S_HrakaB.Click
        Try
            Me.ContextMenuStripHrkat.Show(Me.S_HrakaB, 35, 26)
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqr.Text)
        End Try
    End Sub
    Private Sub InitDashboard(sender As Object, e As EventArgs)
        Try
            ' A new renderer is built for each menu, and each uses HotTrackCls for its colours.
            Me.ContextMenuStripHrkat.Renderer = New ToolStripProfessionalRenderer(New HotTrackCls())
            Me.GetSecondContextMenu().Renderer = New ToolStripProfessionalRenderer(New HotTrackCls())
            ' Stores the starting location in the drag fields before docking changes the form's
            ' position.
            _dragStartX = Me.Location.X
            _dragStartY = Me.Location.Y
            Me.Dock = DockStyle.Fill
            ' Clicking these items at startup runs their handlers. MenuItemMain1 calls LoadCharts
            ' in mode 3, so the charts open with data.
            MenuItemYy.PerformClick()
            MenuItemMain1.PerformClick()
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqr.Text)
        End Try
    End Sub
End Class
