<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CustomHelpBox
    Inherits MetroFramework.Forms.MetroForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CustomHelpBox))
        Me.PictureBoxConvFacHelp = New System.Windows.Forms.PictureBox()
        Me.OkHelpButton = New MetroFramework.Controls.MetroButton()
        CType(Me.PictureBoxConvFacHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBoxConvFacHelp
        '
        Me.PictureBoxConvFacHelp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBoxConvFacHelp.Image = Global.TelneLio.My.Resources.Resources.Help_SpeedConversionFactor
        Me.PictureBoxConvFacHelp.Location = New System.Drawing.Point(20, 68)
        Me.PictureBoxConvFacHelp.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBoxConvFacHelp.Name = "PictureBoxConvFacHelp"
        Me.PictureBoxConvFacHelp.Size = New System.Drawing.Size(545, 282)
        Me.PictureBoxConvFacHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxConvFacHelp.TabIndex = 0
        Me.PictureBoxConvFacHelp.TabStop = False
        '
        'OkHelpButton
        '
        Me.OkHelpButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OkHelpButton.Location = New System.Drawing.Point(500, 324)
        Me.OkHelpButton.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.OkHelpButton.Name = "OkHelpButton"
        Me.OkHelpButton.Size = New System.Drawing.Size(62, 22)
        Me.OkHelpButton.Style = MetroFramework.MetroColorStyle.Red
        Me.OkHelpButton.TabIndex = 1
        Me.OkHelpButton.Text = "Ok"
        Me.OkHelpButton.UseSelectable = True
        '
        'CustomHelpBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(585, 373)
        Me.ControlBox = False
        Me.Controls.Add(Me.OkHelpButton)
        Me.Controls.Add(Me.PictureBoxConvFacHelp)
        Me.Font = New System.Drawing.Font("Segoe UI Light", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "CustomHelpBox"
        Me.Padding = New System.Windows.Forms.Padding(20, 68, 20, 23)
        Me.ShowIcon = False
        Me.Style = MetroFramework.MetroColorStyle.Red
        Me.Text = "CustomHelpBox"
        Me.TopMost = True
        CType(Me.PictureBoxConvFacHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PictureBoxConvFacHelp As PictureBox
    Friend WithEvents OkHelpButton As MetroFramework.Controls.MetroButton
End Class
