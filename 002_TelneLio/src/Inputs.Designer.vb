<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Inputs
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
        Me.InputsGroupBox = New System.Windows.Forms.GroupBox()
        Me.SuspendLayout()
        '
        'InputsGroupBox
        '
        Me.InputsGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InputsGroupBox.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.InputsGroupBox.Location = New System.Drawing.Point(0, 0)
        Me.InputsGroupBox.Name = "InputsGroupBox"
        Me.InputsGroupBox.Size = New System.Drawing.Size(800, 450)
        Me.InputsGroupBox.TabIndex = 0
        Me.InputsGroupBox.TabStop = False
        Me.InputsGroupBox.Text = "Inputs"
        '
        'Inputs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.InputsGroupBox)
        Me.Name = "Inputs"
        Me.Text = "Inputs"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents InputsGroupBox As GroupBox
End Class
