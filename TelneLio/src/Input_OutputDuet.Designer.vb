<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Input_OutputDuet
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GroupBox_Form = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AI_Offset = New DevExpress.XtraEditors.TextEdit()
        Me.InOutTimer = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox_Form.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.AI_Offset.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox_Form
        '
        Me.GroupBox_Form.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupBox_Form.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox_Form.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.GroupBox_Form.Name = "GroupBox_Form"
        Me.GroupBox_Form.Size = New System.Drawing.Size(800, 450)
        Me.GroupBox_Form.TabIndex = 0
        Me.GroupBox_Form.TabStop = False
        Me.GroupBox_Form.Text = "Input / Output"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.AI_Offset, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Analog input offset:"
        '
        'AI_Offset
        '
        Me.AI_Offset.Name = "AI_Offset"
        Me.AI_Offset.Size = New System.Drawing.Size(140, 22)
        Me.AI_Offset.TabIndex = 132
        '
        'InOutTimer
        '
        '
        'Input_OutputDuet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.GroupBox_Form)
        Me.Name = "Input_OutputDuet"
        Me.Text = "Input / Output"
        CType(Me.AI_Offset.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.GroupBox_Form.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox_Form As GroupBox
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Label1 As Label
    Friend WithEvents AI_Offset As DevExpress.XtraEditors.TextEdit
    Friend WithEvents InOutTimer As Timer
End Class
