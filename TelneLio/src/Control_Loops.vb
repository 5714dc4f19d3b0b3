' Declares the form class with public base address and mode fields and private timing, thread and
' value fields, builds its controls on construction, and releases its component container on
' disposal.
Imports MetroFramework
Imports System.ComponentModel
Imports System.Threading
Imports System.Drawing.Drawing2D
Imports System.Data.SqlClient
Imports EasyModbus


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Control_Loops
    Inherits System.Windows.Forms.Form

    'Requis par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Public m_BaseAddress As Integer
    Public m_BaseOutput As Integer
    Public m_BaseInput As Integer

    Dim mTime As Integer
    Dim mTick As Long
    Dim trd As Thread
    Dim mStart As Boolean
    Public mMode As Integer
    Dim mResolution As Long
    Dim aVal0 As Object
    Dim aVal1 As Object
    Dim aVal2 As Object

    ''' <summary>
    ''' InitializeComponent creates and lays out the form's controls, so it must run before any of
    ''' them are used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form's cleanup still runs even if disposing the
        ' components throws.
        Try
            ' The container is only touched when disposing is True, meaning an explicit Dispose
            ' call rather than finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
