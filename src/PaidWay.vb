' Dialog for entering a payment against an amount: the caller fills the public fields, Load copies
' them into the controls, and typing in P_Tx keeps B_Tx at the difference between M_Tx and P_Tx.
' Leaving P_Tx rebuilds the notes from the original text kept in Not_Tx.Tag. OK checks the payment
' type, a nonzero payment or a confirmed zero, and that any changed SndNoTx number is not already
' found by a query, then closes with DialogResult OK.
Imports EjarPro.clsConstants
Imports System.Runtime.InteropServices
Imports App.Persistence
Imports App.ImageAssets
Public Class PaidWay
    Private ReadOnly ME_Qry As ClssQyery = New ClssQyery

    ''' <summary>
    ''' Inputs the caller must set before showing the form; Load only reads them once.
    ''' </summary>
    Public _mtx As String
    Public _ptx As String
    Public _btx As String
    Public _nots As String
    Public _PayTyp As String
    Public _bank As String
    Public _SndNo As Int32

    Public _SndDat As DateTime

    <DllImport("user32.dll")> _
    Private Shared Sub ReleaseCapture()
    End Sub
    <DllImport("user32.dll")> _
    Private Shared Sub SendMessage(p0 As IntPtr, p1 As Integer, p2 As Integer, p3 As Integer)
    End Sub
    Private Sub TitleBar_MouseDown(sender As Object, e As MouseEventArgs) Handles PictureBox1.MouseDown, titlForm.MouseDown

        ' Mouse capture is released before the message is sent to this form's own handle.
        ReleaseCapture()
        SendMessage(Me.Handle, &H112&, &HF012&, 0)

    End Sub

    Private Sub PaidWay_KeyDown(ByVal sender As Object, _
                              ByVal e As KeyEventArgs) Handles MyBase.KeyDown

        On Error Resume Next


        Select Case e.KeyCode



            Case Keys.Enter
                ' Enter is swallowed and the NxtCon keystroke is sent instead.
                e.SuppressKeyPress = True
                SendKeys.Send(NxtCon)


            Case Else


        End Select

    End Sub
    Private Sub PaidWay_KeyPress(ByVal sender As Object, _
                          ByVal e As KeyPressEventArgs) Handles MyBase.KeyPress

        On Error Resume Next


        ' Only P_Tx gets the numeric key filter; every other control accepts any key.
        Select Case Me.ActiveControl.Name

            Case "P_Tx"
                SharedState.FilterNumericKey(e, PntVar)

            Case Else

        End Select

    End Sub

    Private Sub P_Tx_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles P_Tx.Validated
        ' B_Tx holds an absolute difference, so any mismatch adds the amount phrase. Rebuilding
        ' from Tag keeps repeated validations from stacking text.
        If SharedState.ToDoubleSafe(B_Tx.Text) > 0 Then
            Not_Tx.Text = "" & Not_Tx.Tag & " دافع مبلغ وقدره " & B_Tx.Text & " ريال "
        Else
            Not_Tx.Text = Not_Tx.Tag
        End If


    End Sub

    Private Sub PaidWay_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Shown
        P_Tx.Focus()
        P_Tx.SelectAll()
    End Sub

    Private Sub PayTypCb_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles PayTypCb.SelectedIndexChanged

        On Error Resume Next



        ' Only the item at index 1 shows PnlSdad.
        If PayTypCb.SelectedIndex = 1 Then
            PnlSdad.Visible = True
        Else
            PnlSdad.Visible = False
        End If


    End Sub

    Private Sub PaidWay_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load


        Try

            M_Tx.Text = _mtx

            P_Tx.Text = _ptx

            B_Tx.Text = _btx

            Not_Tx.Text = _nots

            ' Tag keeps the untouched notes for P_Tx_Validated to rebuild from.
            Not_Tx.Tag = _nots

            SndNoTx.Text = _SndNo
            DatDP.Value = _SndDat
            BankTx.Text = _bank
            PayTypCb.Text = _PayTyp


        Catch ex As Exception
            MsgBox(ex.Message, vbMsgBoxRight + vbInformation, MainAqr.Text)

        End Try
    End Sub

    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OK_Button.Click

        ' Payment type text shorter than three characters, including empty, is rejected.
        If PayTypCb.Text.Length < 3 Then
            SharedState.ShowMessageDialog(msgPayTypCh, False, False, ImageResources.BitmapResource39(), System.Drawing.Color.Blue)
            PayTypCb.Focus()

            Exit Sub
        End If

        If SharedState.ToLongSafe(P_Tx.Text, 0) = 0 Then
            SharedState.ShowMessageDialog(NoPayValMsg, False, True, ImageResources.BitmapResource39(), System.Drawing.Color.Blue)
            P_Tx.Focus()

            ' Only a zero payment reaches this branch; accepting it resets the number to 0, clears
            ' the notes and falls through to close.
            If DialogMsg.DialogResult <> DialogResult.OK Then
                Exit Sub
            Else
                SndNoTx.Text = 0
                Not_Tx.Text = ""
            End If
        ElseIf SharedState.ToDoubleSafe(SndNoTx.Text) <> _SndNo Then
            If ME_Qry.GetInt(XmlQSndNo & SharedState.ToLongSafe(SndNoTx.Text, 0), False) >= 1 Then
                SharedState.ShowMessageDialog(SndNoInvalidMsg, False, False, ImageResources.BitmapResource39(), System.Drawing.Color.Blue)
                SndNoTx.Focus()

                Exit Sub
            End If
        End If

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub P_Tx_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles P_Tx.TextChanged

        On Error Resume Next

        Dim BalNum As Double = SharedState.ToDoubleSafe(M_Tx.Text) - SharedState.ToDoubleSafe(P_Tx.Text)

        ' With M_Tx 100 and P_Tx 150, B_Tx shows 50.00 in red. With P_Tx 80, it shows 20.00 in
        ' black.
        If SharedState.ToDoubleSafe(M_Tx.Text) < SharedState.ToDoubleSafe(P_Tx.Text) Then
            B_Tx.Text = FormatNumber(SharedState.ToDoubleSafe(P_Tx.Text) - SharedState.ToDoubleSafe(M_Tx.Text), 2)
            B_Tx.ForeColor = Color.Red
        Else
            B_Tx.Text = FormatNumber(SharedState.ToDoubleSafe(M_Tx.Text) - SharedState.ToDoubleSafe(P_Tx.Text), 2)
            B_Tx.ForeColor = Color.Black
        End If


    End Sub
End Class
