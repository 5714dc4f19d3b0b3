<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Motor_Data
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
        Me.MotorDataGroupBox = New System.Windows.Forms.GroupBox()
        Me.MotorDataTableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Poles = New DevExpress.XtraEditors.TextEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Resistance = New DevExpress.XtraEditors.TextEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Inductance = New DevExpress.XtraEditors.TextEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Kt = New DevExpress.XtraEditors.TextEdit()
        Me.FeedbackDataTableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PosFeedbackPhase = New DevExpress.XtraEditors.TextEdit()
        Me.MotorDataGroupBox.SuspendLayout()
        Me.MotorDataTableLayoutPanel.SuspendLayout()
        Me.FeedbackDataTableLayoutPanel.SuspendLayout()
        CType(Me.Poles.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Resistance.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Inductance.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PosFeedbackPhase.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MotorDataGroupBox
        '
        Me.MotorDataGroupBox.Controls.Add(Me.MotorDataTableLayoutPanel)
        Me.MotorDataGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MotorDataGroupBox.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.MotorDataGroupBox.Name = "MotorDataGroupBox"
        Me.MotorDataGroupBox.Size = New System.Drawing.Size(800, 450)
        Me.MotorDataGroupBox.TabIndex = 0
        Me.MotorDataGroupBox.TabStop = False
        Me.MotorDataGroupBox.Text = "Motor Data"
        '
        'MotorDataTableLayoutPanel
        '
        Me.MotorDataTableLayoutPanel.ColumnCount = 2
        Me.MotorDataTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.MotorDataTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.MotorDataTableLayoutPanel.Controls.Add(Me.Label1, 0, 0)
        Me.MotorDataTableLayoutPanel.Controls.Add(Me.Poles, 1, 0)
        Me.MotorDataTableLayoutPanel.Controls.Add(Me.Label2, 0, 1)
        Me.MotorDataTableLayoutPanel.Controls.Add(Me.Resistance, 1, 1)
        Me.MotorDataTableLayoutPanel.Controls.Add(Me.Label3, 0, 2)
        Me.MotorDataTableLayoutPanel.Controls.Add(Me.Inductance, 1, 2)
        Me.MotorDataTableLayoutPanel.Controls.Add(Me.Label4, 0, 3)
        Me.MotorDataTableLayoutPanel.Controls.Add(Me.Kt, 1, 3)
        Me.MotorDataTableLayoutPanel.Controls.Add(Me.FeedbackDataTableLayoutPanel, 0, 4)
        Me.MotorDataTableLayoutPanel.SetColumnSpan(Me.FeedbackDataTableLayoutPanel, 2)
        Me.MotorDataTableLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MotorDataTableLayoutPanel.Name = "MotorDataTableLayoutPanel"
        Me.MotorDataTableLayoutPanel.RowCount = 6
        Me.MotorDataTableLayoutPanel.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Poles:"
        '
        'Poles
        '
        Me.Poles.Name = "Poles"
        Me.Poles.ReadOnly = True
        Me.Poles.Size = New System.Drawing.Size(140, 22)
        Me.Poles.TabIndex = 13
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Resistance:"
        '
        'Resistance
        '
        Me.Resistance.Name = "Resistance"
        Me.Resistance.ReadOnly = True
        Me.Resistance.Size = New System.Drawing.Size(140, 22)
        Me.Resistance.TabIndex = 18
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Inductance:"
        '
        'Inductance
        '
        Me.Inductance.Name = "Inductance"
        Me.Inductance.ReadOnly = True
        Me.Inductance.Size = New System.Drawing.Size(140, 22)
        Me.Inductance.TabIndex = 19
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Kt:"
        '
        'Kt
        '
        Me.Kt.Name = "Kt"
        Me.Kt.ReadOnly = True
        Me.Kt.Size = New System.Drawing.Size(140, 22)
        Me.Kt.TabIndex = 16
        '
        'FeedbackDataTableLayoutPanel
        '
        Me.FeedbackDataTableLayoutPanel.ColumnCount = 2
        Me.FeedbackDataTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.FeedbackDataTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.FeedbackDataTableLayoutPanel.Controls.Add(Me.Label5, 0, 0)
        Me.FeedbackDataTableLayoutPanel.Controls.Add(Me.PosFeedbackPhase, 1, 0)
        Me.FeedbackDataTableLayoutPanel.Enabled = False
        Me.FeedbackDataTableLayoutPanel.Name = "FeedbackDataTableLayoutPanel"
        Me.FeedbackDataTableLayoutPanel.RowCount = 1
        Me.FeedbackDataTableLayoutPanel.Size = New System.Drawing.Size(360, 30)
        Me.FeedbackDataTableLayoutPanel.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Position feedback phase:"
        '
        'PosFeedbackPhase
        '
        Me.PosFeedbackPhase.Name = "PosFeedbackPhase"
        Me.PosFeedbackPhase.Size = New System.Drawing.Size(140, 22)
        Me.PosFeedbackPhase.TabIndex = 101
        '
        'Motor_Data
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.MotorDataGroupBox)
        Me.Name = "Motor_Data"
        Me.Text = "Motor Data"
        CType(Me.Poles.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Resistance.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Inductance.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PosFeedbackPhase.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FeedbackDataTableLayoutPanel.ResumeLayout(False)
        Me.FeedbackDataTableLayoutPanel.PerformLayout()
        Me.MotorDataTableLayoutPanel.ResumeLayout(False)
        Me.MotorDataTableLayoutPanel.PerformLayout()
        Me.MotorDataGroupBox.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MotorDataGroupBox As GroupBox
    Friend WithEvents MotorDataTableLayoutPanel As TableLayoutPanel
    Friend WithEvents Label1 As Label
    Friend WithEvents Poles As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label2 As Label
    Friend WithEvents Resistance As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As Label
    Friend WithEvents Inductance As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label4 As Label
    Friend WithEvents Kt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FeedbackDataTableLayoutPanel As TableLayoutPanel
    Friend WithEvents Label5 As Label
    Friend WithEvents PosFeedbackPhase As DevExpress.XtraEditors.TextEdit
End Class
