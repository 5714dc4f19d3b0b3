' Plain stand-in for DevExpress for this project: the XtraGrid types the programs use (GridControl with a GridView),
' written on WinForms from the programs' callers. The grid shows the rows of its DataSource in a DataGridView, one
' column per public property; a view column's Caption and Visible are shown on that column.
Imports System.ComponentModel

Namespace DevExpress.XtraGrid

    Public Class ViewCollection
        Inherits List(Of Views.Base.BaseView)
    End Class

    Public Class GridControl
        Inherits Control
        Implements ISupportInitialize
        Friend ReadOnly Grid As New DataGridView
        Private m_view As Views.Base.BaseView

        Public Sub New()
            Grid.Dock = DockStyle.Fill
            Grid.ReadOnly = True
            Grid.AllowUserToAddRows = False
            Grid.AllowUserToDeleteRows = False
            Grid.RowHeadersVisible = False
            Grid.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            Grid.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            Grid.BackgroundColor = SystemColors.Window
            Controls.Add(Grid)
            AddHandler Grid.DataBindingComplete, Sub(s, e) ApplyColumns()
        End Sub

        Public ReadOnly Property ViewCollection As New ViewCollection
        ''' <summary>
        ''' Only stored here, so no hints appear on the grid. DevExpress's GridControl shows its
        ''' hints through the controller set here.
        ''' </summary>
        Public Property ToolTipController As DevExpress.Utils.ToolTipController

        Public Property MainView As Views.Base.BaseView
            Get
                Return m_view
            End Get
            Set(value As Views.Base.BaseView)
                m_view = value
                If value IsNot Nothing Then value.GridControl = Me
            End Set
        End Property

        Public Property DataSource As Object
            Get
                Return Grid.DataSource
            End Get
            Set(value As Object)
                Grid.DataSource = value
                ApplyColumns()
            End Set
        End Property

        ''' <summary>Shows the captions and visibility the view's columns hold.</summary>
        Friend Sub ApplyColumns()
            Dim gv = TryCast(m_view, Views.Grid.GridView)
            If gv Is Nothing Then Return
            For Each c In gv.Columns.Known.Values
                Dim col = Grid.Columns(c.FieldName)
                If col Is Nothing Then Continue For
                If c.Caption IsNot Nothing Then col.HeaderText = c.Caption
                col.Visible = c.Visible
            Next
        End Sub

        ''' <summary>
        ''' Empty here, and so is EndInit, so changes made between them take effect at once.
        ''' DevExpress's GridControl holds back layout updates until EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Columns

    Public Class GridColumn
        Friend View As Views.Grid.GridView
        Private m_caption As String
        Private m_visible As Boolean = True

        Friend FieldName As String

        Public Property Caption As String
            Get
                Return If(m_caption, FieldName)
            End Get
            Set(value As String)
                m_caption = value
                View?.GridControl?.ApplyColumns()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return m_visible
            End Get
            Set(value As Boolean)
                m_visible = value
                View?.GridControl?.ApplyColumns()
            End Set
        End Property
    End Class

    ''' <summary>The view's columns: one for each property of the data source's items.</summary>
    Public Class GridColumnCollection
        Friend View As Views.Grid.GridView
        Friend ReadOnly Known As New Dictionary(Of String, GridColumn)

        ''' <summary>
        ''' A column is made on its first lookup if the data source's items have that property, and
        ''' null comes back otherwise. DevExpress's indexer only finds columns already in the
        ''' collection and creates none.
        ''' </summary>
        Default Public ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                Dim col As GridColumn = Nothing
                If Known.TryGetValue(fieldName, col) Then Return col
                Dim src = View?.GridControl?.DataSource
                If src Is Nothing Then Return Nothing
                If ListBindingHelper.GetListItemProperties(src).Find(fieldName, False) Is Nothing Then Return Nothing
                col = New GridColumn With {.FieldName = fieldName, .View = View}
                Known(fieldName) = col
                Return col
            End Get
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Base
    Public Class BaseView
        Inherits Component
        Implements ISupportInitialize
        Public Property Name As String
        Public Property GridControl As GridControl
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid
    Public Class GridView
        Inherits Base.BaseView

        Public Sub New()
            Columns.View = Me
        End Sub

        Public ReadOnly Property Columns As New DevExpress.XtraGrid.Columns.GridColumnCollection

        ''' <summary>Focuses the last row.</summary>
        Public Sub MoveLast()
            Dim g = GridControl?.Grid
            If g Is Nothing OrElse g.Rows.Count = 0 Then Return
            Dim last = g.Rows(g.Rows.Count - 1)
            For Each c As DataGridViewCell In last.Cells
                If c.Visible Then
                    g.CurrentCell = c
                    Exit For
                End If
            Next
            last.Selected = True
        End Sub
    End Class
End Namespace
