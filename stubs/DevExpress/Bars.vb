' Plain stand-in for DevExpress for this project: the XtraBars menu and toolbar types (BarManager, Bar, the Bar*Item
' types, LinkPersistInfo, BarDockControl, ToolbarForm), written on WinForms from the programs' callers. At EndInit the
' manager builds a MenuStrip for its main menu bar and a ToolStrip for each other bar inside its top dock control;
' clicking an item, or pressing its shortcut, raises ItemClick (and CheckedChanged for a check item).
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraBars

    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    Public Class ItemClickEventArgs
        Inherits EventArgs
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As BarItem
    End Class

    Public Enum BarDockStyle
        None
        Top
    End Enum

    Public Enum BarItemLinkAlignment
        [Default]
        Left
    End Enum

    Public Class BarShortcut
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub
        Public ReadOnly Property Key As Keys
    End Class

    Public Class BarItemImageOptions
        Public Property Image As Image
        Public Property LargeImage As Image
    End Class

    ''' <summary>An item of a menu or toolbar; each link of it on screen is a ToolStripItem.</summary>
    Public Class BarItem
        Inherits Component
        Private m_caption As String = ""
        Private m_enabled As Boolean = True
        Friend ReadOnly Shown As New List(Of ToolStripItem)
        Public Event ItemClick As ItemClickEventHandler

        Public Property Id As Integer
        Public Property Name As String
        Public ReadOnly Property ImageOptions As New BarItemImageOptions
        Public Property ItemShortcut As BarShortcut
        Public Property Alignment As BarItemLinkAlignment

        Public Property Caption As String
            Get
                Return m_caption
            End Get
            Set(value As String)
                m_caption = value
                For Each t In Shown
                    t.Text = value
                Next
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return m_enabled
            End Get
            Set(value As Boolean)
                m_enabled = value
                For Each t In Shown
                    t.Enabled = value
                Next
            End Set
        End Property

        Friend Overridable Sub OnClick()
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me))
        End Sub

        ''' <summary>The menu entry (inMenu) or toolbar button showing this item.</summary>
        Friend Overridable Function MakeLink(inMenu As Boolean) As ToolStripItem
            Dim t As ToolStripItem
            If inMenu Then
                Dim m As New ToolStripMenuItem(Caption, ImageOptions.Image)
                If ItemShortcut IsNot Nothing Then
                    Try
                        m.ShortcutKeys = ItemShortcut.Key
                    Catch ex As Exception
                        m.ShortcutKeyDisplayString = ItemShortcut.Key.ToString()
                    End Try
                End If
                t = m
            Else
                t = New ToolStripButton(Caption, If(ImageOptions.Image, ImageOptions.LargeImage))
                t.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
            End If
            t.Enabled = Enabled
            AddHandler t.Click, Sub(s, e) OnClick()
            Shown.Add(t)
            Return t
        End Function
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class

    ''' <summary>Item with a checked state; a click toggles it and raises CheckedChanged.</summary>
    Public Class BarCheckItem
        Inherits BarItem
        Private m_checked As Boolean
        Public Event CheckedChanged As ItemClickEventHandler

        Public Property BindableChecked As Boolean
            Get
                Return Checked
            End Get
            Set(value As Boolean)
                Checked = value
            End Set
        End Property

        Public Property Checked As Boolean
            Get
                Return m_checked
            End Get
            Set(value As Boolean)
                If value = m_checked Then Return
                m_checked = value
                For Each t In Shown
                    If TypeOf t Is ToolStripMenuItem Then CType(t, ToolStripMenuItem).Checked = value
                    If TypeOf t Is ToolStripButton Then CType(t, ToolStripButton).Checked = value
                Next
                RaiseEvent CheckedChanged(Me, New ItemClickEventArgs(Me))
            End Set
        End Property

        Friend Overrides Sub OnClick()
            Checked = Not Checked
            MyBase.OnClick()
        End Sub

        Friend Overrides Function MakeLink(inMenu As Boolean) As ToolStripItem
            Dim t = MyBase.MakeLink(inMenu)
            If TypeOf t Is ToolStripMenuItem Then CType(t, ToolStripMenuItem).Checked = m_checked
            If TypeOf t Is ToolStripButton Then
                CType(t, ToolStripButton).Checked = m_checked
                If t.Image Is Nothing Then t.DisplayStyle = ToolStripItemDisplayStyle.Text
            End If
            Return t
        End Function
    End Class

    Public Class BarToggleSwitchItem
        Inherits BarCheckItem
    End Class

    ''' <summary>Item that opens a sub-menu of its links.</summary>
    Public Class BarSubItem
        Inherits BarItem
        Public ReadOnly Property LinksPersistInfo As New LinksInfo

        Friend Overrides Function MakeLink(inMenu As Boolean) As ToolStripItem
            Dim m As ToolStripDropDownItem
            If inMenu Then
                m = New ToolStripMenuItem(Caption, ImageOptions.Image)
            Else
                m = New ToolStripDropDownButton(Caption, ImageOptions.Image)
            End If
            For Each l In LinksPersistInfo
                If l.BeginGroup AndAlso m.DropDownItems.Count > 0 Then m.DropDownItems.Add(New ToolStripSeparator)
                m.DropDownItems.Add(l.Item.MakeLink(True))
            Next
            m.Enabled = Enabled
            Shown.Add(m)
            Return m
        End Function
    End Class

    ''' <summary>
    ''' Shows only its own links, while in DevExpress this item lists the available skins.
    ''' </summary>
    Public Class SkinBarSubItem
        Inherits BarSubItem
    End Class

    Public Class BarLinkContainerItem
        Inherits BarSubItem
    End Class

    ''' <summary>
    ''' Shown as a plain item with no entries, while in DevExpress it lists the manager's toolbars
    ''' so the user can show or hide them.
    ''' </summary>
    Public Class BarToolbarsListItem
        Inherits BarItem
    End Class

    Public Class BarEditItem
        Inherits BarItem
        ''' <summary>
        ''' The editor is ignored and the item is shown as a plain button or menu entry, where
        ''' DevExpress hosts the editor inside the bar.
        ''' </summary>
        Public Property Edit As DevExpress.XtraEditors.Repository.RepositoryItem
    End Class

    Public Class LinkPersistInfo
        Public Sub New(item As BarItem)
            Me.New(item, False)
        End Sub
        Public Sub New(item As BarItem, beginGroup As Boolean)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property BeginGroup As Boolean
    End Class

    Public Class LinksInfo
        Inherits List(Of LinkPersistInfo)
    End Class

    Public Class BarOptions
        Public Property AllowQuickCustomization As Boolean = True
        Public Property DrawDragBorder As Boolean = True
        Public Property MultiLine As Boolean
        Public Property UseWholeRow As Boolean
    End Class

    ''' <summary>A toolbar or the main menu; Strip is the WinForms strip that shows it.</summary>
    Public Class Bar
        Inherits Component
        Private m_visible As Boolean = True
        Friend Strip As ToolStrip

        Public Property BarName As String
        Public Property Text As String
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        Public Property DockStyle As BarDockStyle = BarDockStyle.Top
        Public Property Offset As Integer
        Public ReadOnly Property OptionsBar As New BarOptions
        Public ReadOnly Property LinksPersistInfo As New LinksInfo

        Public Property Visible As Boolean
            Get
                Return m_visible
            End Get
            Set(value As Boolean)
                m_visible = value
                If Strip IsNot Nothing Then Strip.Visible = value
            End Set
        End Property

        Friend Function Build(isMainMenu As Boolean) As ToolStrip
            Dim s As ToolStrip = If(isMainMenu, New MenuStrip, New ToolStrip)
            s.Dock = System.Windows.Forms.DockStyle.Top
            s.GripStyle = ToolStripGripStyle.Hidden
            s.Text = Text
            For Each l In LinksPersistInfo
                If l.BeginGroup AndAlso s.Items.Count > 0 Then s.Items.Add(New ToolStripSeparator)
                s.Items.Add(l.Item.MakeLink(isMainMenu))
            Next
            s.Visible = m_visible
            Strip = s
            Return s
        End Function
    End Class

    Public Class Bars
        Inherits List(Of Bar)
    End Class

    Public Class BarItems
        Inherits List(Of BarItem)
    End Class

    Public Class BarDockControls
        Inherits List(Of BarDockControl)
    End Class

    Public Class RepositoryItemCollection
        Inherits List(Of DevExpress.XtraEditors.Repository.RepositoryItem)
    End Class

    ''' <summary>Holds the bars of a form and puts them on screen at EndInit.</summary>
    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize
        Private m_built As Boolean

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property Bars As New Bars
        Public ReadOnly Property Items As New BarItems
        Public ReadOnly Property DockControls As New BarDockControls
        Public ReadOnly Property RepositoryItems As New RepositoryItemCollection
        Public Property Form As Control
        Public Property MainMenu As Bar
        Public Property MaxItemId As Integer
        Public Property AllowCustomization As Boolean = True
        Public Property AllowQuickCustomization As Boolean = True
        Public Property DockWindowTabFont As Font

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ' Bars are built only once, here, so bars, links or items added after EndInit never
            ' reach the screen, whereas DevExpress updates its bars when they change.
            If m_built OrElse Form Is Nothing OrElse Bars.Count = 0 Then Return
            m_built = True
            Dim host As Control = Nothing
            For Each d In DockControls
                If d.Dock = System.Windows.Forms.DockStyle.Top Then host = d : Exit For
            Next
            If host Is Nothing Then host = Form
            ' Docked strips are laid out from the last control added, so the lowest row is added first.
            Dim ordered = Bars.Where(Function(b) b.DockStyle = BarDockStyle.Top).OrderByDescending(Function(b) b.DockRow).ToList()
            host.SuspendLayout()
            Dim h As Integer = 0
            For Each b In ordered
                Dim s = b.Build(b Is MainMenu)
                host.Controls.Add(s)
                If b.Visible Then h += s.PreferredSize.Height
                If b Is MainMenu AndAlso TypeOf Form Is Form AndAlso TypeOf s Is MenuStrip Then CType(Form, Form).MainMenuStrip = CType(s, MenuStrip)
            Next
            host.ResumeLayout()
            If host IsNot Form Then
                host.Height = h
                ' The dock panel is laid out before the MDI client area, so the client starts below the bars.
                host.SendToBack()
            End If
        End Sub
    End Class

    ''' <summary>The area of the form where a manager's bars are docked.</summary>
    Public Class BarDockControl
        Inherits Panel
        Public Property Manager As BarManager
    End Class

End Namespace

Namespace DevExpress.XtraBars.ToolbarForm

    ''' <summary>Form with a toolbar in its title area; here an ordinary form.</summary>
    Public Class ToolbarForm
        Inherits DevExpress.XtraEditors.XtraForm
        Public Property ToolbarFormControl As ToolbarFormControl
    End Class

    Public Class ToolbarFormManager
        Inherits BarManager
        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    ''' <summary>The toolbar in the title area; the window's own title bar stands in for it, so it stays hidden.</summary>
    Public Class ToolbarFormControl
        Inherits Control
        Implements ISupportInitialize
        Public Sub New()
            Visible = False
        End Sub
        Public Property Manager As ToolbarFormManager
        Public Property ToolbarForm As ToolbarForm
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraBars.FluentDesignSystem
    ''' <summary>A title bar control; the window's own title bar stands in for it, so it stays hidden.</summary>
    Public Class FluentDesignFormControl
        Inherits Control
        Implements ISupportInitialize
        Public Sub New()
            Visible = False
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraBars.Ribbon
    Public Class RibbonPage
        Inherits Component
        Public Property Name As String
        Public Property Text As String
    End Class
End Namespace
