' Plain stand-in for DevExpress for this project: the XtraEditors controls (TextEdit, ComboBoxEdit, CheckEdit,
' SimpleButton, LabelControl, GroupControl, ListBoxControl, XtraForm) and their repository items, written on WinForms
' from the programs' callers. Each editor holds a WinForms control that edits and raises the events; styling values are
' kept, fonts and colours are shown.
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraEditors

    ''' <summary>
    ''' Imitates the DevExpress XtraEditors controls by wrapping plain WinForms controls. Each
    ''' editor's Properties object, a RepositoryItem, keeps the settings and pushes them to its
    ''' owning editor's inner control through Apply. The editor re-raises the inner control's change
    ''' events, but not while Properties sits between BeginInit and EndInit. Many look-only members
    ''' are only stored and change nothing on screen, unlike in DevExpress.
    ''' </summary>
    Public Enum FormBorderEffect
        [Default]
        Shadow
    End Enum

    Public Enum ImageAlignToText
        None
        LeftCenter
        BottomCenter
    End Enum

    Public Enum ImageLocation
        [Default]
    End Enum

    Public Class ImageOptions
        Public Property Image As Image
        Public Property SvgImage As DevExpress.Utils.Svg.SvgImage
    End Class

    ''' <summary>Form with the look-only members the forms set, and IsActiveMdiChild.</summary>
    Public Class XtraForm
        Inherits Form
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property IconOptions As New ImageOptions
        Public Property FormBorderEffect As FormBorderEffect

        ''' <summary>Kept only: under Mono an auto-sized form no longer lays out its docked controls when its MDI parent
        ''' tiles it, so the form keeps the size it is given.</summary>
        Public Shadows Property AutoSize As Boolean

        ''' <summary>True while this form is the active child of its MDI parent.</summary>
        Public ReadOnly Property IsActiveMdiChild As Boolean
            Get
                Return MdiParent IsNot Nothing AndAlso MdiParent.ActiveMdiChild Is Me
            End Get
        End Property
    End Class

    Public Class MaskSettings
        Private ReadOnly m_values As New Dictionary(Of String, Object)
        Public Sub [Set](name As String, value As Object)
            m_values(name) = value
        End Sub
        Friend Function [Get](name As String) As Object
            Dim v As Object = Nothing
            m_values.TryGetValue(name, v)
            Return v
        End Function
    End Class

    Public Class AdvancedModeOptions
        Public Property Label As String
        Public ReadOnly Property LabelAppearance As New AppearanceObject
    End Class

    ''' <summary>Base of the editors: a control that holds the WinForms control doing the editing.</summary>
    Public Class BaseEdit
        Inherits Control
        Public Property ToolTip As String
        Public Property ToolTipAnchor As ToolTipAnchor = ToolTipAnchor.Default

        Friend Sub HookInner(inner As Control)
            AddHandler inner.KeyDown, Sub(s, e) OnKeyDown(e)
        End Sub
    End Class

    ''' <summary>Single-line text editor. Controls(0) is the inner text box; if a caller removes it the text is painted.</summary>
    Public Class TextEdit
        Inherits BaseEdit
        Private ReadOnly m_box As New TextBox
        Private m_value As Object
        Private m_setting As Boolean
        Public Event EditValueChanged As EventHandler

        Public Sub New()
            Properties = New Repository.RepositoryItemTextEdit
            Properties.Owner = Me
            m_box.Dock = DockStyle.Fill
            m_box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Controls.Add(m_box)
            HookInner(m_box)
            AddHandler m_box.TextChanged, AddressOf Box_TextChanged
            AddHandler m_box.KeyPress, AddressOf Box_KeyPress
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property Properties As Repository.RepositoryItemTextEdit

        Protected Overrides ReadOnly Property DefaultSize As Size
            Get
                Return New Size(100, 20)
            End Get
        End Property

        Private Sub Box_TextChanged(sender As Object, e As EventArgs)
            If m_setting Then Return
            ' A numeric mask turns a value the user deletes into zero unless it is set to give no value.
            If m_box.Text = "" AndAlso m_box.Focused AndAlso IsNumericMask() AndAlso Not Object.Equals(Properties.MaskSettings.Get("valueAfterDelete"), DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.NullValue) Then
                m_box.Text = "0"
                m_box.SelectAll()
                Return
            End If
            m_value = m_box.Text
            OnTextChanged(EventArgs.Empty)
            RaiseChanged()
        End Sub

        Private Sub RaiseChanged()
            If Not Properties.InInit Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Private Function IsNumericMask() As Boolean
            Return Object.Equals(Properties.MaskSettings.Get("MaskManagerType"), GetType(DevExpress.Data.Mask.NumericMaskManager))
        End Function

        ''' <summary>Under a numeric mask only digits, a leading minus and (for a fixed-point mask) one decimal separator are typed.</summary>
        Private Sub Box_KeyPress(sender As Object, e As KeyPressEventArgs)
            If Not IsNumericMask() OrElse Char.IsControl(e.KeyChar) OrElse Char.IsDigit(e.KeyChar) Then Return
            Dim sep = Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
            Dim mask = Convert.ToString(Properties.MaskSettings.Get("mask")).ToLowerInvariant()
            Dim rest = m_box.Text.Remove(m_box.SelectionStart, m_box.SelectionLength)
            If e.KeyChar = "-"c AndAlso m_box.SelectionStart = 0 AndAlso Not rest.Contains("-") Then Return
            If sep.Contains(e.KeyChar) AndAlso Not mask.StartsWith("d") AndAlso Not rest.Contains(sep) Then Return
            e.Handled = True
        End Sub

        ''' <summary>The value shown; the text the user types becomes the new value.</summary>
        Public Property EditValue As Object
            Get
                Return m_value
            End Get
            Set(value As Object)
                If Object.Equals(value, m_value) AndAlso Convert.ToString(value) = m_box.Text Then Return
                m_value = value
                m_setting = True
                m_box.Text = Convert.ToString(value)
                m_setting = False
                Invalidate()
                OnTextChanged(EventArgs.Empty)
                RaiseChanged()
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return m_box.Text
            End Get
            Set(value As String)
                m_box.Text = value
                Invalidate()
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return Properties.ReadOnly
            End Get
            Set(value As Boolean)
                Properties.ReadOnly = value
            End Set
        End Property

        Public Overloads Sub [Select](start As Integer, length As Integer)
            m_box.Select(start, length)
        End Sub

        Public Sub SelectAll()
            m_box.SelectAll()
        End Sub

        Friend Sub ApplyProperties()
            Dim p = Properties
            p.Appearance.ApplyTo(m_box)
            Select Case p.Appearance.TextOptions.HAlignment
                Case HorzAlignment.Far : m_box.TextAlign = HorizontalAlignment.Right
                Case HorzAlignment.Center : m_box.TextAlign = HorizontalAlignment.Center
                Case Else : m_box.TextAlign = HorizontalAlignment.Left
            End Select
            m_box.ReadOnly = p.ReadOnly
            ' A MaxLength of 0 caps the text at 32767 characters here, whereas DevExpress treats 0
            ' as no limit.
            m_box.MaxLength = If(p.MaxLength > 0, p.MaxLength, 32767)
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            If Controls.Contains(m_box) Then m_box.Focus()
        End Sub

        Protected Overrides Sub OnEnabledChanged(e As EventArgs)
            MyBase.OnEnabledChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Controls.Contains(m_box) Then Return
            Dim flags = TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine
            If m_box.TextAlign = HorizontalAlignment.Right Then flags = flags Or TextFormatFlags.Right
            If m_box.TextAlign = HorizontalAlignment.Center Then flags = flags Or TextFormatFlags.HorizontalCenter
            TextRenderer.DrawText(e.Graphics, m_box.Text, m_box.Font, ClientRectangle, If(Enabled, ForeColor, SystemColors.GrayText), flags)
        End Sub
    End Class

    ''' <summary>Drop-down list editor on a WinForms ComboBox.</summary>
    Public Class ComboBoxEdit
        Inherits BaseEdit
        Private ReadOnly m_box As New ComboBox
        Public Event SelectedIndexChanged As EventHandler

        Public Sub New()
            Properties = New Repository.RepositoryItemComboBox
            Properties.Owner = Me
            Properties.Items.Box = m_box
            m_box.Dock = DockStyle.Fill
            Controls.Add(m_box)
            HookInner(m_box)
            AddHandler m_box.SelectedIndexChanged, Sub(s, e)
                                                       If Properties.InInit Then Return
                                                       RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
                                                   End Sub
            AddHandler m_box.TextChanged, Sub(s, e) OnTextChanged(EventArgs.Empty)
        End Sub

        Public ReadOnly Property Properties As Repository.RepositoryItemComboBox

        Public Property SelectedIndex As Integer
            Get
                Return m_box.SelectedIndex
            End Get
            Set(value As Integer)
                m_box.SelectedIndex = value
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return m_box.Text
            End Get
            Set(value As String)
                m_box.Text = value
            End Set
        End Property

        Friend Sub ApplyProperties()
            Properties.Appearance.ApplyTo(m_box)
            m_box.MaxDropDownItems = Math.Max(1, Properties.DropDownRows)
        End Sub
    End Class

    ''' <summary>Check box editor; Properties.Caption is its text.</summary>
    Public Class CheckEdit
        Inherits BaseEdit
        Private ReadOnly m_box As New CheckBox
        Public Event CheckedChanged As EventHandler

        Public Sub New()
            Properties = New Repository.RepositoryItemCheckEdit
            Properties.Owner = Me
            m_box.Dock = DockStyle.Fill
            m_box.Text = Properties.Caption
            Controls.Add(m_box)
            HookInner(m_box)
            AddHandler m_box.CheckedChanged, Sub(s, e)
                                                 If Properties.InInit Then Return
                                                 RaiseEvent CheckedChanged(Me, EventArgs.Empty)
                                             End Sub
        End Sub

        Public ReadOnly Property Properties As Repository.RepositoryItemCheckEdit

        Public Property Checked As Boolean
            Get
                Return m_box.Checked
            End Get
            Set(value As Boolean)
                m_box.Checked = value
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return Properties.Caption
            End Get
            Set(value As String)
                Properties.Caption = value
            End Set
        End Property

        Friend Sub ApplyProperties()
            Dim p = Properties
            m_box.Text = p.Caption
            p.Appearance.ApplyTo(m_box)
            ' A read-only check edit is disabled here and drawn greyed, while in DevExpress
            ' ReadOnly only blocks changes and keeps the normal look.
            m_box.Enabled = Not p.ReadOnly
            If p.GlyphAlignment = HorzAlignment.Far Then
                m_box.CheckAlign = ContentAlignment.MiddleRight
                m_box.TextAlign = ContentAlignment.MiddleRight
            ElseIf p.GlyphAlignment = HorzAlignment.Center Then
                m_box.CheckAlign = ContentAlignment.MiddleCenter
            Else
                m_box.CheckAlign = ContentAlignment.MiddleLeft
            End If
        End Sub
    End Class

    Public Class SimpleButtonImageOptions
        Inherits ImageOptions
        Friend Owner As SimpleButton
        Private m_image As Image
        Public Property ImageToTextAlignment As ImageAlignToText
        Public Property Location As ImageLocation
        Public Shadows Property Image As Image
            Get
                Return m_image
            End Get
            Set(value As Image)
                m_image = value
                If Owner IsNot Nothing Then Owner.Image = value
            End Set
        End Property
    End Class

    ''' <summary>Push button: a WinForms Button with the button's look-only members.</summary>
    Public Class SimpleButton
        Inherits Button
        Public ReadOnly Property Appearance As New AppearanceObject
        ''' <summary>
        ''' AppearanceHovered and AppearancePressed are only stored and never applied, unlike
        ''' DevExpress, which paints the hovered and pressed states from them.
        ''' </summary>
        Public ReadOnly Property AppearanceHovered As New AppearanceObject
        Public ReadOnly Property AppearancePressed As New AppearanceObject
        Public ReadOnly Property ImageOptions As New SimpleButtonImageOptions
        Public Property PaintStyle As Controls.PaintStyles
        Public Property ShowFocusRectangle As DefaultBoolean = DefaultBoolean.Default
        Public Property AutoWidthInLayoutControl As Boolean
        Public Property ToolTip As String

        Public Sub New()
            ImageOptions.Owner = Me
            AddHandler Appearance.Changed, Sub(s, e) Appearance.ApplyTo(Me)
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            If Image IsNot Nothing Then
                TextImageRelation = If(ImageOptions.ImageToTextAlignment = ImageAlignToText.BottomCenter, TextImageRelation.TextAboveImage, TextImageRelation.ImageBeforeText)
            End If
            MyBase.OnLayout(e)
        End Sub
    End Class

    Public Class LabelControl
        Inherits Label
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Sub New()
            AutoSize = True
            AddHandler Appearance.Changed, Sub(s, e) Appearance.ApplyTo(Me)
        End Sub
    End Class

    ''' <summary>Captioned panel on a WinForms GroupBox.</summary>
    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceCaption As New AppearanceObject
        Public ReadOnly Property CaptionImageOptions As New ImageOptions
        Public Property CaptionLocation As Locations
        Public Property GroupStyle As GroupStyle
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ListBoxControl
        Inherits ListBox
        Implements ISupportInitialize
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Sub New()
            IntegralHeight = False
            AddHandler Appearance.Changed, Sub(s, e) Appearance.ApplyTo(Me)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        [Default]
        NoBorder
    End Enum

    Public Enum PaintStyles
        [Default]
        Light
    End Enum

    Public Enum ButtonPredefines
        Combo
    End Enum

    ''' <summary>A button of an editor; the WinForms combo box draws its own drop-down button.</summary>
    Public Class EditorButton
        ''' <summary>
        ''' The kind is ignored and no button is drawn for it, whereas DevExpress shows a button for
        ''' each EditorButton in an editor's Buttons.
        ''' </summary>
        Public Sub New(kind As ButtonPredefines)
        End Sub
    End Class

    Public Class EditorButtonCollection
        Inherits List(Of EditorButton)
    End Class

    ''' <summary>Items of a combo box editor, kept in step with the WinForms ComboBox that shows them.</summary>
    Public Class ComboBoxItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of Object)
        Friend Box As ComboBox

        Public Overloads Sub AddRange(items As Object())
            For Each it In items
                Add(it)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As Object)
            MyBase.InsertItem(index, item)
            If Box IsNot Nothing Then Box.Items.Insert(index, item)
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            If Box IsNot Nothing Then Box.Items.RemoveAt(index)
        End Sub
        Protected Overrides Sub SetItem(index As Integer, item As Object)
            MyBase.SetItem(index, item)
            If Box IsNot Nothing Then Box.Items(index) = item
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            If Box IsNot Nothing Then Box.Items.Clear()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>Settings of an editor (its Properties); changes are shown by the owning editor.</summary>
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize
        Friend Owner As Control
        Private m_readOnly As Boolean
        Private m_border As Controls.BorderStyles

        Public Sub New()
            AddHandler Appearance.Changed, Sub(s, e) Apply()
        End Sub

        Public Property Name As String
        Public Property AutoHeight As Boolean = True
        Public ReadOnly Property Appearance As New AppearanceObject

        Public Property BorderStyle As Controls.BorderStyles
            Get
                Return m_border
            End Get
            Set(value As Controls.BorderStyles)
                ' BorderStyle is only stored, so NoBorder leaves the inner box's border in place,
                ' unlike DevExpress, where it hides the editor border.
                m_border = value
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return m_readOnly
            End Get
            Set(value As Boolean)
                m_readOnly = value
                Apply()
            End Set
        End Property

        Friend Overridable Sub Apply()
        End Sub

        ''' <summary>True between BeginInit and EndInit, while a designer fills the editor; its change events wait.</summary>
        Friend InInit As Boolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            InInit = True
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            InInit = False
            Apply()
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
        Private m_maxLength As Integer
        ''' <summary>
        ''' TextEdit reads the mask settings only for its numeric key filter and its rule for
        ''' deleted values. Any other mask restricts nothing here, unlike in DevExpress.
        ''' </summary>
        Public ReadOnly Property MaskSettings As New MaskSettings
        ''' <summary>
        ''' DisplayFormat and EditFormat are only stored, and the shown text is never formatted by
        ''' them, unlike DevExpress, which formats the display text with DisplayFormat.
        ''' </summary>
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property EditFormat As New FormatInfo
        Public ReadOnly Property AdvancedModeOptions As New AdvancedModeOptions
        Public ReadOnly Property ContextImageOptions As New ImageOptions
        ''' <summary>
        ''' Only stored: pressing Enter does not validate the editor here, as it does in DevExpress
        ''' when this is true.
        ''' </summary>
        Public Property ValidateOnEnterKey As Boolean
        Public Property UseMaskAsDisplayFormat As Boolean
        Public Property UseAdvancedMode As DefaultBoolean = DefaultBoolean.Default

        Public Property MaxLength As Integer
            Get
                Return m_maxLength
            End Get
            Set(value As Integer)
                m_maxLength = value
                Apply()
            End Set
        End Property

        Friend Overrides Sub Apply()
            Dim t = TryCast(Owner, TextEdit)
            If t IsNot Nothing Then t.ApplyProperties()
        End Sub
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemTextEdit
        Private m_rows As Integer = 7
        Public ReadOnly Property Items As New Controls.ComboBoxItemCollection
        Public ReadOnly Property Buttons As New Controls.EditorButtonCollection
        Public ReadOnly Property AppearanceDropDown As New AppearanceObject

        Public Property DropDownRows As Integer
            Get
                Return m_rows
            End Get
            Set(value As Integer)
                m_rows = value
                Apply()
            End Set
        End Property

        Friend Overrides Sub Apply()
            Dim c = TryCast(Owner, ComboBoxEdit)
            If c IsNot Nothing Then c.ApplyProperties()
        End Sub
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
        Private m_caption As String = "Check"
        Private m_glyph As HorzAlignment

        Public Property Caption As String
            Get
                Return m_caption
            End Get
            Set(value As String)
                m_caption = value
                Apply()
            End Set
        End Property

        Public Property GlyphAlignment As HorzAlignment
            Get
                Return m_glyph
            End Get
            Set(value As HorzAlignment)
                m_glyph = value
                Apply()
            End Set
        End Property

        Public Property GlyphVerticalAlignment As VertAlignment

        Friend Overrides Sub Apply()
            Dim c = TryCast(Owner, CheckEdit)
            If c IsNot Nothing Then c.ApplyProperties()
        End Sub
    End Class

End Namespace
