' Plain stand-in for DevExpress for this project: the XtraCharts types the programs use (ChartControl, Series and
' points, spline and swift-plot views, XYDiagram with axes, visual and whole ranges, constant lines, zoom and scroll
' events, image export), written on WinForms from the programs' callers. The chart draws each visible series as a line
' over numeric axes with grid lines, the visible constant lines (draggable with the mouse when RuntimeMoving is set,
' raising ConstantLineMoved) and a legend; the mouse wheel zooms and dragging the plot scrolls.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Globalization
Imports DevExpress.Utils

Namespace DevExpress.Charts.Native
    Public Interface IDataPoint
        ReadOnly Property Argument As Object
        ReadOnly Property NumericalValue As Double
    End Interface
End Namespace

Namespace DevExpress.XtraCharts

    Public Enum ViewType
        Spline
        SwiftPlot
    End Enum

    Public Enum DashStyle
        Solid
        Dash
        DashDot
    End Enum

    Public Enum LegendAlignmentHorizontal
        Right
    End Enum

    Public Enum FillMode
        Empty
        Gradient
    End Enum

    ''' <summary>Base of the chart's settings objects: a change redraws the chart.</summary>
    Public Class ChartElement
        Friend Chart As ChartControl
        Friend Overridable Sub Changed()
            If Chart IsNot Nothing Then Chart.Redraw()
        End Sub
    End Class

    Public Class LineStyle
        Public Property DashStyle As DashStyle = DashStyle.Solid
        Public Property Thickness As Integer = 1
    End Class

    Public Class TextOptions
        Public Property DXFont As DevExpress.Drawing.DXFont
    End Class

    Public Class Title
        Public Property Text As String = ""
        Public Property DXFont As DevExpress.Drawing.DXFont
        Public Property Visible As Boolean = True
        Public Property Visibility As DefaultBoolean = DefaultBoolean.Default
    End Class

    Public Class GridLines
        Public Property Color As Color = Color.FromArgb(216, 216, 216)
        Public ReadOnly Property LineStyle As New LineStyle
        Public Property Visible As Boolean
    End Class

    Public Class CrosshairAxisLabelOptions
        Public Property Pattern As String
    End Class

    Public Class CrosshairOptions
        Public ReadOnly Property ArgumentLineStyle As New LineStyle
        Public ReadOnly Property CrosshairLabelTextOptions As New TextOptions
        Public ReadOnly Property GroupHeaderTextOptions As New TextOptions
        Public Property ShowGroupHeaders As Boolean = True
    End Class

    Public Class AutoScaleBreaks
        Public Property Enabled As Boolean
        Public Property MaxCount As Integer = 5
    End Class

    ''' <summary>Range of an axis. Min/Max set here hold until Auto is set again; otherwise the data decide.</summary>
    Public Class AxisRange
        Friend Axis As Axis
        Private m_auto As Boolean = True
        Friend MinSet As Double = Double.NaN
        Friend MaxSet As Double = Double.NaN
        Public Property AutoSideMargins As Boolean = True
        Public Property StartSideMargin As Double
        Public Property EndSideMargin As Double

        ''' <summary>Both side margins at once.</summary>
        Public Property SideMarginsValue As Double
            Get
                Return StartSideMargin
            End Get
            Set(value As Double)
                StartSideMargin = value
                EndSideMargin = value
                Changed()
            End Set
        End Property
        Public Property AlwaysShowZeroLevel As Boolean = True

        Public Property Auto As Boolean
            Get
                Return m_auto
            End Get
            Set(value As Boolean)
                m_auto = value
                If value Then
                    MinSet = Double.NaN
                    MaxSet = Double.NaN
                End If
                Changed()
            End Set
        End Property

        Friend Sub Changed()
            If Axis IsNot Nothing AndAlso Axis.Diagram IsNot Nothing Then Axis.Diagram.Changed()
        End Sub

        Friend ReadOnly Property IsSet As Boolean
            Get
                Return Not m_auto AndAlso Not Double.IsNaN(MinSet) AndAlso Not Double.IsNaN(MaxSet) AndAlso MaxSet > MinSet
            End Get
        End Property

        Public Sub SetMinMaxValues(minValue As Object, maxValue As Object)
            MinSet = Convert.ToDouble(minValue, CultureInfo.CurrentCulture)
            MaxSet = Convert.ToDouble(maxValue, CultureInfo.CurrentCulture)
            m_auto = False
            Changed()
        End Sub

        Public ReadOnly Property MaxValue As Object
            Get
                Return Current.Max
            End Get
        End Property

        Public WriteOnly Property MinValueSerializable As String
            Set(value As String)
                MinSet = Double.Parse(value, CultureInfo.InvariantCulture)
                Changed()
            End Set
        End Property

        Public WriteOnly Property MaxValueSerializable As String
            Set(value As String)
                MaxSet = Double.Parse(value, CultureInfo.InvariantCulture)
                Changed()
            End Set
        End Property

        Friend Overridable ReadOnly Property Current As (Min As Double, Max As Double)
            Get
                If IsSet Then Return (MinSet, MaxSet)
                If Axis Is Nothing Then Return (0, 1)
                Return Axis.DataRange()
            End Get
        End Property
    End Class

    Public Class VisualRange
        Inherits AxisRange
        ''' <summary>What the axis shows: the range set, else the whole range.</summary>
        Friend Overrides ReadOnly Property Current As (Min As Double, Max As Double)
            Get
                If IsSet Then Return (MinSet, MaxSet)
                If Axis Is Nothing Then Return (0, 1)
                Return Axis.WholeRange.Current
            End Get
        End Property
    End Class

    Public Class WholeRange
        Inherits AxisRange
    End Class

    Public Class RangeInfo
        Public Sub New(min As Double, max As Double)
            MinValue = min
            MaxValue = max
        End Sub
        Public ReadOnly Property MinValue As Object
        Public ReadOnly Property MaxValue As Object
    End Class

    ''' <summary>A vertical line at AxisValue on the X axis (a cursor).</summary>
    Public Class ConstantLine
        Inherits ChartElement
        Implements ISupportInitialize
        Private m_value As Double
        Private m_visible As Boolean = True

        Public Property Name As String
        Public Property ConstantLineID As Integer
        Public Property Color As Color = Color.Empty
        Public ReadOnly Property LineStyle As New LineStyle
        Public Property RuntimeMoving As Boolean
        ''' <summary>
        ''' Constant lines never get a legend entry here, whatever this says, while DevExpress lists
        ''' a constant line in the legend when it is true, as it is by default.
        ''' </summary>
        Public Property ShowInLegend As Boolean = True
        Public ReadOnly Property Title As New Title

        Public Property AxisValue As Object
            Get
                Return m_value
            End Get
            Set(value As Object)
                m_value = Convert.ToDouble(value, CultureInfo.CurrentCulture)
                Changed()
            End Set
        End Property

        Public WriteOnly Property AxisValueSerializable As String
            Set(value As String)
                m_value = Double.Parse(value, CultureInfo.InvariantCulture)
                Changed()
            End Set
        End Property

        Friend ReadOnly Property Value As Double
            Get
                Return m_value
            End Get
        End Property

        Public Property Visible As Boolean
            Get
                Return m_visible
            End Get
            Set(value As Boolean)
                m_visible = value
                Changed()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ConstantLineCollection
        Inherits System.Collections.ObjectModel.Collection(Of ConstantLine)
        Friend Axis As Axis
        Public Overloads Sub AddRange(lines As ConstantLine())
            For Each l In lines
                Add(l)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As ConstantLine)
            MyBase.InsertItem(index, item)
            item.Chart = If(Axis?.Diagram?.Chart, Nothing)
        End Sub
    End Class

    Public Class Axis
        Friend Diagram As XYDiagram2D
        Friend ReadOnly IsX As Boolean

        Friend Sub New(isX As Boolean)
            Me.IsX = isX
            ConstantLines.Axis = Me
            VisualRange.Axis = Me
            WholeRange.Axis = Me
            GridLines.Visible = Not isX
            If isX Then WholeRange.AlwaysShowZeroLevel = False
        End Sub

        Public ReadOnly Property ConstantLines As New ConstantLineCollection
        Public ReadOnly Property CrosshairAxisLabelOptions As New CrosshairAxisLabelOptions
        Public ReadOnly Property GridLines As New GridLines
        Public ReadOnly Property Title As New Title
        Public ReadOnly Property VisualRange As New VisualRange
        Public ReadOnly Property WholeRange As New WholeRange
        ''' <summary>
        ''' Scale breaks are never drawn here, even with Enabled set, unlike DevExpress.
        ''' </summary>
        Public ReadOnly Property AutoScaleBreaks As New AutoScaleBreaks
        Public Property VisibleInPanesSerializable As String
        Public Property StickToEdge As Boolean

        ''' <summary>Extent of the visible series' points on this axis, with the whole range's margins.</summary>
        Friend Function DataRange() As (Min As Double, Max As Double)
            Dim mn = Double.MaxValue, mx = Double.MinValue
            Dim chart = Diagram?.Chart
            If chart IsNot Nothing Then
                For Each s In chart.Series.ToArray()
                    If Not s.Visible Then Continue For
                    For Each p In s.Points.Snapshot()
                        Dim v = If(IsX, p.NumericalArgument, p.Values(0))
                        If Double.IsNaN(v) OrElse Double.IsInfinity(v) Then Continue For
                        If v < mn Then mn = v
                        If v > mx Then mx = v
                    Next
                Next
            End If
            If mn > mx Then Return (0, 1)
            Dim w = WholeRange
            If w.AlwaysShowZeroLevel Then
                mn = Math.Min(mn, 0)
                mx = Math.Max(mx, 0)
            End If
            Dim span = mx - mn
            If w.AutoSideMargins Then
                If Not IsX Then
                    Dim m = If(span > 0, span * 0.05, Math.Max(Math.Abs(mn) * 0.05, 1))
                    mn -= m
                    mx += m
                End If
            Else
                mn -= w.StartSideMargin
                mx += w.EndSideMargin
            End If
            If mx <= mn Then
                mn -= 0.5
                mx += 0.5
            End If
            Return (mn, mx)
        End Function
    End Class

    Public Class Diagram
        Inherits ChartElement
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XYDiagram2D
        Inherits Diagram

        Public Sub New()
            AxisX.Diagram = Me
            AxisY.Diagram = Me
        End Sub

        Public ReadOnly Property AxisX As New Axis(True)
        Public ReadOnly Property AxisY As New Axis(False)
        Public Property EnableAxisXScrolling As Boolean
        Public Property EnableAxisXZooming As Boolean
        Public Property EnableAxisYScrolling As Boolean
        Public Property EnableAxisYZooming As Boolean
        Public Property DependentAxesYRange As DefaultBoolean = DefaultBoolean.Default

        ''' <summary>Back to the whole range on both axes.</summary>
        Public Sub ResetZoom()
            AxisX.VisualRange.Auto = True
            AxisY.VisualRange.Auto = True
        End Sub
    End Class

    Public Class XYDiagram
        Inherits XYDiagram2D
    End Class

    Public Class SeriesViewBase
        Inherits ChartElement
        Implements ISupportInitialize
        Private m_color As Color = Color.Empty
        Public Property Color As Color
            Get
                Return m_color
            End Get
            Set(value As Color)
                m_color = value
                Changed()
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class SplineSeriesView
        Inherits SeriesViewBase
        Public Property LineTensionPercent As Integer = 80
    End Class

    Public Class SwiftPlotSeriesView
        Inherits SeriesViewBase
    End Class

    Public Class SeriesPoint
        Implements DevExpress.Charts.Native.IDataPoint
        Public Sub New(argument As Double, value As Double)
            NumericalArgument = argument
            Values = New Double() {value}
        End Sub
        Public ReadOnly Property NumericalArgument As Double
        Public ReadOnly Property Values As Double()
        Private ReadOnly Property DataArgument As Object Implements DevExpress.Charts.Native.IDataPoint.Argument
            Get
                Return NumericalArgument
            End Get
        End Property
        Private ReadOnly Property NumericalValue As Double Implements DevExpress.Charts.Native.IDataPoint.NumericalValue
            Get
                Return Values(0)
            End Get
        End Property
    End Class

    ''' <summary>Points of a series; safe to add to from a worker thread while the chart draws.</summary>
    Public Class SeriesPointCollection
        Implements IEnumerable(Of DevExpress.Charts.Native.IDataPoint)
        Friend Series As Series
        Private ReadOnly m_list As New List(Of SeriesPoint)

        Public ReadOnly Property Count As Integer
            Get
                SyncLock m_list
                    Return m_list.Count
                End SyncLock
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As SeriesPoint
            Get
                SyncLock m_list
                    Return m_list(index)
                End SyncLock
            End Get
        End Property

        Public Function AddPoint(argument As Double, value As Double) As Integer
            Return Add(New SeriesPoint(argument, value))
        End Function

        Public Function Add(point As SeriesPoint) As Integer
            SyncLock m_list
                m_list.Add(point)
                Add = m_list.Count - 1
            End SyncLock
            Changed()
        End Function

        Public Sub Clear()
            SyncLock m_list
                m_list.Clear()
            End SyncLock
            Changed()
        End Sub

        Friend Function Snapshot() As SeriesPoint()
            SyncLock m_list
                Return m_list.ToArray()
            End SyncLock
        End Function

        Private Sub Changed()
            If Series IsNot Nothing AndAlso Series.Chart IsNot Nothing Then Series.Chart.Redraw()
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of DevExpress.Charts.Native.IDataPoint) Implements IEnumerable(Of DevExpress.Charts.Native.IDataPoint).GetEnumerator
            Return CType(Snapshot(), IEnumerable(Of DevExpress.Charts.Native.IDataPoint)).GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    Public Class Series
        Implements ISupportInitialize
        Friend Chart As ChartControl
        Private m_view As SeriesViewBase
        Private m_visible As Boolean = True
        Private m_labels As DefaultBoolean = DefaultBoolean.Default

        Public Sub New()
            Points.Series = Me
        End Sub

        Public Sub New(name As String, viewType As ViewType)
            Me.New()
            Me.Name = name
            If viewType = ViewType.Spline Then View = New SplineSeriesView Else View = New SwiftPlotSeriesView
        End Sub

        Public Property Name As String
        Public Property SeriesID As Integer
        Public ReadOnly Property Points As New SeriesPointCollection

        Public Property View As SeriesViewBase
            Get
                Return m_view
            End Get
            Set(value As SeriesViewBase)
                m_view = value
                If Chart IsNot Nothing Then Chart.Redraw()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return m_visible
            End Get
            Set(value As Boolean)
                m_visible = value
                If Chart IsNot Nothing Then Chart.Redraw()
            End Set
        End Property

        Public Property LabelsVisibility As DefaultBoolean
            Get
                Return m_labels
            End Get
            Set(value As DefaultBoolean)
                m_labels = value
                If Chart IsNot Nothing Then Chart.Redraw()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class SeriesCollection
        Inherits System.Collections.ObjectModel.Collection(Of Series)
        Friend Chart As ChartControl

        Default Public Overloads ReadOnly Property Item(name As String) As Series
            Get
                For Each s In Me
                    If s.Name = name Then Return s
                Next
                Return Nothing
            End Get
        End Property

        Friend Sub AddRange(series As Series())
            For Each s In series
                Add(s)
            Next
        End Sub

        Friend Function ToArray() As Series()
            Return Items.ToArray()
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As Series)
            MyBase.InsertItem(index, item)
            item.Chart = Chart
            Chart?.Redraw()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            Chart?.Redraw()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Chart?.Redraw()
        End Sub
    End Class

    Public Class Margins
        Public Property Left As Integer
        Public Property Right As Integer
        Public Property Top As Integer
        Public Property Bottom As Integer
    End Class

    Public Class FillStyle
        Public Property FillMode As FillMode
    End Class

    Public Class Legend
        Inherits ChartElement
        Private m_visibility As DefaultBoolean = DefaultBoolean.Default
        Public Property AlignmentHorizontal As LegendAlignmentHorizontal
        Public Property DXFont As DevExpress.Drawing.DXFont
        Public Property EnableAntialiasing As DefaultBoolean = DefaultBoolean.Default
        Public ReadOnly Property FillStyle As New FillStyle
        Public ReadOnly Property Margins As New Margins
        Public Property MarkerSize As Size = New Size(15, 11)
        Public Property TextOffset As Integer

        Public Property Visibility As DefaultBoolean
            Get
                Return m_visibility
            End Get
            Set(value As DefaultBoolean)
                m_visibility = value
                Changed()
            End Set
        End Property
    End Class

    Public Class ConstantLineMovedEventArgs
        Inherits EventArgs
        Public Sub New(line As ConstantLine)
            ConstantLine = line
        End Sub
        Public ReadOnly Property ConstantLine As ConstantLine
    End Class

    Public Class ChartZoomEventArgs
        Inherits EventArgs
        Public Sub New(newX As RangeInfo, newY As RangeInfo)
            NewXRange = newX
            NewYRange = newY
        End Sub
        Public ReadOnly Property NewXRange As RangeInfo
        Public ReadOnly Property NewYRange As RangeInfo
    End Class

    Public Class ChartScrollEventArgs
        Inherits ChartZoomEventArgs
        Public Sub New(newX As RangeInfo, newY As RangeInfo)
            MyBase.New(newX, newY)
        End Sub
    End Class

    ''' <summary>The chart: draws its XY diagram, series, constant lines and legend.</summary>
    Public Class ChartControl
        Inherits Control
        Implements ISupportInitialize
        Private Shared ReadOnly Palette As Color() = {Color.FromArgb(91, 155, 213), Color.FromArgb(237, 125, 49), Color.FromArgb(112, 173, 71),
            Color.FromArgb(255, 192, 0), Color.FromArgb(68, 114, 196), Color.FromArgb(165, 165, 165), Color.FromArgb(158, 72, 14), Color.FromArgb(99, 99, 99)}
        Private m_diagram As Diagram
        Private m_plot As Rectangle
        Private m_dragLine As ConstantLine
        Private m_panFrom As Point
        Private m_panning As Boolean
        Private m_redrawPosted As Boolean

        Public Event ConstantLineMoved(sender As Object, e As ConstantLineMovedEventArgs)
        Public Event Zoom(sender As Object, e As ChartZoomEventArgs)
        Public Event Scroll(sender As Object, e As ChartScrollEventArgs)

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.ResizeRedraw Or ControlStyles.Selectable, True)
            BackColor = Color.White
            Series.Chart = Me
            Legend.Chart = Me
            Diagram = New XYDiagram
        End Sub

        Public ReadOnly Property Series As New SeriesCollection
        Public ReadOnly Property Legend As New Legend
        ''' <summary>
        ''' No crosshair is drawn and these options are never read, while DevExpress shows a
        ''' crosshair over an XY diagram by default.
        ''' </summary>
        Public ReadOnly Property CrosshairOptions As New CrosshairOptions

        Public Property SeriesSerializable As Series()
            Get
                Return Series.ToArray()
            End Get
            Set(value As Series())
                Series.Clear()
                Series.AddRange(value)
            End Set
        End Property

        Public Property Diagram As Diagram
            Get
                Return m_diagram
            End Get
            Set(value As Diagram)
                m_diagram = value
                If value IsNot Nothing Then
                    value.Chart = Me
                    Dim xy = TryCast(value, XYDiagram2D)
                    If xy IsNot Nothing Then
                        For Each l In xy.AxisX.ConstantLines
                            l.Chart = Me
                        Next
                    End If
                End If
                Redraw()
            End Set
        End Property

        Private ReadOnly Property XY As XYDiagram2D
            Get
                Return TryCast(m_diagram, XYDiagram2D)
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Redraw()
        End Sub

        ''' <summary>Asks for a repaint; callable from any thread.</summary>
        Friend Sub Redraw()
            If Not IsHandleCreated OrElse IsDisposed Then Return
            If InvokeRequired Then
                If m_redrawPosted Then Return
                m_redrawPosted = True
                Try
                    BeginInvoke(New MethodInvoker(Sub()
                                                      m_redrawPosted = False
                                                      Invalidate()
                                                  End Sub))
                Catch ex As InvalidOperationException
                    m_redrawPosted = False
                End Try
            Else
                Invalidate()
            End If
        End Sub

        Public Sub ExportToImage(stream As IO.Stream, format As Imaging.ImageFormat)
            Using bmp = RenderBitmap()
                bmp.Save(stream, format)
            End Using
        End Sub

        Public Sub ExportToImage(fileName As String, format As Imaging.ImageFormat)
            Using bmp = RenderBitmap()
                bmp.Save(fileName, format)
            End Using
        End Sub

        Private Function RenderBitmap() As Bitmap
            Dim bmp As New Bitmap(Math.Max(Width, 100), Math.Max(Height, 100))
            Using g = Graphics.FromImage(bmp)
                Render(g, New Rectangle(0, 0, bmp.Width, bmp.Height))
            End Using
            Return bmp
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Render(e.Graphics, ClientRectangle)
        End Sub

        ' ---- drawing ----

        Private Function SeriesColor(s As Series, index As Integer) As Color
            If s.View IsNot Nothing AndAlso Not s.View.Color.IsEmpty Then Return s.View.Color
            Return Palette(index Mod Palette.Length)
        End Function

        Private Shared Function ToDash(d As DashStyle) As Drawing2D.DashStyle
            Select Case d
                Case DashStyle.Dash : Return Drawing2D.DashStyle.Dash
                Case DashStyle.DashDot : Return Drawing2D.DashStyle.DashDot
                Case Else : Return Drawing2D.DashStyle.Solid
            End Select
        End Function

        ''' <summary>About six round steps between min and max.</summary>
        Private Shared Function Ticks(min As Double, max As Double) As List(Of Double)
            Dim list As New List(Of Double)
            Dim span = max - min
            If Not (span > 0) OrElse Double.IsInfinity(span) Then Return list
            Dim raw = span / 6
            Dim mag = Math.Pow(10, Math.Floor(Math.Log10(raw)))
            Dim f = raw / mag
            Dim stepV = If(f < 1.5, 1, If(f < 3, 2, If(f < 7, 5, 10))) * mag
            Dim v = Math.Ceiling(min / stepV) * stepV
            While v <= max + stepV * 0.000001 AndAlso list.Count < 50
                list.Add(If(Math.Abs(v) < stepV * 0.000001, 0, v))
                v += stepV
            End While
            Return list
        End Function

        Private Shared Function Clamp(v As Double) As Single
            If Double.IsNaN(v) Then Return 0
            Return CSng(Math.Max(-100000.0, Math.Min(100000.0, v)))
        End Function

        Private Function XRange() As (Min As Double, Max As Double)
            Return XY.AxisX.VisualRange.Current
        End Function

        Private Function YRange() As (Min As Double, Max As Double)
            Return XY.AxisY.VisualRange.Current
        End Function

        Private Function MapX(v As Double, r As (Min As Double, Max As Double)) As Single
            Return Clamp(m_plot.Left + (v - r.Min) / (r.Max - r.Min) * m_plot.Width)
        End Function

        Private Function MapY(v As Double, r As (Min As Double, Max As Double)) As Single
            Return Clamp(m_plot.Bottom - (v - r.Min) / (r.Max - r.Min) * m_plot.Height)
        End Function

        Private Sub Render(g As Graphics, area As Rectangle)
            g.Clear(BackColor)
            Dim xyd = XY
            If xyd Is Nothing Then Return
            g.SmoothingMode = SmoothingMode.AntiAlias
            Dim font = If(Legend.DXFont IsNot Nothing, Legend.DXFont.ToFont(), Me.Font)
            Dim all = Series.ToArray()
            Dim shown = all.Where(Function(s) s.Visible).ToList()
            Dim showLegend = Legend.Visibility <> DefaultBoolean.False AndAlso shown.Count > 0
            Dim legendW = 0
            If showLegend Then
                For Each s In shown
                    legendW = Math.Max(legendW, CInt(g.MeasureString(If(s.Name, ""), font).Width))
                Next
                legendW += Legend.MarkerSize.Width + 20
            End If
            ' Only the X axis title is drawn; a visible AxisY title is not, unlike DevExpress.
            Dim xTitle = xyd.AxisX.Title
            Dim hasXTitle = xTitle.Visibility <> DefaultBoolean.False AndAlso Not String.IsNullOrEmpty(xTitle.Text)
            Dim titleFont = If(xTitle.DXFont IsNot Nothing, xTitle.DXFont.ToFont(), Me.Font)
            Dim bottom = 24 + If(hasXTitle, CInt(g.MeasureString("Ag", titleFont).Height) + 4, 0)
            m_plot = Rectangle.FromLTRB(area.Left + 64, area.Top + 10, area.Right - 12 - legendW, area.Bottom - bottom)
            If m_plot.Width < 10 OrElse m_plot.Height < 10 Then Return
            Dim rx = XRange(), ry = YRange()

            ' grid and axis labels
            Using gridPenX As New Pen(xyd.AxisX.GridLines.Color) With {.DashStyle = ToDash(xyd.AxisX.GridLines.LineStyle.DashStyle)},
                  gridPenY As New Pen(xyd.AxisY.GridLines.Color) With {.DashStyle = ToDash(xyd.AxisY.GridLines.LineStyle.DashStyle)}
                For Each t In Ticks(rx.Min, rx.Max)
                    Dim x = MapX(t, rx)
                    If xyd.AxisX.GridLines.Visible Then g.DrawLine(gridPenX, x, m_plot.Top, x, m_plot.Bottom)
                    g.DrawLine(Pens.Gray, x, m_plot.Bottom, x, m_plot.Bottom + 4)
                    Dim txt = t.ToString("G5", CultureInfo.CurrentCulture)
                    Dim sz = g.MeasureString(txt, Me.Font)
                    g.DrawString(txt, Me.Font, Brushes.DimGray, x - sz.Width / 2, m_plot.Bottom + 5)
                Next
                For Each t In Ticks(ry.Min, ry.Max)
                    Dim y = MapY(t, ry)
                    If xyd.AxisY.GridLines.Visible Then g.DrawLine(gridPenY, m_plot.Left, y, m_plot.Right, y)
                    g.DrawLine(Pens.Gray, m_plot.Left - 4, y, m_plot.Left, y)
                    Dim txt = t.ToString("G5", CultureInfo.CurrentCulture)
                    Dim sz = g.MeasureString(txt, Me.Font)
                    g.DrawString(txt, Me.Font, Brushes.DimGray, m_plot.Left - 6 - sz.Width, y - sz.Height / 2)
                Next
            End Using
            g.DrawRectangle(Pens.Gray, m_plot)
            If hasXTitle Then
                Dim sz = g.MeasureString(xTitle.Text, titleFont)
                g.DrawString(xTitle.Text, titleFont, Brushes.DimGray, m_plot.Left + (m_plot.Width - sz.Width) / 2, m_plot.Bottom + 22)
            End If

            ' series
            Dim clip = g.Clip
            g.SetClip(m_plot)
            For i = 0 To all.Length - 1
                Dim s = all(i)
                If Not s.Visible Then Continue For
                Dim pts = s.Points.Snapshot()
                Dim col = SeriesColor(s, i)
                If pts.Length > 1 Then
                    Dim ps(pts.Length - 1) As PointF
                    For j = 0 To pts.Length - 1
                        ps(j) = New PointF(MapX(pts(j).NumericalArgument, rx), MapY(pts(j).Values(0), ry))
                    Next
                    Using pen As New Pen(col, 2)
                        ' Every view, spline included, is drawn as straight segments between
                        ' points, so LineTensionPercent has no effect, while DevExpress draws a
                        ' spline view as a smooth curve.
                        g.DrawLines(pen, ps)
                    End Using
                ElseIf pts.Length = 1 Then
                    Using b As New SolidBrush(col)
                        g.FillEllipse(b, MapX(pts(0).NumericalArgument, rx) - 3, MapY(pts(0).Values(0), ry) - 3, 6, 6)
                    End Using
                End If
                If s.LabelsVisibility = DefaultBoolean.True Then
                    Using b As New SolidBrush(col)
                        For Each p In pts
                            Dim x = MapX(p.NumericalArgument, rx), y = MapY(p.Values(0), ry)
                            g.FillEllipse(b, x - 2, y - 2, 4, 4)
                            g.DrawString(p.Values(0).ToString("G4", CultureInfo.CurrentCulture), Me.Font, b, x + 2, y - 14)
                        Next
                    End Using
                End If
            Next

            ' constant lines
            For Each l In xyd.AxisX.ConstantLines
                If Not l.Visible Then Continue For
                Dim x = MapX(l.Value, rx)
                Using pen As New Pen(If(l.Color.IsEmpty, Color.Red, l.Color), Math.Max(1, l.LineStyle.Thickness))
                    pen.DashStyle = ToDash(l.LineStyle.DashStyle)
                    g.DrawLine(pen, x, m_plot.Top, x, m_plot.Bottom)
                End Using
                ' The label is the line's Name, not Title.Text, which DevExpress draws as the
                ' constant line's title.
                If l.Title.Visible Then g.DrawString(l.Name, Me.Font, Brushes.Black, x + 3, m_plot.Top + 2)
            Next
            g.Clip = clip

            ' legend
            If showLegend Then
                Dim lx = m_plot.Right + 8, ly = m_plot.Top
                Dim lh = CInt(g.MeasureString("Ag", font).Height) + 2
                g.DrawRectangle(Pens.LightGray, lx, ly, legendW, lh * shown.Count + 4)
                For i = 0 To all.Length - 1
                    If Not all(i).Visible Then Continue For
                    Using b As New SolidBrush(SeriesColor(all(i), i))
                        g.FillRectangle(b, lx + 4, ly + 3 + (lh - Legend.MarkerSize.Height) \ 2, Legend.MarkerSize.Width, Legend.MarkerSize.Height)
                    End Using
                    g.DrawString(all(i).Name, font, Brushes.Black, lx + 8 + Legend.MarkerSize.Width, ly + 3)
                    ly += lh
                Next
            End If
        End Sub

        ' ---- mouse: drag a constant line, scroll, zoom ----

        Private Function LineAt(x As Integer) As ConstantLine
            Dim xyd = XY
            If xyd Is Nothing OrElse Not m_plot.Contains(New Point(x, m_plot.Top + 1)) Then Return Nothing
            Dim rx = XRange()
            For Each l In xyd.AxisX.ConstantLines
                If l.Visible AndAlso l.RuntimeMoving AndAlso Math.Abs(MapX(l.Value, rx) - x) <= 5 Then Return l
            Next
            Return Nothing
        End Function

        Private Function ValueAtX(x As Integer) As Double
            Dim rx = XRange()
            Return rx.Min + (x - m_plot.Left) / CDbl(m_plot.Width) * (rx.Max - rx.Min)
        End Function

        ''' <summary>The wheel goes to the focused control, so the chart takes the focus of its active form under the mouse.</summary>
        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            MyBase.OnMouseEnter(e)
            Dim f = FindForm()
            If Not Focused AndAlso f IsNot Nothing AndAlso f.ContainsFocus Then Focus()
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Focus()
            If e.Button <> MouseButtons.Left OrElse Not m_plot.Contains(e.Location) Then Return
            m_dragLine = LineAt(e.X)
            If m_dragLine Is Nothing AndAlso XY IsNot Nothing AndAlso (XY.EnableAxisXScrolling OrElse XY.EnableAxisYScrolling) Then
                m_panning = True
                m_panFrom = e.Location
            End If
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If m_dragLine IsNot Nothing Then
                Dim w = XY.AxisX.WholeRange.Current
                m_dragLine.AxisValue = Math.Max(w.Min, Math.Min(w.Max, ValueAtX(e.X)))
            ElseIf m_panning Then
                Dim rx = XRange(), ry = YRange()
                Dim dx = (e.X - m_panFrom.X) / CDbl(m_plot.Width) * (rx.Max - rx.Min)
                Dim dy = (e.Y - m_panFrom.Y) / CDbl(m_plot.Height) * (ry.Max - ry.Min)
                m_panFrom = e.Location
                If XY.EnableAxisXScrolling Then XY.AxisX.VisualRange.SetMinMaxValues(rx.Min - dx, rx.Max - dx)
                If XY.EnableAxisYScrolling Then XY.AxisY.VisualRange.SetMinMaxValues(ry.Min + dy, ry.Max + dy)
                Dim nx = XRange(), ny = YRange()
                RaiseEvent Scroll(Me, New ChartScrollEventArgs(New RangeInfo(nx.Min, nx.Max), New RangeInfo(ny.Min, ny.Max)))
            Else
                Cursor = If(LineAt(e.X) IsNot Nothing, Cursors.VSplit, Cursors.Default)
            End If
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            Dim moved = m_dragLine
            m_dragLine = Nothing
            m_panning = False
            If moved IsNot Nothing Then RaiseEvent ConstantLineMoved(Me, New ConstantLineMovedEventArgs(moved))
        End Sub

        Protected Overrides Sub OnMouseWheel(e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            Dim xyd = XY
            If xyd Is Nothing OrElse Not m_plot.Contains(e.Location) Then Return
            If Not xyd.EnableAxisXZooming AndAlso Not xyd.EnableAxisYZooming Then Return
            Dim f = If(e.Delta > 0, 0.8, 1.25)
            Dim rx = XRange(), ry = YRange()
            If xyd.EnableAxisXZooming Then
                Dim cx = ValueAtX(e.X)
                xyd.AxisX.VisualRange.SetMinMaxValues(cx - (cx - rx.Min) * f, cx + (rx.Max - cx) * f)
            End If
            If xyd.EnableAxisYZooming Then
                Dim cy = ry.Min + (m_plot.Bottom - e.Y) / CDbl(m_plot.Height) * (ry.Max - ry.Min)
                xyd.AxisY.VisualRange.SetMinMaxValues(cy - (cy - ry.Min) * f, cy + (ry.Max - cy) * f)
            End If
            Dim nx = XRange(), ny = YRange()
            RaiseEvent Zoom(Me, New ChartZoomEventArgs(New RangeInfo(nx.Min, nx.Max), New RangeInfo(ny.Min, ny.Max)))
        End Sub
    End Class

End Namespace
