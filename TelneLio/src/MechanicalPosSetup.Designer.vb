<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MechanicalPosSetup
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
        Me.POSTableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.MetroLabel3 = New MetroFramework.Controls.MetroLabel()
        Me.POSComboBox = New MetroFramework.Controls.MetroComboBox()
        Me.POSTableLayoutPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'POSTableLayoutPanel
        '
        Me.POSTableLayoutPanel.ColumnCount = 2
        Me.POSTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 51.83947!))
        Me.POSTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 48.16053!))
        Me.POSTableLayoutPanel.Controls.Add(Me.MetroLabel3, 0, 0)
        Me.POSTableLayoutPanel.Controls.Add(Me.POSComboBox, 1, 0)
        Me.POSTableLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.POSTableLayoutPanel.Location = New System.Drawing.Point(20, 71)
        Me.POSTableLayoutPanel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.POSTableLayoutPanel.Name = "POSTableLayoutPanel"
        Me.POSTableLayoutPanel.RowCount = 1
        Me.POSTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.POSTableLayoutPanel.Size = New System.Drawing.Size(314, 51)
        Me.POSTableLayoutPanel.TabIndex = 2
        '
        'MetroLabel3
        '
        Me.MetroLabel3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel3.AutoSize = True
        Me.MetroLabel3.Location = New System.Drawing.Point(16, 16)
        Me.MetroLabel3.Name = "MetroLabel3"
        Me.MetroLabel3.Size = New System.Drawing.Size(129, 19)
        Me.MetroLabel3.TabIndex = 0
        Me.MetroLabel3.Text = "Position Unit Display:"
        '
        'POSComboBox
        '
        Me.POSComboBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.POSComboBox.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.POSComboBox.FontWeight = MetroFramework.MetroComboBoxWeight.Light
        Me.POSComboBox.FormattingEnabled = True
        Me.POSComboBox.ItemHeight = 19
        Me.POSComboBox.Items.AddRange(New Object() {"Count", "Degree"})
        Me.POSComboBox.Location = New System.Drawing.Point(177, 13)
        Me.POSComboBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.POSComboBox.Name = "POSComboBox"
        Me.POSComboBox.Size = New System.Drawing.Size(121, 25)
        Me.POSComboBox.Style = MetroFramework.MetroColorStyle.Red
        Me.POSComboBox.TabIndex = 1
        Me.POSComboBox.UseSelectable = True
        '
        'MechanicalPosSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(354, 142)
        Me.Controls.Add(Me.POSTableLayoutPanel)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "MechanicalPosSetup"
        Me.Padding = New System.Windows.Forms.Padding(20, 71, 20, 20)
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Style = MetroFramework.MetroColorStyle.Red
        Me.Text = "Mechanical Position Setup"
        Me.POSTableLayoutPanel.ResumeLayout(False)
        Me.POSTableLayoutPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents POSTableLayoutPanel As TableLayoutPanel
    Friend WithEvents MetroLabel3 As MetroFramework.Controls.MetroLabel
    Friend WithEvents POSComboBox As MetroFramework.Controls.MetroComboBox
End Class
