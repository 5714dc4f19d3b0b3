<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Status_Control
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
        Me.StatusGroupBox = New System.Windows.Forms.GroupBox()
        Me.s_Bit14_CheckBox = New System.Windows.Forms.CheckBox()
        Me.StatusGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusGroupBox
        '
        Me.StatusGroupBox.Controls.Add(Me.s_Bit14_CheckBox)
        Me.StatusGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatusGroupBox.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.StatusGroupBox.Name = "StatusGroupBox"
        Me.StatusGroupBox.Size = New System.Drawing.Size(800, 450)
        Me.StatusGroupBox.TabIndex = 0
        Me.StatusGroupBox.TabStop = False
        Me.StatusGroupBox.Text = "Status Control"
        '
        's_Bit14_CheckBox
        '
        Me.s_Bit14_CheckBox.AutoCheck = False
        Me.s_Bit14_CheckBox.AutoSize = True
        Me.s_Bit14_CheckBox.Location = New System.Drawing.Point(20, 40)
        Me.s_Bit14_CheckBox.Name = "s_Bit14_CheckBox"
        Me.s_Bit14_CheckBox.TabIndex = 14
        Me.s_Bit14_CheckBox.Text = "Bit 14"
        '
        'Status_Control
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.StatusGroupBox)
        Me.Name = "Status_Control"
        Me.Text = "Status Control"
        Me.StatusGroupBox.ResumeLayout(False)
        Me.StatusGroupBox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents StatusGroupBox As GroupBox
    Friend WithEvents s_Bit14_CheckBox As CheckBox
End Class
