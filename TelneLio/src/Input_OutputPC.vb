' Declares the window's controls and state for a Windows Forms dialog: combo boxes, DevExpress
' text editors, check boxes, labels, buttons, a timer and a tooltip, grouped in table layout
' panels. The constructor builds them through InitializeComponent, and Dispose releases the
' designer's component container. A few form-level fields hold a data table, two string arrays and
' four integers.
Imports DevExpress.XtraEditors
Imports System.Data.OleDb
Imports System.Threading
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Input_OutputPC
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Form dispose run even if releasing the component container
        ' throws.
        Try
            ' disposing is False on the finalizer path, where managed objects must not be touched,
            ' and components stays Nothing when the form has no non-visual components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods in this class attach to these controls' events with Handles clauses.
    ''' </summary>
    Friend WithEvents PolarityIn2AX1 As MetroFramework.Controls.MetroComboBox
    Friend WithEvents PolarityAnalogIn1AX1 As MetroFramework.Controls.MetroComboBox
    Friend WithEvents PolarityIn2AX2 As MetroFramework.Controls.MetroComboBox
    Friend WithEvents PolarityAnalogIn1AX2 As MetroFramework.Controls.MetroComboBox
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so its handlers can update controls
    ''' directly.
    ''' </summary>
    Friend WithEvents PCInOutTimer As System.Windows.Forms.Timer
    Friend WithEvents PCInOutToolTip As MetroFramework.Components.MetroToolTip
    Friend WithEvents TableLayoutPanel11 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Out1AX2CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Err2CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TableLayoutPanel12 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Err1CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Out1AX1CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents AI1_Offset As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AI1_SafeZero As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AI1_Filter As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AI2_Offset As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AI2_SafeZero As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AI2_Filter As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TableLayoutPanel13 As TableLayoutPanel
    Friend WithEvents A_OffsetButton1 As MetroFramework.Controls.MetroButton
    Friend WithEvents TableLayoutPanel14 As TableLayoutPanel
    Friend WithEvents A_OffsetButton2 As MetroFramework.Controls.MetroButton
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents PCInOutApplyButton As DevExpress.XtraEditors.SimpleButton

    Private HelpDrive As New CustomHelpBox()
    ''' <summary>
    ''' Starts with no columns or rows.
    ''' </summary>
    Dim DataTab As New DataTable
    ''' <summary>
    ''' Public and Nothing until some code assigns it, so readers must check for Nothing before
    ''' indexing.
    ''' </summary>
    Public Input_Val As String() = Nothing

    Public Output_Val As String() = Nothing
    ''' <summary>
    ''' Integer fields start at 0 until assigned.
    ''' </summary>
    Dim LEDOut1 As Integer
    Dim LEDOut2 As Integer
    Dim LEDOut3 As Integer
    Dim LEDOut4 As Integer

    ''' <summary>
    ''' Field initializers run before InitializeComponent, so HelpDrive and DataTab already exist
    ''' when the controls are created.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
