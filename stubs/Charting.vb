' Stand-in for System.Windows.Forms.DataVisualization.Charting, the chart control, a renderer that
' Mono does not implement (its Chart throws NotImplementedException from BeginInit on). It draws no
' chart layout: DataBind reads the bound rows' X and Y members into each series, and the control
' paints, for each series, its name and one bar per point with the X label and the Y values, so that
' a person sees the data the chart was given. Only the members the program uses are here.
Namespace Global.System.Windows.Forms.DataVisualization.Charting

    Public Enum ChartColorPalette
        None
    End Enum

    Public Enum SeriesChartType
        Line
        Pie
    End Enum

    Public Enum ChartValueType
        [Double]
        [String]
        [Date]
    End Enum

    Public Enum ChartDashStyle
        NotSet
    End Enum

    Public Enum Docking
        Top
    End Enum

    Public Class LabelStyle
        Public Property Font As Font
        Public Property Format As String = ""
    End Class

    Public Class Grid
        Public Property Enabled As Boolean = True
        Public Property LineColor As Color
    End Class

    Public Class Axis
        Public Property IsLabelAutoFit As Boolean = True
        Public ReadOnly Property LabelStyle As New LabelStyle
        Public ReadOnly Property MajorGrid As New Grid
        Public ReadOnly Property MajorTickMark As New Grid
        Public ReadOnly Property MinorTickMark As New Grid
    End Class

    Public Class ChartArea
        Public Property Name As String
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
    End Class

    Public Class Legend
        Public Property Name As String
        Public Property Alignment As StringAlignment
        Public Property BorderDashStyle As ChartDashStyle
        Public Property Docking As Docking
        Public Property Font As Font
        Public Property IsDockedInsideChartArea As Boolean = True
        Public Property IsTextAutoFit As Boolean = True
    End Class

    Public Class Series
        Public Property Name As String
        Public Property ChartArea As String
        Public Property ChartType As SeriesChartType
        Public Property Color As Color = Color.SteelBlue
        Public Property Font As Font
        Public Property IsValueShownAsLabel As Boolean
        Public Property LabelBackColor As Color
        Public Property LabelFormat As String = ""
        Public Property Legend As String
        Public Property XValueMember As String = ""
        Public Property XValueType As ChartValueType
        Public Property YValueMembers As String = ""
        Public Property YValueType As ChartValueType
        Public Property YValuesPerPoint As Integer = 1
        ' The points of the last DataBind: the X label and the Y values of each bound row.
        Friend ReadOnly Points As New List(Of KeyValuePair(Of String, Double()))
    End Class

    Public Class BorderSkin
        Public Property BackColor As Color
        Public Property BorderColor As Color
    End Class

    Public Class ChartAreaCollection
        Inherits ObjectModel.Collection(Of ChartArea)
    End Class

    Public Class LegendCollection
        Inherits ObjectModel.Collection(Of Legend)
    End Class

    Public Class SeriesCollection
        Inherits ObjectModel.Collection(Of Series)
    End Class

    Public Class Chart
        Inherits Control
        Implements Global.System.ComponentModel.ISupportInitialize

        Public ReadOnly Property ChartAreas As New ChartAreaCollection
        Public ReadOnly Property Legends As New LegendCollection
        Public ReadOnly Property Series As New SeriesCollection
        Public ReadOnly Property BorderSkin As New BorderSkin
        Public Property Palette As ChartColorPalette
        Public Property DataSource As Object

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Public Sub BeginInit() Implements Global.System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements Global.System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        ''' <summary>
        ''' Reads every row of DataSource into the points of each series, as the chart control does: the
        ''' X label from XValueMember (formatted with the first chart area's X axis format) and the Y
        ''' values from the comma-separated YValueMembers. A member the rows lack throws.
        ''' </summary>
        Public Sub DataBind()
            Dim items = TryCast(ListBindingHelper.GetList(DataSource), IEnumerable)
            Dim props = ListBindingHelper.GetListItemProperties(DataSource)
            Dim xFormat = If(ChartAreas.Count > 0, ChartAreas(0).AxisX.LabelStyle.Format, "")
            For Each s In Series
                s.Points.Clear()
                Dim xProp = If(s.XValueMember = "", Nothing, FindMember(props, s.XValueMember))
                Dim yProps = s.YValueMembers.Split(","c).Select(Function(m) FindMember(props, m.Trim())).ToArray()
                If items Is Nothing Then Continue For
                For Each item In items
                    Dim x = If(xProp Is Nothing, Nothing, xProp.GetValue(item))
                    Dim label = If(TypeOf x Is IFormattable AndAlso xFormat <> "", DirectCast(x, IFormattable).ToString(xFormat, Nothing), Convert.ToString(x))
                    s.Points.Add(New KeyValuePair(Of String, Double())(label, yProps.Select(Function(p) Val(Convert.ToString(p.GetValue(item)))).ToArray()))
                Next
            Next
            Invalidate()
        End Sub

        Private Shared Function FindMember(props As Global.System.ComponentModel.PropertyDescriptorCollection, name As String) As Global.System.ComponentModel.PropertyDescriptor
            Dim p = props.Find(name, True)
            If p Is Nothing Then Throw New ArgumentException("Data member '" & name & "' not found in the data source.")
            Return p
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim y As Integer = 2
            Dim lineHeight As Integer = Font.Height + 2
            For Each s In Series
                e.Graphics.DrawString(s.Name, Font, Brushes.Black, 2, y)
                y += lineHeight
                Dim max = s.Points.SelectMany(Function(p) p.Value).Select(Function(v) Math.Abs(v)).DefaultIfEmpty(0).Max()
                For Each p In s.Points
                    Dim first = If(p.Value.Length > 0, p.Value(0), 0)
                    Dim barWidth = If(max = 0, 0, CInt(Math.Abs(first) / max * (Width / 2)))
                    Using b As New SolidBrush(s.Color)
                        e.Graphics.FillRectangle(b, 2, y + 1, barWidth, lineHeight - 3)
                    End Using
                    e.Graphics.DrawString(p.Key & ": " & String.Join(", ", p.Value.Select(Function(v) v.ToString(s.LabelFormat))), Font, Brushes.Black, barWidth + 6, y)
                    y += lineHeight
                Next
            Next
        End Sub
    End Class
End Namespace
