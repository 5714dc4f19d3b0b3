' Plain stand-in for the MetroFramework library, for this project: each Metro control is the matching
' Windows Forms control. The Metro style properties (Style, Theme, FontSize, FontWeight, UseSelectable,
' scroll bar colours, ...) keep the value they are given and draw nothing.
Imports System.ComponentModel

Namespace MetroFramework.Controls

    Public Class MetroButton
        Inherits Button
        Public Property Style As MetroColorStyle
        Public Property Theme As MetroThemeStyle
        Public Property FontSize As MetroButtonSize
        Public Property FontWeight As MetroButtonWeight
        Public Property UseSelectable As Boolean
    End Class

    Public Class MetroLink
        Inherits Button
        Public Property FontSize As MetroLinkSize
        Public Property UseSelectable As Boolean
    End Class

    Public Class MetroLabel
        Inherits Label
        Public Property FontSize As MetroLabelSize
        Public Property FontWeight As MetroLabelWeight
    End Class

    Public Class MetroCheckBox
        Inherits CheckBox
        Public Property Style As MetroColorStyle
        Public Property FontSize As MetroCheckBoxSize
        Public Property FontWeight As MetroCheckBoxWeight
        Public Property UseSelectable As Boolean
    End Class

    Public Class MetroComboBox
        Inherits ComboBox
        Public Property Style As MetroColorStyle
        Public Property FontSize As MetroComboBoxSize
        Public Property FontWeight As MetroComboBoxWeight
        Public Property UseSelectable As Boolean
    End Class

    Public Class MetroTextBox
        Inherits TextBox

        ''' <summary>The small button of the text box; kept as an object, not shown.</summary>
        Public ReadOnly Property CustomButton As New MetroButton()
        Public Property Style As MetroColorStyle
        Public Property Theme As MetroThemeStyle
        Public Property FontSize As MetroTextBoxSize
        Public Property FontWeight As MetroTextBoxWeight
        Public Property UseSelectable As Boolean
        Public Property ShowClearButton As Boolean
        Public Property WaterMarkColor As Color
        Public Property WaterMarkFont As Font
    End Class

    Public Class MetroProgressBar
        Inherits ProgressBar
        ''' <summary>Colour style (hides ProgressBar.Style, which stays Blocks).</summary>
        Public Shadows Property Style As MetroColorStyle
    End Class

    Public Class MetroTrackBar
        Inherits TrackBar
    End Class

    Public Class MetroPanel
        Inherits Panel
        Public Property HorizontalScrollbarBarColor As Boolean
        Public Property HorizontalScrollbarHighlightOnWheel As Boolean
        Public Property HorizontalScrollbarSize As Integer
        Public Property VerticalScrollbarBarColor As Boolean
        Public Property VerticalScrollbarHighlightOnWheel As Boolean
        Public Property VerticalScrollbarSize As Integer
    End Class

    Public Class MetroTabPage
        Inherits TabPage
        Public Property HorizontalScrollbarBarColor As Boolean
        Public Property HorizontalScrollbarHighlightOnWheel As Boolean
        Public Property HorizontalScrollbarSize As Integer
        Public Property VerticalScrollbarBarColor As Boolean
        Public Property VerticalScrollbarHighlightOnWheel As Boolean
        Public Property VerticalScrollbarSize As Integer
    End Class

    Public Class MetroTabControl
        Inherits TabControl
        Public Property Style As MetroColorStyle
        Public Property Theme As MetroThemeStyle
        Public Property UseSelectable As Boolean

        ''' <summary>Disables the page: its controls stop working and it can no longer be selected.</summary>
        Public Sub DisableTab(tabpage As MetroTabPage)
            tabpage.Enabled = False
        End Sub

        ''' <summary>Makes a page disabled by DisableTab usable and selectable again.</summary>
        Public Sub EnableTab(tabpage As MetroTabPage)
            tabpage.Enabled = True
        End Sub

        Protected Overrides Sub OnSelecting(e As TabControlCancelEventArgs)
            If e.TabPage IsNot Nothing AndAlso Not e.TabPage.Enabled Then e.Cancel = True
            MyBase.OnSelecting(e)
        End Sub
    End Class

    Public Class MetroGrid
        Inherits DataGridView
        Public Property Style As MetroColorStyle
    End Class

    Public Class MetroListView
        Inherits ListView
    End Class

    Public Class MetroContextMenu
        Inherits ContextMenuStrip

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

End Namespace
