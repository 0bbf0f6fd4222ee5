' Shows and edits page settings for one printer: margins, orientation, a default-paper flag, copy
' count, paper size and paper source. When the form is shown, it reads saved values from
' SharedState.LocalIni under the section named by PrintrTyp. It then fills two lists from the
' printer named by PrntNam_setup while a WaitForm is up, and binds those lists to the two combo
' boxes. PrintrTyp and PrntNam_setup are read only when the form is shown, so they must be set
' before that. OK and Cancel only set DialogResult, and nothing here writes values back to the
' ini.
Imports System.Drawing.Printing
Imports App.Persistence

Public Class PagSetup

    'This form is to be used as a modal dialog box.

    Public PrintrTyp As String = ""

    Public PrntNam_setup As String = ""

    ''' <summary>
    ''' Created anew on each show. Its printer name decides which sources and sizes GettingPrinters
    ''' reads.
    ''' </summary>
    Private papSet As PageSettings

    ''' <summary>
    ''' Both lists stay Nothing until GettingPrinters runs.
    ''' </summary>
    Private PaperSize As ArrayList
    Private PaperSour As ArrayList

    ' This constructor is to create
    ' a pseudostandard modal dialog box.
    Public Sub New()
        MyBase.New()
        ' InitializeComponent call
        InitializeComponent()


        ' Add any initialization after the
        ' InitializeComponent() call.
    End Sub

    ''' <summary>
    ''' The arguments go into SharedState rather than onto this form, after InitializeComponent has
    ''' built the controls.
    ''' </summary>
    Public Sub New(ByVal methodName As String, _
    ByVal size As System.Drawing.Size, _
    ByVal location As System.Drawing.Point, _
    ByVal formStartPosition As FormStartPosition)
        MyBase.New()
        ' InitializeComponent call
        InitializeComponent()

        ' Save our arguments in the shared state.
        SharedState.SearchText = methodName
        SharedState.FormSize = size
        SharedState.FormLocation = location
        SharedState.StartPosition = formStartPosition
    End Sub

    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK

    End Sub

    ''' <summary>
    ''' These values differ from the load fallbacks. For example, Top is 12.7 here but falls back to
    ''' 5 when no ini value exists.
    ''' </summary>
    Private Sub ResetButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ResetButton.Click
        HrozintlPag.Checked = True
        TopND.Value = 12.7D
        ButonND.Value = 12.7D
        ReghtND.Value = 5
        LeftND.Value = 15
        PaperSizDeflt.Checked = True
        CopyAddND.Value = 1
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub 'Cancel_Button_Click

    ''' <summary>
    ''' Handles Shown rather than Load, so the form is already visible behind the wait dialog. Any
    ''' exception is shown in a message box, and the title then keeps its waiting text.
    ''' </summary>
    Private Sub PagSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            Me.Text = "جاري التحضير ... انتظر..."

            papSet = New PageSettings

            papSet.PrinterSettings.PrinterName = PrntNam_setup

            'الهوامش
            TopND.Value = SharedState.LocalIni.GetString(PrintrTyp, "TopND", "5")
            ' GetString returns text that VB converts implicitly to the decimal Value. Non-numeric
            ' text, or a number outside the control's range, throws and ends in the Catch.
            LeftND.Value = SharedState.LocalIni.GetString(PrintrTyp, "LeftND", "10")
            ReghtND.Value = SharedState.LocalIni.GetString(PrintrTyp, "ReghtND", "5")
            ButonND.Value = SharedState.LocalIni.GetString(PrintrTyp, "ButonND", "5")

            'اتجاه الصفحة
            If SharedState.LocalIni.GetInteger(PrintrTyp, "HrozintlPag", 0) = 0 Then
                ' 0, which is also the fallback, selects vertical. Any other stored number selects
                ' horizontal.
                VirtclPag.Checked = True
            Else
                HrozintlPag.Checked = True
            End If

            'مقاسات الورق الافتراضية
            PaperSizDeflt.Checked = SharedState.LocalIni.GetInteger(PrintrTyp, "All_PageSetup", 0)

            'عدد النسخ
            CopyAddND.Value = SharedState.LocalIni.GetInteger(PrintrTyp, "CopyAddND", 1)

            '                           الحصول على بيانات الطابعة                                  '
            Using Wait As New WaitForm(AddressOf GettingPrinters)
                ' The lists are read right after this, so they must be filled by the time
                ' ShowDialog returns.
                Wait.ShowDialog(Me)
            End Using

            If PaperSize.Count >= 1 Then

                PaperSizCB.DataSource = PaperSize
                PaperSizCB.DisplayMember = "PaperName"
                PaperSizCB.ValueMember = "RawKind"
                PaperSizCB.Enabled = True
                ' The saved number is matched against each item's RawKind, with 1 as the fallback.
                PaperSizCB.SelectedValue = SharedState.LocalIni.GetInteger(PrintrTyp, "All_Papersiz_Setup", 1)

            Else
                PaperSizCB.Enabled = False
            End If

            '                  PaperSource                 '
            If PaperSour.Count >= 1 Then

                PaperSourc.DataSource = PaperSour
                PaperSourc.DisplayMember = "SourceName"
                PaperSourc.ValueMember = "RawKind"
                PaperSourc.Enabled = True
                PaperSourc.SelectedValue = SharedState.LocalIni.GetInteger(PrintrTyp, "All_Papersurc_Setup", 1)
            Else
                PaperSourc.Enabled = False
            End If

            Me.Text = "إعدادات الصفحة"

        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + MsgBoxStyle.MsgBoxRight, MainAqr.Text)
        End Try

    End Sub

    Private Sub GettingPrinters()

        PaperSour = New ArrayList
        PaperSize = New ArrayList

        ' الحصول على المصدر
        Dim psource As PaperSource
        ' Copies each source by index. An empty collection leaves the list empty, which disables
        ' its combo box.
        For isource As Integer = 0 To papSet.PrinterSettings.PaperSources.Count - 1
            psource = papSet.PrinterSettings.PaperSources.Item(isource)
            PaperSour.Add(psource)
        Next

        ' الحصول على المقاس
        Dim psize As PaperSize
        For ip As Integer = 0 To papSet.PrinterSettings.PaperSizes.Count - 1
            psize = papSet.PrinterSettings.PaperSizes.Item(ip)
            PaperSize.Add(psize)
        Next

    End Sub


End Class
