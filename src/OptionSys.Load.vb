' Fills an options form from shared settings, an INI store and the Company table, and saves one
' InvSp record with two images. The constructor with arguments writes the search text, size,
' location and start position into SharedState rather than onto the form. SaveRecord picks INSERT
' or UPDATE from the ID box, runs it on the shared Access connection and reports its outcome
' through _currentTarget. OnFormLoad sets the controls first, then wires the currency handler,
' then lists printers and loads the Company rows.
Imports System.Data.OleDb
Imports App.Persistence
Imports ResourceStrings

Partial Public Class OptionSys
    Inherits System.Windows.Forms.Form

    Private ReadOnly _openFileDialog As New OpenFileDialog()
    Private ReadOnly _queryHelper As New ClssQyery

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The values go into SharedState, so any code reading SharedState sees them, not just this
    ''' form.
    ''' </summary>
    Public Sub New(methodName As String, size As Size, location As Point, formStartPosition As FormStartPosition)
        InitializeComponent()
        SharedState.SearchText = methodName
        SharedState.FormSize = size
        SharedState.FormLocation = location
        SharedState.StartPosition = formStartPosition
    End Sub

    Private Sub SaveRecord()
        Try
            ' A blank or non-numeric ID falls back to 0, so it inserts; for example "12" gives an
            ' UPDATE of row 12.
            Dim recordId As Long = SharedState.ToLongSafe(IDTx.Text, 0)
            If recordId < 1 Then
                _previousTarget = "INSERT INTO InvSp ([InvName],QR_Tx,[Img1],[Img2]) Values " &
                     "(?,?,?,?)"
            Else
                _previousTarget = "UPDATE [InvSp] SET [InvName]=?,QR_Tx=?,[Img1]=?,[Img2]=? WHERE ID=?"
            End If
            ' OleDb binds parameters by position, not by name, so the AddWithValue calls must
            ' follow the order of the ? placeholders.
            Dim sqlCmd As New OleDbCommand(_previousTarget, SharedState.AccessConnection)
            SharedState.AccessConnection.Open()
            sqlCmd.Parameters.AddWithValue("@InvName", Trim(ComNamATx.Text))
            sqlCmd.Parameters.AddWithValue("@QR_Tx", Trim(QR_Tx.Text))
            ' When ImageToBytes returns Nothing, the Img1 value of the binding source's current
            ' row is sent instead, keeping the stored image.
            sqlCmd.Parameters.AddWithValue("@Img1", If(ImageToBytes(header_img.Image), GetBindingSource().Current("Img1")))
            sqlCmd.Parameters.AddWithValue("@Img2", If(ImageToBytes(QR_Img.Image), GetBindingSource().Current("Img2")))
            ' Only the UPDATE has a fifth placeholder, so the ID goes last to match WHERE ID=?.
            If recordId >= 1 Then sqlCmd.Parameters.AddWithValue("@ID", recordId)
            ' The success value means the save succeeded; on an exception it holds the error
            ' text, and if no row was affected it keeps its old value.
            If sqlCmd.ExecuteNonQuery > 0 Then _currentTarget = StringTable.GetString(3558)
        Catch ex As Exception
            _currentTarget = ex.Message
        Finally
            ' Runs whether the command succeeded or threw, so the shared connection is not left
            ' open.
            SharedState.AccessConnection.Close()
        End Try
    End Sub


    Private Sub OnCancelClick(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        ' Setting DialogResult before closing lets a ShowDialog caller see Cancel.
        DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub OnFormLoad(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.NoApptx.Visible = False
            NoApptx.Value = SharedState.ToLongSafe(My.Settings.NoApp, 0)
            Currency1.Text = SharedState.CurrencySymbol
            Currency2.Text = SharedState.DefaultCategory
            MySubCb.Checked = SharedState.SessionTimeout
            AkodEndInt.Value = SharedState.ReminderDays
            DofatInt.Value = SharedState.ExpiryDays
            CodD.Text = SharedState.NumberPrefix
            NumM.Value = SharedState.LastDigitsCount
            SecWaTx.Value = SharedState.DelaySeconds
            ' Each INI read passes a fallback as its last argument, such as the current Access
            ' path for the database box.
            TaxTx.Value = SharedState.ToDoubleSafe(SharedState.LocalIni.GetString(StringTable.GetString(58362), StringTable.GetString(77706), "0"))
            BakMdh.SelectedIndex = SharedState.LocalIni.GetInteger(StringTable.GetString(83106), StringTable.GetString(83126), 1)
            PatchBukbTx.Text = SharedState.LocalIni.GetString(StringTable.GetString(83106), StringTable.GetString(83160), "")
            DBPtchTx.Text = SharedState.LocalIni.GetString(StringTable.GetString(58362), StringTable.GetString(83174), SharedState.AccessDbPath)
            ' Stored integers become check states by a non-zero test: 0 unchecks, anything else
            ' checks.
            HigryRB.Checked = SharedState.LocalIni.GetInteger(StringTable.GetString(58362), StringTable.GetString(58388), 0) <> 0
            DefltForm.SelectedIndex = SharedState.LocalIni.GetInteger(StringTable.GetString(58362), StringTable.GetString(70272), 1)
            UpdateAppCB.Checked = SharedState.LocalIni.GetInteger(StringTable.GetString(58362), StringTable.GetString(122420), 1) <> 0
            QR_Sa.Checked = SharedState.LocalIni.GetInteger(StringTable.GetString(58362), StringTable.GetString(121110), 1) <> 0
            BillNoTx.Text = SharedState.LocalIni.GetString(StringTable.GetString(58362), StringTable.GetString(122442), 0)
            CurCbox.SelectedIndex = SharedState.LocalIni.GetInteger(StringTable.GetString(58362), StringTable.GetString(120978), 0)
            attchTx.Text = SharedState.SmsSenderName
            ' Wired after CurCbox.SelectedIndex is set, so loading the saved index does not call
            ' OnCurrencyChanged.
            AddHandler CurCbox.SelectedIndexChanged, AddressOf OnCurrencyChanged
            ' Any failure from here on jumps to the Catch, which skips the printer list, the
            ' Company fill and the saved printer choice, shows the message and clears both images.
            PrintReportCB.Items.Clear()
            ' "Default" is always the first entry, ahead of the installed printers.
            PrintReportCB.Items.Add("Default")
            For Each objPrinter As String In System.Drawing.Printing.PrinterSettings.InstalledPrinters
                PrintReportCB.Items.Add(objPrinter)
            Next

            ' The table is cleared before Fill, so loading again starts from an empty table.
            Me.AppDataSet.Company.Rows.Clear()
            GetDataAdapter().SelectCommand.Connection = SharedState.AccessConnection
            GetDataAdapter().SelectCommand.CommandText = "Select * From Company"
            _openFileDialog.FileName = ""
            GetDataAdapter().Fill(Me.AppDataSet.Company)

            Dim Pname = SharedState.LocalIni.GetString(StringTable.GetString(40222), StringTable.GetString(122604), "")
            ' No saved printer name selects the "Default" entry.
            If Pname = "" Then
                PrintReportCB.Text = "Default"
            Else
                PrintReportCB.Text = Pname
            End If


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
            Me.header_img.Image = Nothing
            Me.QR_Img.Image = Nothing
        End Try
    End Sub

End Class
