' A DateTimePicker that draws itself and limits its drop-down calendar to choosing a year, or a
' month and year. SelectionMode sets both the display format and the calendar view the drop-down
' opens in, and WndProc closes the calendar as soon as the user drills below that view. Native
' calendar settings go through SendMessage and need a window handle, so OnHandleCreated reapplies
' the stored Today setting. Painting uses the colour and border fields, the drop-down flag set
' between OnDropDown and OnCloseUp, and an arrow image picked when FillColor changes.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Runtime.InteropServices
Imports App.ImageAssets
Imports App.Persistence

<DesignerCategory("Code")> _
Partial Public Class MonthYearPicker
    Inherits DateTimePicker

    ''' <summary>
    ''' Raw user32 SendMessage with integer wParam and lParam; every native call in this class, to
    ''' the picker or its calendar, goes through it.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="SendMessage", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Friend Shared Function SendMessage(ByVal hWnd As IntPtr, ByVal msg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As IntPtr
    End Function

    <DefaultValue(MonthYearPicker.SelectionViewMode.Year)> _
    <Category("Appearance")> _
    <EditorBrowsable(EditorBrowsableState.Always)> _
    <Browsable(True)> _
    <Description("Set the current selection mode to either Month or Year")> _
    Public Property SelectionMode As MonthYearPicker.SelectionViewMode
        Get
            Return Me.m_SelectionMode
        End Get
        Set(ByVal value As MonthYearPicker.SelectionViewMode)
            ' Acts only on a new value; Year gives a four-digit year, Month gives the full month
            ' name, a hyphen and the year, and the base CustomFormat is updated to match.
            If Not value = Me.m_SelectionMode Then
                Me.m_SelectionMode = value
                Me.m_CustomFormat = If(Me.m_SelectionMode = MonthYearPicker.SelectionViewMode.Year, "yyyy", "MMMM - yyyy")

                MyBase.CustomFormat = Me.m_CustomFormat
            End If
        End Set
    End Property

    <DefaultValue(False)> _
    <Category("Appearance")> _
    <EditorBrowsable(EditorBrowsableState.Always)> _
    <Browsable(True)> _
    <Description("Shows or hides ""Today"" date at the bottom of the Calendar Control")> _
    Public Property ShowToday As Boolean
        Get
            Return Me.m_IsShowToday
        End Get
        Set(ByVal value As Boolean)
            If Not value = Me.m_IsShowToday Then
                Me.m_IsShowToday = value
                ' DisplayToday needs a window handle; the stored flag is also reapplied in
                ' OnHandleCreated so a recreated handle keeps the setting.
                Me.DisplayToday(value:=Me.m_IsShowToday)
            End If
        End Set
    End Property

    <DefaultValue("yyyy")> _
    <Browsable(False)> _
    <EditorBrowsable(EditorBrowsableState.Never)> _
    Public Overloads Property CustomFormat As String
        Get
            Return MyBase.CustomFormat
        End Get
        Set(ByVal value As String)
            ' The assigned value is discarded and the base format is reset to the one
            ' SelectionMode chose, so the displayed format changes only through SelectionMode.
            MyBase.CustomFormat = Me.m_CustomFormat
        End Set
    End Property

    <DefaultValue(DateTimePickerFormat.Custom)> _
    <Browsable(False)> _
    <EditorBrowsable(EditorBrowsableState.Never)> _
    Public Overloads Property Format As DateTimePickerFormat
        Get
            Return MyBase.Format
        End Get
        Set(ByVal value As DateTimePickerFormat)
            ' Ignores the assigned value and keeps the base picker in Custom format, which the
            ' CustomFormat strings need.
            MyBase.Format = Me.FormatType
        End Set
    End Property
    ''' <summary>
    ''' Kept in step with m_SelectionMode; the default matches Year.
    ''' </summary>
    Private m_CustomFormat As String = "yyyy"
    Private FormatType As DateTimePickerFormat = DateTimePickerFormat.Custom
    ''' <summary>
    ''' Its integer value is sent to the calendar as the starting view and compared with new views
    ''' in WndProc.
    ''' </summary>
    Private m_SelectionMode As MonthYearPicker.SelectionViewMode = MonthYearPicker.SelectionViewMode.Year
    Private m_IsShowToday As Boolean = False
    ''' <summary>
    ''' Handle of the drop-down calendar, fetched on each drop-down; zero when none was returned.
    ''' </summary>
    Private m_ControlHandle As IntPtr = IntPtr.Zero
    Private m_FillColor As Color = Color.LightSeaGreen
    Private m_TextColor As Color = Color.White
    Private m_BorderColor As Color = Color.Gray
    Private m_BorderSize As Integer = 0

    Public Property FillColor As Color
        Get
            Return m_FillColor
        End Get
        Set(ByVal value As Color)
            m_FillColor = value
            ' Brightness is the HSL lightness from 0 to 1; the default LightSeaGreen (32, 178,
            ' 170) gives about 0.41, so it takes BitmapResource13, the image DownImage starts
            ' with, while White (1.0) takes BitmapResource12.
            If m_FillColor.GetBrightness() >= 0.6F Then
                DownImage = ImageResources.BitmapResource12()
            Else
                DownImage = ImageResources.BitmapResource13()
            End If
            Me.Invalidate()
        End Set
    End Property
    Public Property TextColor As Color
        Get
            Return m_TextColor
        End Get
        Set(ByVal value As Color)
            m_TextColor = value
            Me.Invalidate()
        End Set
    End Property
    Public Property BorderColor As Color
        Get
            Return m_BorderColor
        End Get
        Set(ByVal value As Color)
            m_BorderColor = value
            Me.Invalidate()
        End Set
    End Property
    Public Property BorderSize As Integer
        Get
            Return m_BorderSize
        End Get
        Set(ByVal value As Integer)
            m_BorderSize = value
            Me.Invalidate()
        End Set
    End Property
    ''' <summary>
    ''' Button area used for the hand cursor; rebuilt on handle creation and on every mouse move so
    ''' it follows resizes and text changes.
    ''' </summary>
    Private UpDownButtonRectangle As RectangleF
    ''' <summary>
    ''' True between OnDropDown and OnCloseUp; OnPaint shades the button area while it is set.
    ''' </summary>
    Private IsDropedDown As Boolean = False
    Private DownImage As Image = ImageResources.BitmapResource13()
    Public Sub New()
        MyBase.New()
        MyBase.CustomFormat = m_CustomFormat
        MyBase.Format = FormatType
        ' UserPaint routes drawing to OnPaint instead of the native look.
        Me.SetStyle(ControlStyles.UserPaint, True)
        ' Minimum height of 35 with no width limit.
        Me.MinimumSize = New Size(0, 35)
        ' Keeps the current font family; only the size changes, to 9.5 points.
        Me.Font = New Font(Me.Font.Name, 9.5F)
    End Sub
    Protected Overrides Sub OnHandleCreated(e As EventArgs)
        MyBase.OnHandleCreated(e)
        Me.DisplayToday(Me.m_IsShowToday)
        Dim ButtonWidth As Integer = Me.ButtonWidth()
        Me.UpDownButtonRectangle = New RectangleF(Me.Width - ButtonWidth, 0, ButtonWidth, Me.Height)
    End Sub
    Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
        MyBase.OnMouseMove(e)
        Dim ButtonWidth As Integer = Me.ButtonWidth()
        Me.UpDownButtonRectangle = New RectangleF(Me.Width - ButtonWidth, 0, ButtonWidth, Me.Height)
        If UpDownButtonRectangle.Contains(e.Location) = True Then
            Me.Cursor = Cursors.Hand
        Else
            Me.Cursor = Cursors.Default
        End If
    End Sub
    Private Function ButtonWidth() As Integer
        Dim TextWidth As Integer = TextRenderer.MeasureText(Me.Text, Me.Font).Width
        ' Text that fits within the width less 54 pixels leaves a 34-pixel button area, otherwise
        ' 17; a 200-pixel control showing 120-pixel text gets 34 because 120 is at most 146.
        If TextWidth <= (Me.Width - 54) Then Return 2 * 17
        Return 17
    End Function
    Protected Overrides Sub OnDropDown(e As EventArgs)
        ' The calendar exists only while dropped down, so its handle is fetched here and the view
        ' is set before the base raises DropDown.
        Me.m_ControlHandle = SendMessage(Me.Handle, &H1008, 0, 0) ' DTM_GETMONTHCAL
        If Me.m_ControlHandle <> IntPtr.Zero Then
            ' The SelectionViewMode value is used directly as the view: Year (2) opens the decade
            ' view listing years, Month (1) opens the year view listing months.
            SendMessage(Me.m_ControlHandle, &H1020, 0, CInt(Me.m_SelectionMode)) ' MCM_SETCURRENTVIEW
        End If
        MyBase.OnDropDown(e)
        IsDropedDown = True
    End Sub
    Protected Overrides Sub OnCloseUp(eventargs As EventArgs)
        MyBase.OnCloseUp(eventargs)
        IsDropedDown = False
    End Sub
    Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
        MyBase.OnKeyPress(e)
        ' Set after the base has raised KeyPress, so handlers still see the key, but it is
        ' reported as handled.
        e.Handled = True
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Using G As Graphics = Me.CreateGraphics
            Using BorderPen As New Pen(BorderColor, BorderSize)
                Using FillBrush As New SolidBrush(FillColor)
                    Using TextBrush As New SolidBrush(TextColor)
                        Using ArrowBrush As New SolidBrush(Color.FromArgb(50, 64, 64, 64))
                            Using sf As New StringFormat
                                ' Half a pixel less than the client size keeps the right and
                                ' bottom border edges inside the control.
                                Dim ControlRectangle As New RectangleF(0, 0, Me.Width - 0.5F, Me.Height - 0.5F)
                                ' Fixed 34-pixel width, unlike ButtonWidth, so the shading does
                                ' not vary with the text width.
                                Dim UpDownRect As New RectangleF(ControlRectangle.Width - 34, 0, 34, ControlRectangle.Height)
                                BorderPen.Alignment = PenAlignment.Inset
                                sf.LineAlignment = StringAlignment.Center
                                G.FillRectangle(FillBrush, ControlRectangle)
                                ' A leading space indents the text; vertical centring comes from
                                ' sf.
                                G.DrawString(" " & Text.ToString, Me.Font, TextBrush, ControlRectangle, sf)
                                If IsDropedDown = True Then G.FillRectangle(ArrowBrush, UpDownRect)
                                ' A zero BorderSize, the default, draws no border; Inset alignment
                                ' keeps thicker pens inside the rectangle.
                                If BorderSize >= 1 Then G.DrawRectangle(BorderPen, ControlRectangle.X, ControlRectangle.Y, ControlRectangle.Width, ControlRectangle.Height)
                                ' The arrow sits 9 pixels from the right edge and is centred
                                ' vertically; the offsets pass as strings through
                                ' SharedState.ToLongSafe before conversion to Single.
                                G.DrawImage(DownImage, CSng(SharedState.ToLongSafe(CStr(Me.Width - DownImage.Width - 9), 0)), CSng(SharedState.ToLongSafe(CStr((Me.Height - DownImage.Height) / 2), 0)))
                            End Using
                        End Using
                    End Using
                End Using
            End Using
        End Using
    End Sub

    Private Sub DisplayToday(ByVal value As Boolean)
        ' Reads the calendar style the picker applies to its drop-down, flips only the no-today
        ' bit and writes it back, so other style bits survive.
        Dim CurrentStyle As Integer = SendMessage(Me.Handle, &H100C, 0, 0).ToInt32() ' DTM_GETMCSTYLE
        If value = True Then
            CurrentStyle = CurrentStyle And Not &H10 ' clear MCS_NOTODAY: today is shown
        Else
            CurrentStyle = CurrentStyle Or &H10 ' set MCS_NOTODAY: today is hidden
        End If
        SendMessage(Me.Handle, &H100B, 0, CurrentStyle) ' DTM_SETMCSTYLE
    End Sub

    Protected Overrides Sub WndProc(ByRef m As Message)
        Select Case m.Msg
            Case &H4E ' WM_NOTIFY
                ' The header is read first to check the code before the larger view-change
                ' structure is read from the same pointer.
                Dim nmhdr As NotifyHeader = CType(m.GetLParam(GetType(NotifyHeader)), NotifyHeader)
                Select Case nmhdr.Code
                    Case -750 ' MCN_VIEWCHANGE
                        'check the current view
                        Dim dtchange As ViewChangeNotification = CType(m.GetLParam(GetType(ViewChangeNotification)), ViewChangeNotification)
                        ' Closes when the user drills below the chosen level: in Month mode (1),
                        ' picking a month moves to the month view (0), and in Year mode (2),
                        ' picking a year moves to the year view (1), so no day cells are shown.
                        If CInt(dtchange.NewView) < CInt(Me.m_SelectionMode) Then
                            SendMessage(Me.Handle, &H100D, 0, 0) ' DTM_CLOSEMONTHCAL
                        End If
                End Select
        End Select
        ' Every message, including handled notifications, still reaches the base picker.
        MyBase.WndProc(m)
    End Sub

    ''' <summary>
    ''' Field order mirrors the native view-change notification (header, old view, new view), so
    ''' GetLParam can read it.
    ''' </summary>
    Friend Structure ViewChangeNotification
        Public Header As NotifyHeader
        Public OldView As PickerView
        Public NewView As PickerView
    End Structure

    ''' <summary>
    ''' Values equal the PickerView the calendar opens in, which both OnDropDown and WndProc rely
    ''' on.
    ''' </summary>
    Public Enum SelectionViewMode As Integer
        Year = 2
        Month = 1
    End Enum

    ''' <summary>
    ''' The calendar's views as the native control numbers them (MCMV_MONTH to MCMV_CENTURY).
    ''' </summary>
    Public Enum PickerView As Integer
        Month = 0
        Year = 1
        Decade = 2
        Century = 3
    End Enum

    ''' <summary>
    ''' Mirrors the native notification header; IdFrom is pointer-sized, so the layout matches in
    ''' 32-bit and 64-bit processes.
    ''' </summary>
    Friend Structure NotifyHeader
        Public HwndFrom As IntPtr
        Public IdFrom As UIntPtr
        Public Code As Integer
    End Structure

End Class
