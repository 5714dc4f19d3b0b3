' Plain stand-in for DevExpress for this project: the XtraGauges types the programs use (GaugeControl, circular and
' linear gauges with their scales, ranges, needles, range bars, levels, labels and background layers), written on
' WinForms from the programs' callers. A circular gauge is drawn in a 250 x 250 model square, a linear one in 125 x 250,
' fitted into the gauge's Bounds: the scale with its ticks and numbers, the coloured ranges, the needle or bar at Value,
' the label text, and the value as a number when the gauge has no label.
Imports System.ComponentModel
Imports System.Globalization
Imports DevExpress.XtraGauges.Core.Base
Imports DevExpress.XtraGauges.Core.Drawing
Imports DevExpress.XtraGauges.Core.Model

Namespace DevExpress.XtraGauges.Base
    Public Interface IGauge
    End Interface
End Namespace

Namespace DevExpress.XtraGauges.Core.Base

    Public Structure PointF2D
        Public Sub New(x As Single, y As Single)
            Me.X = x
            Me.Y = y
        End Sub
        Public Property X As Single
        Public Property Y As Single
    End Structure

    Public Enum TargetElement
        None
        Scale
    End Enum

End Namespace

Namespace DevExpress.XtraGauges.Core.Drawing

    Public Class BrushObject
        Friend Color As Color = Color.Empty

        ''' <summary>Reads a colour written as a name or #RRGGBB.</summary>
        Friend Shared Function ParseColor(text As String) As Color
            text = text.Trim()
            Try
                If text.StartsWith("#") Then
                    Return Color.FromArgb(255, Color.FromArgb(Integer.Parse(text.Substring(1), NumberStyles.HexNumber)))
                End If
                Dim c = Color.FromName(text)
                If c.IsKnownColor Then Return c
            Catch ex As FormatException
            End Try
            Return Color.Empty
        End Function
    End Class

    ''' <summary>A solid colour written as "Color:White" or "Color:#484E5A".</summary>
    Public Class SolidBrushObject
        Inherits BrushObject
        Public Sub New(text As String)
            Dim i = text.IndexOf(":"c)
            Color = ParseColor(If(i >= 0, text.Substring(i + 1), text))
        End Sub
    End Class

    ''' <summary>A colour style written as "Colors[Style1:#C00000;Style2:Maroon]"; Style1 is the colour drawn.</summary>
    Public Class StyleShader
        Friend Color As Color = Color.Empty
        Public Sub New(text As String)
            Dim i = text.IndexOf("Style1:", StringComparison.Ordinal)
            If i >= 0 Then
                Dim rest = text.Substring(i + 7)
                Dim j = rest.IndexOfAny(New Char() {";"c, "]"c})
                Color = BrushObject.ParseColor(If(j >= 0, rest.Substring(0, j), rest))
            End If
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGauges.Core.Model

    Public Enum BackgroundLayerShapeType
        CircularFull
        Style8 = 8
    End Enum

    Public Enum TickmarkShapeType
        Style8 = 8
        Style9 = 9
        Style17 = 17
        Style18 = 18
        Style19 = 19
        Style20 = 20
        Rectangular_9 = 109
        Rectangular_10 = 110
    End Enum

    Public Enum LabelOrientation
        TopInside
        ParallelInverted
    End Enum

    Public Enum NeedleShapeType
        Style11 = 11
        CircularFull_6 = 106
    End Enum

    Public Enum SpindleCapShapeType
        CircularFull_3 = 103
    End Enum

    Public Enum LevelShapeSetType
        [Default]
    End Enum

    Public Interface IRange
    End Interface

    Public Class RangeAppearance
        Public Property ContentBrush As BrushObject
    End Class

    ''' <summary>A coloured band of a scale from StartValue to EndValue.</summary>
    Public Class ScaleRange
        Implements IRange
        Public Property Name As String
        Public Property StartValue As Single
        Public Property EndValue As Single
        Public Property StartThickness As Single = 5
        Public Property EndThickness As Single = 5
        Public Property ShapeOffset As Single
        Public ReadOnly Property AppearanceRange As New RangeAppearance
    End Class

    Public Class ArcScaleRange
        Inherits ScaleRange
    End Class

    Public Class LinearScaleRange
        Inherits ScaleRange
    End Class

    Public Class TickmarkAppearance
        Public Property BorderBrush As BrushObject
        Public Property ContentBrush As BrushObject
    End Class

    Public Class TickmarkTextAppearance
        Public Property DXFont As DevExpress.Drawing.DXFont
        Public Property TextBrush As BrushObject
    End Class

    Public Class Tickmark
        Public Property FormatString As String = "{0}"
        Public Property ShapeOffset As Single
        Public Property ShapeType As TickmarkShapeType
        Public Property TextOffset As Single
        Public Property TextOrientation As LabelOrientation
    End Class

    Public Class TextAppearance
        Public Property DXFont As DevExpress.Drawing.DXFont
    End Class

End Namespace

Namespace DevExpress.XtraGauges.Win

    Public Class ColorScheme
        Public Property TargetElements As TargetElement
    End Class

    Public Class GaugeCollection
        Inherits List(Of DevExpress.XtraGauges.Base.IGauge)
        Friend Owner As GaugeControl
        Public Overloads Sub AddRange(gauges As DevExpress.XtraGauges.Base.IGauge())
            MyBase.AddRange(gauges)
            For Each g In gauges
                Dim b = TryCast(g, DevExpress.XtraGauges.Win.Base.GaugeBase)
                If b IsNot Nothing Then b.Control = Owner
            Next
            Owner.Redraw()
        End Sub
    End Class

    ''' <summary>The control that draws its gauges.</summary>
    Public Class GaugeControl
        Inherits Control
        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            Gauges.Owner = Me
        End Sub

        Public ReadOnly Property Gauges As New GaugeCollection
        ''' <summary>
        ''' Nothing in this stub reads the colour scheme, so setting TargetElements recolours
        ''' nothing, whereas in DevExpress the scheme's colour is applied to the targeted gauge
        ''' elements.
        ''' </summary>
        Public ReadOnly Property ColorScheme As New ColorScheme
        ''' <summary>
        ''' Stored but never read here, so the control paints no border whatever the setting, unlike
        ''' DevExpress, where BorderStyle changes the border drawn around the control.
        ''' </summary>
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles

        Friend Sub Redraw()
            If Not IsHandleCreated OrElse IsDisposed Then Return
            If InvokeRequired Then
                BeginInvoke(New MethodInvoker(AddressOf Invalidate))
            Else
                Invalidate()
            End If
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            For Each g In Gauges
                Dim b = TryCast(g, DevExpress.XtraGauges.Win.Base.GaugeBase)
                If b IsNot Nothing Then b.Draw(e.Graphics, ClientRectangle)
            Next
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGauges.Win.Base

    ''' <summary>Part of a gauge; a change redraws the gauge's control.</summary>
    Public Class GaugeElement
        Implements ISupportInitialize
        Friend Gauge As GaugeBase
        Public Property Name As String
        ''' <summary>
        ''' Ignored in this stub: each gauge paints its elements in the fixed order written in its
        ''' Draw method, whereas in DevExpress ZOrder decides which element is painted over which.
        ''' </summary>
        Public Property ZOrder As Integer
        Friend Sub Changed()
            If Gauge IsNot Nothing AndAlso Gauge.Control IsNot Nothing Then Gauge.Control.Redraw()
        End Sub
        ''' <summary>
        ''' Both bodies are empty here, so changes made between them are not held back, while
        ''' DevExpress defers element updates until EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ElementCollection(Of T As GaugeElement)
        Inherits List(Of T)
        Friend Gauge As GaugeBase
        ''' <summary>
        ''' Only this overload sets Gauge; items added with the inherited Add or Insert stay
        ''' unattached, so their later changes redraw nothing, unlike DevExpress, whose collections
        ''' attach an element on any addition.
        ''' </summary>
        Public Overloads Sub AddRange(items As T())
            MyBase.AddRange(items)
            For Each it In items
                it.Gauge = Gauge
            Next
        End Sub
    End Class

    ''' <summary>Text on a gauge, drawn at its centre.</summary>
    Public Class LabelComponent
        Inherits GaugeElement
        Private m_text As String = ""
        Public ReadOnly Property AppearanceText As New TextAppearance
        Public Property Shader As StyleShader
        ''' <summary>
        ''' Never read when drawing: every label is centred on a point chosen by the gauge, whereas
        ''' in DevExpress Size gives the label's own box.
        ''' </summary>
        Public Property Size As SizeF

        Public Property Text As String
            Get
                Return m_text
            End Get
            Set(value As String)
                m_text = value
                Changed()
            End Set
        End Property
    End Class

    Public Class OptionsToolTip
        ''' <summary>
        ''' Never read, and this stub shows no tooltips at all, unlike DevExpress, which shows a
        ''' tooltip whose title is built from this format.
        ''' </summary>
        Public Property TooltipTitleFormat As String
    End Class

    Public Class GaugeBase
        Implements DevExpress.XtraGauges.Base.IGauge, ISupportInitialize
        Friend Control As DevExpress.XtraGauges.Win.GaugeControl
        Public Property Name As String
        Public Property Bounds As Rectangle
        Public ReadOnly Property Labels As New ElementCollection(Of LabelComponent) With {.Gauge = Me}
        Public ReadOnly Property OptionsToolTip As New OptionsToolTip

        Friend Overridable Sub Draw(g As Graphics, client As Rectangle)
        End Sub

        ''' <summary>Maps the model area (w x h) into Bounds, keeping its proportions.</summary>
        Friend Sub Fit(g As Graphics, client As Rectangle, w As Single, h As Single)
            Dim r = If(Bounds.Width > 0 AndAlso Bounds.Height > 0, Bounds, client)
            Dim s = Math.Min(r.Width / w, r.Height / h)
            g.TranslateTransform(r.Left + (r.Width - w * s) / 2, r.Top + (r.Height - h * s) / 2)
            g.ScaleTransform(s, s)
        End Sub

        Friend Shared Function ValueText(v As Single) As String
            Return v.ToString("0.##", CultureInfo.CurrentCulture)
        End Function

        Friend Shared Function TickText(format As String, v As Single) As String
            Try
                Return String.Format(CultureInfo.CurrentCulture, If(format, "{0}"), v)
            Catch ex As FormatException
                Return ValueText(v)
            End Try
        End Function

        Friend Sub DrawLabels(g As Graphics, center As PointF, fallback As String)
            If Labels.Count = 0 Then
                Using f As New Font(SystemFonts.DefaultFont.FontFamily, 14)
                    Dim sz = g.MeasureString(fallback, f)
                    g.DrawString(fallback, f, Brushes.Black, center.X - sz.Width / 2, center.Y - sz.Height / 2)
                End Using
                Return
            End If
            For Each l In Labels
                Using f = If(l.AppearanceText.DXFont IsNot Nothing, l.AppearanceText.DXFont.ToFont(), New Font(SystemFonts.DefaultFont.FontFamily, 14))
                    Dim col = If(l.Shader IsNot Nothing AndAlso Not l.Shader.Color.IsEmpty, l.Shader.Color, Color.Black)
                    Using b As New SolidBrush(col)
                        Dim sz = g.MeasureString(l.Text, f)
                        g.DrawString(l.Text, f, b, center.X - sz.Width / 2, center.Y - sz.Height / 2)
                    End Using
                End Using
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>What the scales of both gauge kinds share: range, value, ticks and ranges.</summary>
    Public Class ScaleComponent
        Inherits GaugeElement
        Private m_value As Single
        Public Property MinValue As Single
        Public Property MaxValue As Single = 100
        Public Property MajorTickCount As Integer = 11
        Public Property MinorTickCount As Integer = 4
        Public ReadOnly Property MajorTickmark As New Tickmark
        Public ReadOnly Property MinorTickmark As New Tickmark
        Public ReadOnly Property AppearanceMajorTickmark As New TickmarkAppearance
        Public ReadOnly Property AppearanceMinorTickmark As New TickmarkAppearance
        Public ReadOnly Property AppearanceTickmarkText As New TickmarkTextAppearance
        Public ReadOnly Property Ranges As New RangeList

        Public Property Value As Single
            Get
                Return m_value
            End Get
            Set(value As Single)
                m_value = value
                Changed()
            End Set
        End Property

        ''' <summary>Value as a fraction of the scale, held to 0..1.</summary>
        Friend Function Fraction(v As Single) As Single
            If MaxValue = MinValue Then Return 0
            Return Math.Max(0, Math.Min(1, (v - MinValue) / (MaxValue - MinValue)))
        End Function

        Friend Function TextColor() As Color
            Dim b = AppearanceTickmarkText.TextBrush
            Return If(b IsNot Nothing AndAlso Not b.Color.IsEmpty, b.Color, Color.FromArgb(72, 78, 90))
        End Function

        Friend Function TextFont() As Font
            Return If(AppearanceTickmarkText.DXFont IsNot Nothing, AppearanceTickmarkText.DXFont.ToFont(), New Font("Tahoma", 8.5F))
        End Function
    End Class

    Public Class RangeList
        Inherits List(Of IRange)
        Public Overloads Sub AddRange(ranges As IRange())
            MyBase.AddRange(ranges)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGauges.Win.Gauges.Circular

    Public Class ArcScaleComponent
        Inherits DevExpress.XtraGauges.Win.Base.ScaleComponent
        Public Property Center As PointF2D = New PointF2D(125, 125)
        Public Property RadiusX As Single = 107
        Public Property RadiusY As Single = 107
        Public Property StartAngle As Single = -240
        Public Property EndAngle As Single = 60

        Friend Function Angle(v As Single) As Single
            Return StartAngle + Fraction(v) * (EndAngle - StartAngle)
        End Function

        Friend Function PointAt(angleDeg As Single, offset As Single) As PointF
            Dim a = angleDeg * Math.PI / 180
            Return New PointF(CSng(Center.X + (RadiusX + offset) * Math.Cos(a)), CSng(Center.Y + (RadiusY + offset) * Math.Sin(a)))
        End Function
    End Class

    Public Class ArcScaleBackgroundLayerComponent
        Inherits DevExpress.XtraGauges.Win.Base.GaugeElement
        Public Property ArcScale As ArcScaleComponent
        Public Property ScaleCenterPos As PointF2D = New PointF2D(0.5F, 0.5F)
        ''' <summary>
        ''' ShapeType is ignored here: every background is the same grey disc, while in DevExpress
        ''' the shape type picks one of its predefined painted styles.
        ''' </summary>
        Public Property ShapeType As BackgroundLayerShapeType
    End Class

    Public Class ArcScaleNeedleComponent
        Inherits DevExpress.XtraGauges.Win.Base.GaugeElement
        Public Property ArcScale As ArcScaleComponent
        Public Property StartOffset As Single
        Public Property EndOffset As Single
        ''' <summary>
        ''' Ignored like the other ShapeType values: the needle is always a 4-unit red line,
        ''' whatever style is chosen.
        ''' </summary>
        Public Property ShapeType As NeedleShapeType
    End Class

    Public Class ArcScaleRangeBarComponent
        Inherits DevExpress.XtraGauges.Win.Base.GaugeElement
        Public Property ArcScale As ArcScaleComponent
        Public Property RoundedCaps As Boolean
        Public Property Shader As StyleShader
        Public Property ShowBackground As Boolean
        Public Property StartOffset As Single
    End Class

    Public Class ArcScaleSpindleCapComponent
        Inherits DevExpress.XtraGauges.Win.Base.GaugeElement
        Public Property ArcScale As ArcScaleComponent
        Public Property ShapeType As SpindleCapShapeType
        Public Property Size As SizeF = New SizeF(25, 25)
    End Class

    Public Class CircularGauge
        Inherits DevExpress.XtraGauges.Win.Base.GaugeBase
        Public ReadOnly Property Scales As New DevExpress.XtraGauges.Win.Base.ElementCollection(Of ArcScaleComponent) With {.Gauge = Me}
        Public ReadOnly Property BackgroundLayers As New DevExpress.XtraGauges.Win.Base.ElementCollection(Of ArcScaleBackgroundLayerComponent) With {.Gauge = Me}
        Public ReadOnly Property Needles As New DevExpress.XtraGauges.Win.Base.ElementCollection(Of ArcScaleNeedleComponent) With {.Gauge = Me}
        Public ReadOnly Property RangeBars As New DevExpress.XtraGauges.Win.Base.ElementCollection(Of ArcScaleRangeBarComponent) With {.Gauge = Me}
        Public ReadOnly Property SpindleCaps As New DevExpress.XtraGauges.Win.Base.ElementCollection(Of ArcScaleSpindleCapComponent) With {.Gauge = Me}

        Private Shared Function Box(c As PointF2D, rx As Single, ry As Single) As RectangleF
            Return New RectangleF(c.X - rx, c.Y - ry, 2 * rx, 2 * ry)
        End Function

        Friend Overrides Sub Draw(g As Graphics, client As Rectangle)
            Dim state = g.Save()
            Fit(g, client, 250, 250)
            If BackgroundLayers.Count > 0 Then
                Using b As New SolidBrush(Color.FromArgb(236, 238, 242))
                    g.FillEllipse(b, 5, 5, 240, 240)
                End Using
                g.DrawEllipse(Pens.Silver, 5, 5, 240, 240)
            End If
            For Each sc In Scales
                Dim sweep = sc.EndAngle - sc.StartAngle
                For Each r In sc.Ranges.OfType(Of ScaleRange)()
                    Dim col = If(r.AppearanceRange.ContentBrush IsNot Nothing, r.AppearanceRange.ContentBrush.Color, Color.Silver)
                    Dim a0 = sc.Angle(r.StartValue), a1 = sc.Angle(r.EndValue)
                    Dim rad = r.ShapeOffset - r.StartThickness / 2
                    Using p As New Pen(col, Math.Max(1, r.StartThickness))
                        If a1 <> a0 Then g.DrawArc(p, Box(sc.Center, sc.RadiusX + rad, sc.RadiusY + rad), a0, a1 - a0)
                    End Using
                Next
                If sweep <> 0 Then g.DrawArc(Pens.Gray, Box(sc.Center, sc.RadiusX, sc.RadiusY), sc.StartAngle, sweep)
                If sc.MajorTickCount > 1 Then
                    Using f = sc.TextFont(), tb As New SolidBrush(sc.TextColor())
                        For i = 0 To sc.MajorTickCount - 1
                            Dim v = sc.MinValue + i * (sc.MaxValue - sc.MinValue) / (sc.MajorTickCount - 1)
                            Dim a = sc.Angle(v)
                            g.DrawLine(Pens.DimGray, sc.PointAt(a, 0), sc.PointAt(a, -10))
                            If i < sc.MajorTickCount - 1 Then
                                For m = 1 To sc.MinorTickCount
                                    Dim am = a + m * (sweep / (sc.MajorTickCount - 1)) / (sc.MinorTickCount + 1)
                                    g.DrawLine(Pens.Gray, sc.PointAt(am, 0), sc.PointAt(am, -5))
                                Next
                            End If
                            ' The last number is left out when the scale closes a full turn onto the first.
                            If i = sc.MajorTickCount - 1 AndAlso Math.Abs(sweep) >= 359 Then Continue For
                            Dim txt = TickText(sc.MajorTickmark.FormatString, v)
                            Dim sz = g.MeasureString(txt, f)
                            Dim pt = sc.PointAt(a, -18 - sz.Width / 3)
                            g.DrawString(txt, f, tb, pt.X - sz.Width / 2, pt.Y - sz.Height / 2)
                        Next
                    End Using
                End If
            Next
            For Each rb In RangeBars
                Dim sc = If(rb.ArcScale, Scales.FirstOrDefault())
                If sc Is Nothing Then Continue For
                Dim rad = Math.Max(4, sc.RadiusX - rb.StartOffset)
                Dim ring = sc.RadiusX - rad / 2
                Dim col = If(rb.Shader IsNot Nothing AndAlso Not rb.Shader.Color.IsEmpty, rb.Shader.Color, Color.FromArgb(192, 0, 0))
                If rb.ShowBackground Then
                    Using p As New Pen(Color.FromArgb(225, 225, 225), rad)
                        g.DrawArc(p, Box(sc.Center, ring, ring), sc.StartAngle, sc.EndAngle - sc.StartAngle)
                    End Using
                End If
                Dim a1 = sc.Angle(sc.Value)
                If a1 <> sc.StartAngle Then
                    Using p As New Pen(col, rad)
                        g.DrawArc(p, Box(sc.Center, ring, ring), sc.StartAngle, a1 - sc.StartAngle)
                    End Using
                End If
            Next
            For Each n In Needles
                Dim sc = If(n.ArcScale, Scales.FirstOrDefault())
                If sc Is Nothing Then Continue For
                Dim a = sc.Angle(sc.Value)
                Dim p0 = sc.PointAt(a, -sc.RadiusX - n.StartOffset)
                Dim p1 = sc.PointAt(a, n.EndOffset)
                Using p As New Pen(Color.FromArgb(192, 0, 0), 4) With {.EndCap = Drawing2D.LineCap.Triangle, .StartCap = Drawing2D.LineCap.Round}
                    g.DrawLine(p, p0, p1)
                End Using
            Next
            For Each c In SpindleCaps
                Dim sc = If(c.ArcScale, Scales.FirstOrDefault())
                If sc Is Nothing Then Continue For
                g.FillEllipse(Brushes.DimGray, sc.Center.X - c.Size.Width / 2, sc.Center.Y - c.Size.Height / 2, c.Size.Width, c.Size.Height)
            Next
            Dim first = Scales.FirstOrDefault()
            If first IsNot Nothing Then
                Dim c = New PointF(first.Center.X, first.Center.Y)
                If Labels.Count = 0 AndAlso (Needles.Count > 0 OrElse SpindleCaps.Count > 0) Then c.Y += first.RadiusY / 2
                DrawLabels(g, c, ValueText(first.Value))
            End If
            g.Restore(state)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGauges.Win.Gauges.Linear

    Public Class LinearScaleComponent
        Inherits DevExpress.XtraGauges.Win.Base.ScaleComponent
        Public Property StartPoint As PointF2D = New PointF2D(62.5F, 212.5F)
        Public Property EndPoint As PointF2D = New PointF2D(62.5F, 37.5F)

        Friend Function PointAt(v As Single, offset As Single) As PointF
            Dim f = Fraction(v)
            Dim x = StartPoint.X + f * (EndPoint.X - StartPoint.X)
            Dim y = StartPoint.Y + f * (EndPoint.Y - StartPoint.Y)
            Return New PointF(x + offset, y)
        End Function
    End Class

    Public Class LinearScaleBackgroundLayerComponent
        Inherits DevExpress.XtraGauges.Win.Base.GaugeElement
        Public Property LinearScale As LinearScaleComponent
        Public Property ScaleStartPos As PointF2D
        Public Property ScaleEndPos As PointF2D
        Public Property ShapeType As BackgroundLayerShapeType
    End Class

    Public Class LinearScaleLevelComponent
        Inherits DevExpress.XtraGauges.Win.Base.GaugeElement
        Public Property LinearScale As LinearScaleComponent
        Public Property ShapeType As LevelShapeSetType
    End Class

    Public Class LinearGauge
        Inherits DevExpress.XtraGauges.Win.Base.GaugeBase
        Public ReadOnly Property Scales As New DevExpress.XtraGauges.Win.Base.ElementCollection(Of LinearScaleComponent) With {.Gauge = Me}
        Public ReadOnly Property BackgroundLayers As New DevExpress.XtraGauges.Win.Base.ElementCollection(Of LinearScaleBackgroundLayerComponent) With {.Gauge = Me}
        Public ReadOnly Property Levels As New DevExpress.XtraGauges.Win.Base.ElementCollection(Of LinearScaleLevelComponent) With {.Gauge = Me}

        Friend Overrides Sub Draw(g As Graphics, client As Rectangle)
            Dim state = g.Save()
            Fit(g, client, 125, 250)
            If BackgroundLayers.Count > 0 Then
                Using b As New SolidBrush(Color.FromArgb(236, 238, 242))
                    g.FillRectangle(b, 20, 4, 85, 242)
                End Using
                g.DrawRectangle(Pens.Silver, 20, 4, 85, 242)
            End If
            For Each sc In Scales
                For Each r In sc.Ranges.OfType(Of ScaleRange)()
                    Dim col = If(r.AppearanceRange.ContentBrush IsNot Nothing, r.AppearanceRange.ContentBrush.Color, Color.Silver)
                    Dim p0 = sc.PointAt(r.StartValue, r.ShapeOffset), p1 = sc.PointAt(r.EndValue, r.ShapeOffset)
                    Using b As New SolidBrush(col)
                        g.FillRectangle(b, p0.X - r.StartThickness, Math.Min(p0.Y, p1.Y), r.StartThickness, Math.Abs(p1.Y - p0.Y))
                    End Using
                Next
                g.DrawLine(Pens.Gray, sc.PointAt(sc.MinValue, 0), sc.PointAt(sc.MaxValue, 0))
                If sc.MajorTickCount > 1 Then
                    Using f = sc.TextFont(), tb As New SolidBrush(sc.TextColor())
                        ' MinorTickCount and MinorTickmark are not used for linear scales in this
                        ' stub, so only major ticks are drawn, whereas DevExpress also draws minor
                        ' ticks between them.
                        For i = 0 To sc.MajorTickCount - 1
                            Dim v = sc.MinValue + i * (sc.MaxValue - sc.MinValue) / (sc.MajorTickCount - 1)
                            Dim p = sc.PointAt(v, 0)
                            g.DrawLine(Pens.DimGray, p.X - 8, p.Y, p.X, p.Y)
                            Dim txt = TickText(sc.MajorTickmark.FormatString, v)
                            Dim sz = g.MeasureString(txt, f)
                            g.DrawString(txt, f, tb, p.X - 26 - sz.Width, p.Y - sz.Height / 2)
                        Next
                    End Using
                End If
            Next
            For Each lv In Levels
                Dim sc = If(lv.LinearScale, Scales.FirstOrDefault())
                If sc Is Nothing Then Continue For
                Dim p0 = sc.PointAt(sc.MinValue, 0), p1 = sc.PointAt(sc.Value, 0)
                g.FillRectangle(Brushes.LightGray, p0.X + 4, sc.PointAt(sc.MaxValue, 0).Y, 10, Math.Abs(p0.Y - sc.PointAt(sc.MaxValue, 0).Y))
                Using b As New SolidBrush(Color.FromArgb(192, 0, 0))
                    g.FillRectangle(b, p0.X + 4, Math.Min(p0.Y, p1.Y), 10, Math.Abs(p1.Y - p0.Y))
                End Using
            Next
            Dim first = Scales.FirstOrDefault()
            If first IsNot Nothing Then
                Dim s = first.PointAt(first.MinValue, 0)
                DrawLabels(g, New PointF(62.5F, Math.Min(238, s.Y + 24)), ValueText(first.Value))
            End If
            g.Restore(state)
        End Sub
    End Class

End Namespace
