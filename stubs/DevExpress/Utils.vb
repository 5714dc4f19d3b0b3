' Plain stand-in for DevExpress for this project: the shared helper types (DevExpress.Utils, DevExpress.Drawing,
' DevExpress.Skins, DevExpress.Data.Mask) that the programs and their designers use, written on WinForms from the callers.
' Styling values are kept; a font or colour is passed on to the WinForms control that shows it.

Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum

    ''' <summary>
    ''' This has fewer members than DevExpress's HorzAlignment, which also has Near.
    ''' </summary>
    Public Enum HorzAlignment
        [Default]
        Center
        Far
    End Enum

    Public Enum VertAlignment
        [Default]
        Center
    End Enum

    Public Enum FormatType
        None
        Numeric
    End Enum

    Public Enum ToolTipAnchor
        [Default]
        Cursor
    End Enum

    Public Enum GroupStyle
        [Default]
        Card
    End Enum

    Public Enum Locations
        [Default]
        Top
    End Enum

    Public Class FormatInfo
        Public Property FormatType As FormatType = FormatType.None
    End Class

    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseBackColor As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Public Class TextOptions
        Friend Owner As AppearanceObject
        Private m_h As HorzAlignment
        Public Property HAlignment As HorzAlignment
            Get
                Return m_h
            End Get
            Set(value As HorzAlignment)
                m_h = value
                If Owner IsNot Nothing Then Owner.OnChanged()
            End Set
        End Property
        Public Property VAlignment As VertAlignment
    End Class

    ''' <summary>Colours and font of a control part; the owner control shows them (Changed).</summary>
    Public Class AppearanceObject
        Private m_font As Font
        Private m_back As Color = Color.Empty
        Private m_fore As Color = Color.Empty
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions With {.Owner = Me}
        Public Property BorderColor As Color
        Friend Event Changed As EventHandler

        Public Property Font As Font
            Get
                Return m_font
            End Get
            Set(value As Font)
                m_font = value
                OnChanged()
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return m_back
            End Get
            Set(value As Color)
                m_back = value
                OnChanged()
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return m_fore
            End Get
            Set(value As Color)
                m_fore = value
                OnChanged()
            End Set
        End Property

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Puts the font and colours that were set on a WinForms control.</summary>
        Friend Sub ApplyTo(c As Control)
            If m_font IsNot Nothing Then c.Font = m_font
            If Not m_back.IsEmpty AndAlso (m_back.A = 255 OrElse Not TypeOf c Is TextBoxBase) Then
                Try
                    c.BackColor = m_back
                Catch ex As ArgumentException
                End Try
            End If
            If Not m_fore.IsEmpty Then c.ForeColor = m_fore
        End Sub
    End Class

    Public Class ToolTipController
        Inherits System.ComponentModel.Component
        ''' <summary>
        ''' This only joins the container and shows nothing, unlike DevExpress's controller, which
        ''' displays the hints of the controls linked to it.
        ''' </summary>
        Public Sub New(container As System.ComponentModel.IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
    End Class

End Namespace

Namespace DevExpress.Utils.Behaviors
    Public Class BehaviorManager
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize
        Public Sub New(container As System.ComponentModel.IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.Utils.Svg
    ''' <summary>A vector image of a button; kept only. The resources reader makes it from the image file's stream.</summary>
    <Serializable>
    Public Class SvgImage
        Public Sub New()
        End Sub
        ''' <summary>
        ''' The stream is not read and nothing can be drawn, whereas DevExpress's SvgImage loads the
        ''' SVG document from it.
        ''' </summary>
        Public Sub New(stream As System.IO.Stream)
        End Sub
    End Class
End Namespace

Namespace DevExpress.Drawing

    Public Enum DXFontStyle
        Regular
    End Enum

    Public Enum DXGraphicsUnit
        Point
    End Enum

    Public Class DXFontAdditionalProperty
        Public Sub New(name As String, value As Object)
        End Sub
    End Class

    Public Class DXFont
        Public Sub New(name As String, size As Single)
            Me.New(name, size, DXFontStyle.Regular, DXGraphicsUnit.Point, Nothing)
        End Sub
        ''' <summary>
        ''' Style, unit and additional properties are dropped, so ToFont always gives a regular font
        ''' in points. DevExpress's DXFont keeps them.
        ''' </summary>
        Public Sub New(name As String, size As Single, style As DXFontStyle, unit As DXGraphicsUnit, additionalProperties As DXFontAdditionalProperty())
            Me.Name = name
            Me.Size = size
        End Sub
        Public ReadOnly Property Name As String
        Public ReadOnly Property Size As Single

        ''' <summary>The WinForms font to draw with, scaled by factor.</summary>
        Friend Function ToFont(Optional factor As Single = 1) As Font
            Return New Font(Name, Math.Max(1.0F, Size * factor), FontStyle.Regular, GraphicsUnit.Point)
        End Function
    End Class

End Namespace

Namespace DevExpress.Skins
    Public Class SkinManager
        ''' <summary>Skins are looks only: nothing to switch on here.</summary>
        Public Shared Sub EnableFormSkins()
        End Sub
        ''' <summary>
        ''' Like EnableFormSkins, this does nothing here, so forms keep the standard Windows frame.
        ''' In DevExpress these calls switch on skinned title bars for forms and MDI child forms.
        ''' </summary>
        Public Shared Sub EnableMdiFormSkins()
        End Sub
    End Class
End Namespace

Namespace DevExpress.Data.Mask
    ''' <summary>Named in the editors' mask settings only.</summary>
    Public Class NumericMaskManager
        Public Enum ValueAfterDelete
            Zero
            ZeroThenNull
            NullValue
            ToZeroConstant
        End Enum
    End Class
End Namespace
