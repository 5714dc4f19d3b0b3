' Declares state for the main form, which is a MetroForm: channel description arrays, cancellation
' sources and delay values for two chart tasks and a CanOpen task, and a fault-history menu item.
Imports System
Imports System.IO.Ports
Imports Ixxat.Vci4
Imports Ixxat.Vci4.Bal
Imports Ixxat.Vci4.Bal.Can
Imports Ixxat.Vci4.Bal.Lin
Imports Ixxat.Vci4.Bal.Dio
Imports System.Threading
Imports System.ComponentModel
Imports System.Threading.Thread
Imports MetroFramework.Forms
Imports MetroFramework.Controls
Imports DevExpress.XtraEditors
Imports DevExpress.XtraCharts
Imports DevExpress.XtraGauges.Core.Base
Imports DevExpress.XtraGauges.Win
Imports DevExpress.XtraGauges.Core.Model
Imports DevExpress.XtraGauges.Core.Drawing
Imports EasyModbus
Imports EasyModbus.Exceptions
Imports System.Resources
Imports System.Data.SQLite


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainForm
    Inherits MetroFramework.Forms.MetroForm

    ''' <summary>
    ''' These arrays are declared without a size and stay Nothing until assigned, so indexing them
    ''' earlier throws.
    ''' </summary>
    Public Channel_ID() As Integer
    Public Channel_Names() As String
    Public Channel_Scaler() As Decimal
    Public Channel_Sign() As String
    Public Channel_Axis() As String
    ''' <summary>
    ''' Conversion factors are held as String, unlike the Decimal scalers, so they must be parsed
    ''' before arithmetic.
    ''' </summary>
    Public Channel_ConvFac() As String
    Private Loaded_Check As Boolean
    Private Channel_Duet() As Integer
    Public Channel_Mode() As String

    ''' <summary>
    ''' Starts as Nothing, so code that cancels the chart task must check for Nothing first.
    ''' </summary>
    Public AX1_ChartTaskCts As CancellationTokenSource
    Public AX1_ChartDelay As Integer = 100

    Public AX2_ChartTaskCts As CancellationTokenSource
    Public AX2_ChartDelay As Integer = 100
    Public CanOpenTaskCts As CancellationTokenSource

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to this item's events.
    ''' </summary>
    Friend WithEvents FaultHistoryButton As ToolStripMenuItem

End Class
