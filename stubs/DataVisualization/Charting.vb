' Stands in for System.Windows.Forms.DataVisualization (the .NET Framework chart control), whose Mono build
' is not implemented (adding a chart area or a series throws NotImplementedException). Only what TelneLio
' calls: a Chart with named chart areas (axes with range and title, cursors), series of X/Y points drawn
' as lines, and legends. Axis limits left at NaN follow the points.
Imports System.Collections.ObjectModel

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Point = 0
        FastPoint = 1
        Line = 3
        Spline = 4
        FastLine = 6
    End Enum

    ''' <summary>A collection that also finds its items by name.</summary>
    Public Class NamedCollection(Of T As ChartElement)
        Inherits Collection(Of T)

        Friend Owner As Chart

        Default Public Overloads ReadOnly Property Item(name As String) As T
            Get
                For Each element As T In Me
                    If element.Name = name Then Return element
                Next
                Throw New ArgumentException("No chart element named '" & name & "'.")
            End Get
        End Property

        ''' <summary>
        ''' A name already in the collection is not checked here, unlike the .NET chart control,
        ''' which throws ArgumentException when a second element with the same name is added.
        ''' </summary>
        Protected Overrides Sub InsertItem(index As Integer, item As T)
            item.Owner = Owner
            MyBase.InsertItem(index, item)
            If Owner IsNot Nothing Then Owner.Invalidate()
        End Sub
    End Class

    Public Class ChartElement
        Public Property Name As String
        Friend Owner As Chart
    End Class

    Public Class Axis
        Public Property Minimum As Double = Double.NaN
        Public Property Maximum As Double = Double.NaN
        Public Property Title As String = ""
    End Class

    Public Class Cursor
        Public Property IsUserEnabled As Boolean
        Public Property IsUserSelectionEnabled As Boolean
    End Class

    Public Class ChartArea
        Inherits ChartElement
        Public Property AxisX As New Axis()
        Public Property AxisY As New Axis()
        Public Property CursorX As New Cursor()
        Public Property CursorY As New Cursor()
        Public Sub New()
        End Sub
        Public Sub New(name As String)
            Me.Name = name
        End Sub
    End Class

    Public Class Legend
        Inherits ChartElement
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double()
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Friend Series As Series

        Public Function AddXY(xValue As Double, yValue As Double) As Integer
            Add(New DataPoint With {.XValue = xValue, .YValues = {yValue}})
            Return Count - 1
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As DataPoint)
            MyBase.InsertItem(index, item)
            Series.Changed()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            Series.Changed()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Series.Changed()
        End Sub
    End Class

    Public Class Series
        Inherits ChartElement
        Public Property ChartArea As String = ""
        Public Property ChartType As SeriesChartType = SeriesChartType.Line
        Public Property Legend As String = ""
        Public Property Enabled As Boolean = True
        Public Property Color As Color = Color.Empty
        Public Property IsValueShownAsLabel As Boolean
        Public Property IsXValueIndexed As Boolean
        Public ReadOnly Property Points As New DataPointCollection With {.Series = Me}
        Public Sub New()
        End Sub
        Public Sub New(name As String)
            Me.Name = name
        End Sub
        Friend Sub Changed()
            If Owner IsNot Nothing AndAlso Owner.IsHandleCreated Then Owner.BeginInvoke(New MethodInvoker(AddressOf Owner.Invalidate))
        End Sub
    End Class

    ''' <summary>Draws the first chart area: a frame with the axis limits, the series as lines, and the legend.</summary>
    Public Class Chart
        Inherits Control

        Public ReadOnly Property ChartAreas As New NamedCollection(Of ChartArea) With {.Owner = Me}
        Public ReadOnly Property Series As New NamedCollection(Of Series) With {.Owner = Me}
        Public ReadOnly Property Legends As New NamedCollection(Of Legend) With {.Owner = Me}

        Public Sub New()
            DoubleBuffered = True
            BackColor = Color.White
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If ChartAreas.Count = 0 Then Return
            ' Only the first chart area is drawn, and every series goes into it whatever its
            ' ChartArea names, while the .NET chart control draws each area and puts each series
            ' in its own.
            Dim area As ChartArea = ChartAreas(0)
            Dim g As Graphics = e.Graphics
            Dim plot As New Rectangle(50, 20, Width - 60, Height - 50)
            If plot.Width < 10 Or plot.Height < 10 Then Return
            Dim shown = Series.Where(Function(s) s.Enabled And s.Points.Count > 0).ToList()
            Dim xs = shown.SelectMany(Function(s) s.Points).Select(Function(p) p.XValue).ToList()
            Dim ys = shown.SelectMany(Function(s) s.Points).Select(Function(p) p.YValues(0)).ToList()
            Dim x0 As Double = If(Double.IsNaN(area.AxisX.Minimum), If(xs.Count > 0, xs.Min(), 0), area.AxisX.Minimum)
            Dim x1 As Double = If(Double.IsNaN(area.AxisX.Maximum), If(xs.Count > 0, xs.Max(), 1), area.AxisX.Maximum)
            Dim y0 As Double = If(Double.IsNaN(area.AxisY.Minimum), If(ys.Count > 0, ys.Min(), 0), area.AxisY.Minimum)
            Dim y1 As Double = If(Double.IsNaN(area.AxisY.Maximum), If(ys.Count > 0, ys.Max(), 1), area.AxisY.Maximum)
            If x1 <= x0 Then x1 = x0 + 1
            If y1 <= y0 Then y1 = y0 + 1
            g.DrawRectangle(Pens.Gray, plot)
            g.DrawString(y1.ToString("G4"), Font, Brushes.Black, 2, plot.Top)
            g.DrawString(y0.ToString("G4"), Font, Brushes.Black, 2, plot.Bottom - Font.Height)
            g.DrawString(x0.ToString("G4"), Font, Brushes.Black, plot.Left, plot.Bottom + 2)
            g.DrawString(x1.ToString("G4"), Font, Brushes.Black, plot.Right - 40, plot.Bottom + 2)
            g.DrawString(area.AxisX.Title, Font, Brushes.Black, plot.Left + plot.Width \ 2 - 40, plot.Bottom + 2)
            Dim palette As Color() = {Color.SteelBlue, Color.DarkOrange, Color.SeaGreen, Color.Purple}
            Dim legendX As Integer = plot.Left
            For i As Integer = 0 To Series.Count - 1
                Dim s As Series = Series(i)
                If Not s.Enabled Then Continue For
                Dim color As Color = If(s.Color.IsEmpty, palette(i Mod palette.Length), s.Color)
                Using pen As New Pen(color)
                    Dim last As PointF = PointF.Empty
                    g.SetClip(plot)
                    ' Points are always joined by lines, whatever ChartType is, where the .NET
                    ' control draws Point and FastPoint series as markers.
                    For k As Integer = 0 To s.Points.Count - 1
                        Dim p As DataPoint = s.Points(k)
                        Dim pt As New PointF(CSng(plot.Left + (p.XValue - x0) / (x1 - x0) * plot.Width), CSng(plot.Bottom - (p.YValues(0) - y0) / (y1 - y0) * plot.Height))
                        If k > 0 Then g.DrawLine(pen, last, pt)
                        If s.IsValueShownAsLabel Then g.DrawString(p.YValues(0).ToString("G4"), Font, Brushes.Black, pt)
                        last = pt
                    Next
                    g.ResetClip()
                    ' An entry is drawn for each enabled series even with Legends empty, unlike
                    ' the .NET control, which shows entries only in a legend that exists.
                    g.DrawLine(pen, legendX, 10, legendX + 15, 10)
                End Using
                g.DrawString(s.Name, Font, Brushes.Black, legendX + 18, 3)
                legendX += 30 + CInt(g.MeasureString(s.Name, Font).Width)
            Next
        End Sub
    End Class

End Namespace
