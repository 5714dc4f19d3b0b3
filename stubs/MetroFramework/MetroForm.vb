' Plain stand-in for the MetroFramework library, for this project: MetroForm is an ordinary Form.
Namespace MetroFramework.Forms

    Public Class MetroForm
        Inherits Form

        Private _resizable As Boolean = True

        ''' <summary>Colour style; kept, draws nothing.</summary>
        Public Property Style As MetroColorStyle

        ''' <summary>False: the user cannot resize the window.</summary>
        Public Property Resizable As Boolean
            Get
                Return _resizable
            End Get
            Set(value As Boolean)
                _resizable = value
                FormBorderStyle = If(value, System.Windows.Forms.FormBorderStyle.Sizable, System.Windows.Forms.FormBorderStyle.FixedSingle)
            End Set
        End Property

        ''' <summary>The designer layouts leave a 60 pixel header above the controls.</summary>
        Protected Overrides ReadOnly Property DefaultPadding As Padding
            Get
                Return New Padding(20, 60, 20, 20)
            End Get
        End Property

    End Class

End Namespace
