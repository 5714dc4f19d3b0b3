' Declares the controls of a Windows Forms window: two analog channels, each with a value label,
' filter, offset and safe-zero text boxes, an offset button and an enable check box, plus two
' pairs of output check boxes, a timer and a tooltip. The constructor calls InitializeComponent,
' and Dispose releases the shared component container before the base form.
Imports System.Data.SqlClient
Imports System.Drawing.Text
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Input_OutputWELVINIA
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents like the other controls, so handlers elsewhere in the class can bind to
    ''' it through Handles clauses.
    ''' </summary>
    Friend WithEvents InOutToolTip As MetroFramework.Components.MetroToolTip
    Friend WithEvents AnalogInEnableAx1CheckBox As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents AnalogInEnableAX2CheckBox As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents AI1_Val As MetroFramework.Controls.MetroLabel
    Friend WithEvents AI2_Val As MetroFramework.Controls.MetroLabel
    ''' <summary>
    ''' This is a Windows Forms timer, so its Tick events run on the form's UI thread and may touch
    ''' these controls directly.
    ''' </summary>
    Friend WithEvents InOutTimer As System.Windows.Forms.Timer
    Friend WithEvents TableLayoutPanel11 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel12 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents DOut1AX2CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DOut2AX2CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DOut1AX1CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DOut2AX1CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' The filter, offset and safe-zero boxes come in one triple per analog channel and mirror each
    ''' other by the suffix 1 or 2.
    ''' </summary>
    Friend WithEvents AI1_Filter As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AI1_Offset As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AI1_SafeZero As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AI2_Filter As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AI2_Offset As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AI2_SafeZero As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TableLayoutPanel13 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents A_OffsetButton1 As MetroFramework.Controls.MetroButton
    Friend WithEvents TableLayoutPanel14 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents A_OffsetButton2 As MetroFramework.Controls.MetroButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox

    'definisco l'aiuto per la form della tabella delle corrispondenze
    Dim HelpDrive As New CustomHelpBox
    ''' <summary>
    ''' Both arrays start as Nothing, so any code that reads them must check for Nothing before
    ''' indexing.
    ''' </summary>
    Public Input_Val() As String = Nothing 'variabile di appoggio per caricare velocemente i dati programmati
    Public Output_Val() As String = Nothing 'variabile di appoggio per caricare velocemente i dati programmati
    ''' <summary>
    ''' Each form instance creates its own empty table.
    ''' </summary>
    Private DataTab As New DataTable

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components stays Nothing when no container was needed, and it is released only on an
            ' explicit Dispose call, where disposing is True.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placing the base call in Finally makes it run even if disposing the container
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
