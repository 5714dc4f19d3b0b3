' Plain stand-in for the MetroFramework library, for this project: MetroToolTip is an ordinary ToolTip.
Namespace MetroFramework.Components

    Public Class MetroToolTip
        Inherits ToolTip
        Public Property Style As MetroColorStyle
        Public Property Theme As MetroThemeStyle
        ''' <summary>The style manager the tool tip would follow; the forms set it to Nothing.</summary>
        Public Property StyleManager As Object
    End Class

End Namespace
