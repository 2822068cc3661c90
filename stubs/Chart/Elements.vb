' Stand-in for the chart control (System.Windows.Forms.DataVisualization.Charting): the data side.
' Mono's copy of that assembly is an unfinished skeleton, and no registry serves one for net48 that
' Mono runs. This keeps only the members FrmMigGraphic, FrmTigGraphic and their designers use; it
' stores what they set, and Chart.vb paints it. Properties that the screens change after a chart is
' built (axis steps, zoom view, cursors, hover labels, callout visibility) repaint the chart;
' everything else is set while building, which always ends by adding points or annotations.
Imports System.Collections.ObjectModel
Imports System.Drawing

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Line = 3
    End Enum

    Public Enum ChartDashStyle
        NotSet = 0
        Dash = 1
        Solid = 5
    End Enum

    Public Enum MarkerStyle
        None = 0
        Circle = 2
        Star10 = 9
    End Enum

    Public Enum ChartValueType
        Auto = 0
        [Double] = 1
    End Enum

    ''' <summary>Primary is 0 and Secondary 1: FrmTigGraphic tests CInt(YAxisType) as a Boolean.</summary>
    Public Enum AxisType
        Primary = 0
        Secondary = 1
    End Enum

    <Flags>
    Public Enum ScrollBarButtonStyles
        None = 0
        All = 7
    End Enum

    Friend Module Defaults
        Friend ReadOnly Font As New Font("Microsoft Sans Serif", 8.0F)
        Friend ReadOnly Palette As Color() = {Color.SteelBlue, Color.DarkOrange, Color.ForestGreen, Color.Crimson, Color.MediumPurple}
    End Module

    ' ---------------------------------------------------------------- chart area and its axes

    Public Class ChartArea
        Friend Owner As Chart
        ' Layout filled in by Chart on each paint.
        Friend OuterRect As RectangleF
        Friend PlotRect As RectangleF
        Friend ShowY2 As Boolean

        Public Property Name As String = ""
        Public Property BackColor As Color = Color.Empty
        Public Property BorderColor As Color = Color.Black
        Public Property BackImage As String = ""
        Public ReadOnly Property AxisX As Axis
        Public ReadOnly Property AxisY As Axis
        Public ReadOnly Property AxisY2 As Axis
        Public ReadOnly Property CursorX As Cursor
        Public ReadOnly Property CursorY As Cursor

        Public Sub New()
            AxisX = New Axis(Me, False)
            AxisY = New Axis(Me, True)
            AxisY2 = New Axis(Me, True)
            CursorX = New Cursor(Me, AxisX)
            CursorY = New Cursor(Me, AxisY)
        End Sub

        Friend Sub Touch()
            If Owner IsNot Nothing Then Owner.Touch()
        End Sub
    End Class

    Public Class Axis
        Friend ReadOnly Area As ChartArea
        Friend ReadOnly IsVertical As Boolean
        ' Layout filled in by Chart: full range, visible range, and whether X counts points 1..N.
        Friend AxisMin, AxisMax, ViewMin, ViewMax As Double
        Friend Indexed As Boolean
        Friend TickValues As New List(Of Double)
        Friend TickLabels As New List(Of String)

        Private _minimum As Double = Double.NaN
        Private _maximum As Double = Double.NaN
        Private _interval As Double = Double.NaN

        Public Property Title As String = ""
        Public Property TitleFont As Font = Defaults.Font
        Public Property TitleForeColor As Color = Color.Black
        Public ReadOnly Property MajorGrid As New Grid
        Public ReadOnly Property LabelStyle As New LabelStyle
        Public ReadOnly Property ScaleView As AxisScaleView
        Public ReadOnly Property ScrollBar As New AxisScrollBar

        Friend Sub New(area As ChartArea, vertical As Boolean)
            Me.Area = area
            IsVertical = vertical
            ScaleView = New AxisScaleView(Me)
        End Sub

        ''' <summary>NaN (the default) takes the data's range.</summary>
        Public Property Minimum As Double
            Get
                Return _minimum
            End Get
            Set(value As Double)
                _minimum = value
                Area.Touch()
            End Set
        End Property

        Public Property Maximum As Double
            Get
                Return _maximum
            End Get
            Set(value As Double)
                _maximum = value
                Area.Touch()
            End Set
        End Property

        ''' <summary>Step between grid lines and labels; NaN or 0 picks one.</summary>
        Public Property Interval As Double
            Get
                Return _interval
            End Get
            Set(value As Double)
                _interval = value
                Area.Touch()
            End Set
        End Property

        Friend Function ValueToPixel(v As Double) As Single
            Dim r = Area.PlotRect
            Dim span = ViewMax - ViewMin
            If span <= 0 OrElse Double.IsNaN(v) Then Return Single.NaN
            Dim f = (v - ViewMin) / span
            Dim p As Double = If(IsVertical, r.Bottom - f * r.Height, r.Left + f * r.Width)
            Return CSng(Math.Max(-1000000.0, Math.Min(1000000.0, p)))
        End Function

        Friend Function PixelToValue(p As Single) As Double
            Dim r = Area.PlotRect
            Dim f As Double = If(IsVertical, (r.Bottom - p) / Math.Max(1.0F, r.Height), (p - r.Left) / Math.Max(1.0F, r.Width))
            Return ViewMin + f * (ViewMax - ViewMin)
        End Function
    End Class

    Public Class Grid
        Public Property Enabled As Boolean = True
        Public Property LineColor As Color = Color.Black
    End Class

    Public Class LabelStyle
        Public Property Font As Font = Defaults.Font
        Public Property ForeColor As Color = Color.Black
        ''' <summary>Format for numeric labels; labels taken from text X values are shown as they are.</summary>
        Public Property Format As String = ""
        Public Property Angle As Integer
    End Class

    ''' <summary>The visible part of an axis: Size units from Position (from the axis minimum when
    ''' Position is NaN). Size NaN, 0 or less shows the whole axis.</summary>
    Public Class AxisScaleView
        Private ReadOnly _axis As Axis
        Private _position As Double = Double.NaN
        Private _size As Double = Double.NaN

        Public Property Zoomable As Boolean = True

        Friend Sub New(axis As Axis)
            _axis = axis
        End Sub

        Public Property Position As Double
            Get
                Return _position
            End Get
            Set(value As Double)
                _position = value
                _axis.Area.Touch()
            End Set
        End Property

        Public Property Size As Double
            Get
                Return _size
            End Get
            Set(value As Double)
                _size = value
                _axis.Area.Touch()
            End Set
        End Property

        ''' <summary>Back to the whole axis: Position and Size become NaN.</summary>
        Public Sub ZoomReset()
            _position = Double.NaN
            _size = Double.NaN
            _axis.Area.Touch()
        End Sub

        Friend Function IsZoomed() As Boolean
            Return Not Double.IsNaN(_size) AndAlso _size > 0
        End Function
    End Class

    ''' <summary>Kept only: the stand-in draws no scroll bar of its own; the screens use an HScrollBar.</summary>
    Public Class AxisScrollBar
        Public Property IsPositionedInside As Boolean = True
        Public Property ButtonStyle As ScrollBarButtonStyles = ScrollBarButtonStyles.All
    End Class

    ''' <summary>CursorX or CursorY of an area. With IsUserEnabled, a press in the area moves Position
    ''' to the axis value under the mouse (whole units, kept within the visible range) and a drag keeps
    ''' it under the mouse, before the chart's MouseDown / MouseMove / MouseUp events are raised.</summary>
    Public Class Cursor
        Private ReadOnly _area As ChartArea
        Friend ReadOnly Axis As Axis
        Friend SelectionStart As Double = Double.NaN
        Friend SelectionEnd As Double = Double.NaN
        Private _position As Double = Double.NaN
        Private _userEnabled As Boolean

        Public Property IsUserSelectionEnabled As Boolean

        Friend Sub New(area As ChartArea, axis As Axis)
            _area = area
            Me.Axis = axis
        End Sub

        Public Property Position As Double
            Get
                Return _position
            End Get
            Set(value As Double)
                _position = value
                _area.Touch()
            End Set
        End Property

        Public Property IsUserEnabled As Boolean
            Get
                Return _userEnabled
            End Get
            Set(value As Boolean)
                _userEnabled = value
                If Not value Then
                    SelectionStart = Double.NaN
                    SelectionEnd = Double.NaN
                End If
                _area.Touch()
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A collection of the chart's own elements: an element added belongs to the chart, and any
    ''' change repaints it.
    ''' </summary>
    Public MustInherit Class ChartElementCollection(Of T)
        Inherits Collection(Of T)
        Private ReadOnly _chart As Chart
        Private ReadOnly _setOwner As Action(Of T, Chart)

        Friend Sub New(chart As Chart, setOwner As Action(Of T, Chart))
            _chart = chart
            _setOwner = setOwner
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            _setOwner(item, _chart)
            MyBase.InsertItem(index, item)
            _chart.Touch()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As T)
            _setOwner(Me(index), Nothing)
            _setOwner(item, _chart)
            MyBase.SetItem(index, item)
            _chart.Touch()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            _setOwner(Me(index), Nothing)
            MyBase.RemoveItem(index)
            _chart.Touch()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each element In Me
                _setOwner(element, Nothing)
            Next
            MyBase.ClearItems()
            _chart.Touch()
        End Sub
    End Class

    Public Class ChartAreaCollection
        Inherits ChartElementCollection(Of ChartArea)

        Friend Sub New(chart As Chart)
            MyBase.New(chart, Sub(element, owner) element.Owner = owner)
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As ChartArea
            Get
                For Each a In Me
                    If a.Name = name Then Return a
                Next
                Throw New ArgumentException("No chart area named '" & name & "'.")
            End Get
        End Property

        Public Overloads Function Add(name As String) As ChartArea
            Dim a As New ChartArea With {.Name = name}
            Add(a)
            Return a
        End Function
    End Class

    ' ---------------------------------------------------------------- series and points

    Public Class Series
        Friend Owner As Chart

        Public Property Name As String = ""
        ''' <summary>Name of the area to plot in; empty or unknown means the first area.</summary>
        Public Property ChartArea As String = ""
        Public Property Legend As String = ""
        Public Property ChartType As SeriesChartType = SeriesChartType.Line
        ''' <summary>Line and marker colour; Color.Empty takes one from a small palette.</summary>
        Public Property Color As Color = Color.Empty
        Public Property BorderWidth As Integer = 1
        Public Property BorderDashStyle As ChartDashStyle = ChartDashStyle.Solid
        Public Property Font As Font = Defaults.Font
        Public Property LabelForeColor As Color = Color.Black
        Public Property LabelFormat As String = ""
        Public Property YValueType As ChartValueType = ChartValueType.Auto
        Public Property YAxisType As AxisType = AxisType.Primary
        Public Property MarkerSize As Integer = 5
        Public Property MarkerStyle As MarkerStyle = MarkerStyle.None
        Public ReadOnly Property Points As DataPointCollection

        Public Sub New()
            Points = New DataPointCollection(Me)
        End Sub

        Friend Sub Touch()
            If Owner IsNot Nothing Then Owner.Touch()
        End Sub

        ''' <summary>X positions are the point numbers 1..N when any X was given as text (the screens
        ''' pass time text) or when every X is 0; otherwise they are the X values.</summary>
        Friend Function IsIndexed() As Boolean
            If Points.TextX Then Return True
            For Each p In Points
                If p.XValue <> 0 Then Return False
            Next
            Return True
        End Function
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)
        Private ReadOnly _series As Series
        Friend TextX As Boolean

        Friend Sub New(series As Series)
            _series = series
        End Sub

        ''' <summary>Adds a point and returns its index. A numeric or date X is kept as XValue; any
        ''' other X (the screens pass time text) becomes the point's axis label, with XValue 0.</summary>
        Public Function AddXY(xValue As Object, ParamArray yValue As Object()) As Integer
            Dim p As New DataPoint
            If TypeOf xValue Is Date Then
                p.XValue = CDate(xValue).ToOADate()
            ElseIf xValue IsNot Nothing AndAlso Not TypeOf xValue Is String AndAlso IsNumeric(xValue) Then
                p.XValue = CDbl(xValue)
            Else
                p.AxisLabel = If(xValue Is Nothing, "", xValue.ToString())
                TextX = True
            End If
            Dim ys(Math.Max(0, If(yValue Is Nothing, 0, yValue.Length) - 1)) As Double
            If yValue IsNot Nothing Then
                For i = 0 To yValue.Length - 1
                    Dim v = yValue(i)
                    ys(i) = If(v Is Nothing OrElse TypeOf v Is DBNull, 0.0, CDbl(v))
                Next
            End If
            p.YValues = ys
            Add(p)
            Return Count - 1
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As DataPoint)
            item.Series = _series
            MyBase.InsertItem(index, item)
            _series.Touch()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            TextX = False
            _series.Touch()
        End Sub
    End Class

    ''' <summary>A point. Label, MarkerStyle, Font and LabelForeColor fall back to the series' values
    ''' until set on the point.</summary>
    Public Class DataPoint
        Friend Series As Series
        Friend AxisLabel As String = ""
        Private _label As String = ""
        Private _marker As MarkerStyle?
        Private _font As Font
        Private _labelFore As Color?
        Private _labelBack As Color = Color.Empty

        Public Property XValue As Double
        Public Property YValues As Double() = {0.0}

        Public Property Label As String
            Get
                Return _label
            End Get
            Set(value As String)
                _label = If(value, "")
                Touch()
            End Set
        End Property

        Public Property MarkerStyle As MarkerStyle
            Get
                If _marker.HasValue Then Return _marker.Value
                Return If(Series Is Nothing, MarkerStyle.None, Series.MarkerStyle)
            End Get
            Set(value As MarkerStyle)
                _marker = value
                Touch()
            End Set
        End Property

        Public Property Font As Font
            Get
                If _font IsNot Nothing Then Return _font
                Return If(Series Is Nothing, Defaults.Font, Series.Font)
            End Get
            Set(value As Font)
                _font = value
                Touch()
            End Set
        End Property

        Public Property LabelForeColor As Color
            Get
                If _labelFore.HasValue Then Return _labelFore.Value
                Return If(Series Is Nothing, Color.Black, Series.LabelForeColor)
            End Get
            Set(value As Color)
                _labelFore = value
                Touch()
            End Set
        End Property

        Public Property LabelBackColor As Color
            Get
                Return _labelBack
            End Get
            Set(value As Color)
                _labelBack = value
                Touch()
            End Set
        End Property

        Private Sub Touch()
            If Series IsNot Nothing Then Series.Touch()
        End Sub
    End Class

    Public Class SeriesCollection
        Inherits ChartElementCollection(Of Series)

        Friend Sub New(chart As Chart)
            MyBase.New(chart, Sub(element, owner) element.Owner = owner)
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As Series
            Get
                For Each s In Me
                    If s.Name = name Then Return s
                Next
                Throw New ArgumentException("No series named '" & name & "'.")
            End Get
        End Property

        Public Overloads Function Add(name As String) As Series
            Dim s As New Series With {.Name = name}
            Add(s)
            Return s
        End Function
    End Class

    ' ---------------------------------------------------------------- kept only

    ''' <summary>Kept only: the stand-in draws no legend (the screens disable it).</summary>
    Public Class Legend
        Public Property Name As String = ""
        Public Property Enabled As Boolean = True
        Public Property Font As Font = Defaults.Font
        Public Property TitleFont As Font = Defaults.Font
        Public Property IsTextAutoFit As Boolean = True
    End Class

    ''' <summary>Kept only: an image stored under a name (ChartArea.BackImage names one; not drawn).</summary>
    Public Class NamedImage
        Implements IDisposable

        Public Property Name As String
        Public Property Image As Image

        Public Sub New(name As String, image As Image)
            Me.Name = name
            Me.Image = image
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            If Image IsNot Nothing Then Image.Dispose()
            Image = Nothing
        End Sub
    End Class

End Namespace
