' Declares part of a Windows Forms window that holds offset fields, a first-read flag, a public
' axis value and a cancellation source, and frees its designer components when disposed.
Imports System.Windows.Forms.DataVisualization.Charting
Imports DevExpress.XtraEditors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Run
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Dim AddressOffesetIn As Integer
    Dim AddressOffesetPar As Integer
    Dim AddressOffesetout As Integer
    ''' <summary>
    ''' Starts False.
    ''' </summary>
    Dim FirstRead As Boolean = False
    Public AxisVal As Integer

    Private RunTaskCts As Threading.CancellationTokenSource

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so the base form is disposed even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
