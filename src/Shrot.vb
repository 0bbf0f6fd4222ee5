' Edits the Shrot rows that match the text chosen in TypCb (column NoN) and the index chosen in
' TypAkdCb (column AcyTso), in a borderless window that can be dragged and maximized. Loading
' fills the Aqod data, puts the form in view mode through ButL and loads the grid through
' AverData. BEdt switches ButL to edit mode. BDelt queues deletes in ExcA. BSav adds an update or
' insert per grid row after those deletes, runs the whole script through ClQr.RunDml, then reloads
' and returns to view mode. Ccau is shared between the right-click handler, BDelt and BSav.
Imports App.Persistence
Imports App.ImageAssets
Public Class Shrot
    Private ReadOnly ClQr As New ClssQyery
    ' تحريك الشاشة بالماوس
    Private Declare Sub ReleaseCapture Lib "user32.dll" ()
    Private Declare Sub SendMessage Lib "user32.dll" (ByVal hwnd As IntPtr, ByVal wmsg As Integer, ByVal wparam As Integer, ByVal lparam As Integer)
    'متغيرات
    Private Ccau As Integer

    ''' <summary>
    ''' Window position saved before docking to fill, so the restore button can put the form back
    ''' there.
    ''' </summary>
    Private CRo As Integer
    Private RoVo As Integer
    ''' <summary>
    ''' Script being built by BSav: one statement per line, starting with the pending deletes from
    ''' ExcA.
    ''' </summary>
    Private ArwTx As String
    ''' <summary>
    ''' Delete statements queued by BDelt since the last edit or save; they reach the database only
    ''' when BSav runs.
    ''' </summary>
    Private ExcA As String
    Private RunRes As String
    Private KhtCid As Integer

    Private Sub Shrot_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            TypDS.Aqod.Rows.Clear()
            TypTA.SelectCommand.Connection = SharedState.AccessConnection
            TypTA.SelectCommand.CommandText = "SELECT * FROM `Aqod`"
            TypTA.Fill(TypDS.Aqod)

            ' Start in view mode: browsing controls enabled and the grid read-only.
            ButL(True, False)

            ' Setting these indexes raises their SelectedIndexChanged handlers, so AverData may
            ' already run before the explicit call below; TypAkdCb is given no count check, so it
            ' needs at least one item.
            If TypCb.Items.Count > 0 Then TypCb.SelectedIndex = 0

            TypAkdCb.SelectedIndex = 0
            AverData()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    Private Sub AverData()
        ' Clears and refills the grid source for the current pair of filters; single quotes in the
        ' TypCb text are doubled so the value stays one SQL literal.
        AQRDS.Shrot.Rows.Clear()
        FormTA.SelectCommand.Connection = SharedState.AccessConnection
        FormTA.SelectCommand.CommandText = "SELECT * FROM `Shrot` WHERE NoN = '" + Replace(TypCb.Text, "'", "''") + "' AND AcyTso = " + CStr(TypAkdCb.SelectedIndex)
        FormTA.Fill(AQRDS.Shrot)
    End Sub
    Private Sub Shrot_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown

        On Error Resume Next

        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter moves focus to the next control like Tab, and SuppressKeyPress keeps the
                ' Enter from also reaching the focused control.
                e.SuppressKeyPress = True
                SendKeys.Send("{Tab}")
        End Select
    End Sub

    Private Sub ButNormal_Click(sender As Object, e As EventArgs) Handles ButNormal.Click
        Try
            Me.Dock = DockStyle.None
            ' Restores the position recorded by ButMaximize_Click; only one of the two buttons is
            ' visible at a time, so they alternate.
            Me.Location = New Point(KhtCid, CRo)
            ButNormal.Visible = False
            ButMaximize.Visible = True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub

    Private Sub ButMaximize_Click(sender As Object, e As EventArgs) Handles ButMaximize.Click
        Try
            KhtCid = Me.Location.X
            CRo = Me.Location.Y
            Me.Dock = DockStyle.Fill
            ButMaximize.Visible = False
            ButNormal.Visible = True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub
    Private Sub ButMinimize_Click(sender As Object, e As EventArgs) Handles ButMinimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Private Sub titlForm_MouseDown(sender As Object, e As MouseEventArgs) Handles titlForm.MouseDown, PictureBox1.MouseDown
        On Error Resume Next
        ' A double-click on the title area toggles between the docked and normal states through
        ' whichever button is showing.
        If e.Clicks = 2 Then
            If ButNormal.Visible = True Then
                ButNormal.PerformClick()
            ElseIf ButMaximize.Visible = True Then
                ButMaximize.PerformClick()
            End If
        End If
        ' The window can be dragged only while not docked. Releasing the mouse capture and sending
        ' WM_SYSCOMMAND (274) with &HF012 starts a system move, as if the caption bar were being
        ' dragged.
        If ButMaximize.Visible = True Then
            ReleaseCapture()
            SendMessage(Me.Handle, 274, &HF012, 0)
        End If
    End Sub

    Private Sub BExt_Click(sender As Object, e As EventArgs) Handles BExt.Click
        Try
            ' The caption compared here is the one ButL sets while saving is enabled, so in edit
            ' mode this button returns to view mode instead of closing.
            If BExt.Text = "رجوع" Then
                ButL(True, False)
            Else
                Me.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub
    Private Sub ButClose_Click(sender As Object, e As EventArgs) Handles ButClose.Click

        Try
            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try


    End Sub


    Private Sub BEdt_Click(sender As Object, e As EventArgs) Handles BEdt.Click
        ExcA = ""

        Dim DlPos As Integer

        ' When the filtered grid is empty, the user may pick a type and seed the grid from a query
        ' result. One selection text is shortened to the form the query uses.
        If FormBS.Count < 1 Then
            SharedState.ShowMessageDialog("لايوجد فواتير " + TypCb.Text + " غير مدونة !", False, True, ImageResources.BitmapResource22(), Color.Blue)
            If DialogMsg.DialogResult = Windows.Forms.DialogResult.OK Then
                TypeSelectForm.ShowDialog()
                If TypeSelectForm.DialogResult = DialogResult.OK Then
                    Dim fatura As String = TypeSelectForm.TypeCombo.Text
                    If fatura = "بضاعة راكدة" Then fatura = "راكدة"
                    Dim DataT As DataTable = ClQr.RunQuery("select top 1 nofatw from Fatwarhar where ed=3 and SUBSTRING(DateNtAar, 4, 7)=" & Replace(fatura, "'", "''") & "order by nofatw desc" & CStr(TypAkdCb.SelectedIndex), True)
                    If DataT.Rows.Count > 0 Then
                        For Each DataR In DataT.Rows

                            ' DlPos starts at 0 and the grid was empty, so each AddNew row lands
                            ' at index 0, 1, 2 and so on, in step with DlPos.
                            FormBS.AddNew()

                            FromDGV.Item("NoTx", DlPos).Value = DataR("NoTx").ToString
                            FromDGV.Item("Bayan", DlPos).Value = DataR("Bayan").ToString

                            DlPos = DlPos + 1

                        Next

                    Else
                        SharedState.ShowMessageDialog(" : لايمكن طباعة, لعدم وجود صنف مدون!", False, False, ImageResources.BitmapResource39(), Color.Blue)



                    End If

                End If

            End If
        End If

        ' Edit mode is entered whether or not any rows were seeded.
        ButL(False, True)
    End Sub

    Private Sub BSav_Click(sender As Object, e As EventArgs) Handles BSav.Click

        Try
            Dim CRw As Integer
            Dim NaK As String
            CRw = 0

            Dim RawasExA As String = TypCb.Text
            Dim RawasArd As Integer = TypAkdCb.SelectedIndex
            ArwTx = ExcA
            Dim Bayan As String
            ' CRw counts only non-new rows; the new-row placeholder is last, so CRw matches each
            ' real row's index. Rows with a blank NoTx are skipped.
            For Each In_FromDGV As DataGridViewRow In FromDGV.Rows
                If Not In_FromDGV.IsNewRow Then
                    NaK = FromDGV.Item("NoTx", CRw).Value.ToString
                    If Trim(NaK).Length > 0 Then
                        Bayan = FromDGV.Item("Bayan", CRw).Value.ToString
                        ' An ID that does not convert gives 0, so a row added in the grid (for
                        ' example, ID blank) becomes an INSERT, while ID 5 becomes an UPDATE with
                        ' WHERE ID = 5.
                        Ccau = CInt(SharedState.ToLongSafe(FromDGV.Item("ID", CRw).Value.ToString, 0))
                        If Ccau > 0 Then
                            ArwTx = ArwTx + "Update Shrot SET NoTx ='" + Replace(NaK, "'", "''") + "', NoN ='" + Replace(RawasExA, "'", "''") + "', AcyTso =" + CStr(RawasArd) + ", Bayan = '" + Replace(Bayan, "'", "''") + "' WHERE ID =" & Ccau & vbCrLf
                        Else
                            ArwTx = ArwTx + "Insert into Shrot (NoTx, NoN, AcyTso, Bayan) Values " +
                                "('" & Replace(NaK, "'", "''") + "','" & Replace(RawasExA, "'", "''") + "', " & CStr(RawasArd) + ", '" & Replace(Bayan, "'", "''") & "')" + vbCrLf
                        End If
                    End If
                    CRw = CRw + 1
                End If
            Next

            ' Fewer than 9 non-space characters means no statement was built, so the form stays in
            ' edit mode with nothing run.
            If Trim(ArwTx).Length < 9 Then Exit Sub
            ' Statements run one at a time. The first result other than success stops the loop, and
            ' the statements before it are already applied.
            Dim LinsC As String() = ArwTx.Split(Chr(13))
            For Each Lki In LinsC
                ' Splitting on carriage return leaves a lone line feed after the last statement;
                ' the length test skips it and any other empty piece.
                If Len(Trim(Lki)) > 9 Then
                    RunRes = ClQr.RunDml(Trim(Lki), False)
                    ' RunDml's result is compared with a fixed string-table entry; any other text
                    ' is shown to the user and stops the run.
                    If RunRes <> ResourceStrings.StringTable.GetString(3558) Then
                        MsgBox(RunRes)
                        Exit Sub
                    End If
                End If
            Next
            ' Reloads from the database so new rows get their IDs, then clears the delete queue
            ' since those deletes have been applied.
            AverData()
            ButL(True, False)
            ExcA = ""

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try

    End Sub
    Private Sub TypAkdCb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TypAkdCb.SelectedIndexChanged
        AverData()

    End Sub
    Private Sub TypCb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TypCb.SelectedIndexChanged
        AverData()


    End Sub

    Private Sub BDelt_Click(sender As Object, e As EventArgs) Handles BDelt.Click
        Try
            ' A positive Ccau (from the latest right-click) queues a database delete. The row is
            ' removed from the binding source either way, so an unsaved row just disappears.
            If Ccau > 0 Then
                ExcA = ExcA + "Delete FROM Shrot WHERE ID =" & Ccau & vbCrLf

            End If

            FormBS.RemoveCurrent()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub
    Private Sub FromDGV_CellMouseUp(sender As Object, e As DataGridViewCellMouseEventArgs) Handles FromDGV.CellMouseUp
        Try

            ' The context menu opens only in edit mode (save enabled), on a data row and on a
            ' column after the first; it records that row's index and ID for BDelt.
            If e.Button = MouseButtons.Right And BSav.Enabled = True Then
                If e.RowIndex >= 0 And e.ColumnIndex > 0 Then
                    RoVo = e.RowIndex
                    CM_Sadad.Show(FromDGV, e.Location)
                    CM_Sadad.Show(Windows.Forms.Cursor.Position)
                    Ccau = CInt(SharedState.ToLongSafe(FromDGV.Item("ID", RoVo).Value.ToString, 0))
                End If
            End If
        Catch
            Beep()
        End Try
    End Sub

    ''' <summary>
    ''' E turns on view mode (filters and edit button enabled, grid read-only); m turns on edit mode
    ''' (save and grid row add/delete). Callers pass (True, False) or (False, True).
    ''' </summary>
    Private Sub ButL(E As Boolean, m As Boolean)
        Try
            BSav.Enabled = m
            BEdt.Enabled = E
            TypCb.Enabled = E
            TypAkdCb.Enabled = E

            FromDGV.AllowUserToAddRows = m
            FromDGV.AllowUserToDeleteRows = m
            FromDGV.ReadOnly = E
            ' The exit button caption follows the mode, and BExt_Click reads it to decide between
            ' leaving edit mode and closing.
            If BSav.Enabled = True Then
                BExt.Text = "رجوع"
            Else
                BExt.Text = "خروج"

            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try
    End Sub

End Class
