<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UpgradeFirmware_Form
    Inherits MetroFramework.Forms.MetroForm

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.CanOpenUpgradeButton = New MetroFramework.Controls.MetroButton()
        Me.MetroLabel1 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel2 = New MetroFramework.Controls.MetroLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.FWUgradeButton = New MetroFramework.Controls.MetroButton()
        Me.FWUpgradeHelpButton = New MetroFramework.Controls.MetroButton()
        Me.FirmwareUpgrade_ToolTip = New MetroFramework.Components.MetroToolTip()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.54!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 38.46154!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 38.46!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.53846!))
        Me.TableLayoutPanel1.Controls.Add(Me.CanOpenUpgradeButton, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel1, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel2, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBox1, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBox2, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.FWUgradeButton, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.FWUpgradeHelpButton, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(20, 60)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 21.58274!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 44.96403!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.45324!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(401, 195)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'CanOpenUpgradeButton
        '
        Me.CanOpenUpgradeButton.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.CanOpenUpgradeButton.BackgroundImage = My.Resources.Resources.CanOpen_Logo
        Me.CanOpenUpgradeButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.CanOpenUpgradeButton.Enabled = False
        Me.CanOpenUpgradeButton.Location = New System.Drawing.Point(242, 56)
        Me.CanOpenUpgradeButton.Name = "CanOpenUpgradeButton"
        Me.CanOpenUpgradeButton.Size = New System.Drawing.Size(70, 70)
        Me.CanOpenUpgradeButton.Style = MetroFramework.MetroColorStyle.Red
        Me.CanOpenUpgradeButton.TabIndex = 0
        Me.CanOpenUpgradeButton.UseSelectable = True
        '
        'MetroLabel1
        '
        Me.MetroLabel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel1.AutoSize = True
        Me.MetroLabel1.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel1.Location = New System.Drawing.Point(86, 8)
        Me.MetroLabel1.Name = "MetroLabel1"
        Me.MetroLabel1.Size = New System.Drawing.Size(74, 25)
        Me.MetroLabel1.TabIndex = 1
        Me.MetroLabel1.Text = "Modbus"
        '
        'MetroLabel2
        '
        Me.MetroLabel2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel2.AutoSize = True
        Me.MetroLabel2.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel2.Location = New System.Drawing.Point(232, 8)
        Me.MetroLabel2.Name = "MetroLabel2"
        Me.MetroLabel2.Size = New System.Drawing.Size(90, 25)
        Me.MetroLabel2.TabIndex = 2
        Me.MetroLabel2.Text = "CanOpen "
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.Led_Green
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(108, 132)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        Me.FirmwareUpgrade_ToolTip.SetToolTip(Me.PictureBox1, "Modbus Avilable")
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.Led_Black
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(262, 132)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 4
        Me.PictureBox2.TabStop = False
        Me.FirmwareUpgrade_ToolTip.SetToolTip(Me.PictureBox2, "CanOpen Unavailable")
        '
        'FWUgradeButton
        '
        Me.FWUgradeButton.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.FWUgradeButton.BackgroundImage = My.Resources.Resources.modbus_icon
        Me.FWUgradeButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.FWUgradeButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FWUgradeButton.Location = New System.Drawing.Point(88, 56)
        Me.FWUgradeButton.Name = "FWUgradeButton"
        Me.FWUgradeButton.Size = New System.Drawing.Size(70, 70)
        Me.FWUgradeButton.Style = MetroFramework.MetroColorStyle.Red
        Me.FWUgradeButton.TabIndex = 5
        Me.FirmwareUpgrade_ToolTip.SetToolTip(Me.FWUgradeButton, "Open a new interface for upgrading firmware")
        Me.FWUgradeButton.UseSelectable = True
        '
        'FWUpgradeHelpButton
        '
        Me.FWUpgradeHelpButton.BackgroundImage = My.Resources.Resources.icons8_aiuto_96
        Me.FWUpgradeHelpButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FWUpgradeHelpButton.Location = New System.Drawing.Point(3, 3)
        Me.FWUpgradeHelpButton.Name = "FWUpgradeHelpButton"
        Me.FWUpgradeHelpButton.Size = New System.Drawing.Size(30, 30)
        Me.FWUpgradeHelpButton.TabIndex = 14
        Me.FWUpgradeHelpButton.UseSelectable = True
        '
        'FirmwareUpgrade_ToolTip
        '
        Me.FirmwareUpgrade_ToolTip.Style = MetroFramework.MetroColorStyle.Red
        Me.FirmwareUpgrade_ToolTip.StyleManager = Nothing
        Me.FirmwareUpgrade_ToolTip.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'UpgradeFirmware_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(441, 275)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "UpgradeFirmware_Form"
        Me.Resizable = False
        Me.Style = MetroFramework.MetroColorStyle.Red
        Me.Text = "Firmware Upgrade"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents CanOpenUpgradeButton As MetroFramework.Controls.MetroButton
    Friend WithEvents MetroLabel1 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel2 As MetroFramework.Controls.MetroLabel
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents FWUgradeButton As MetroFramework.Controls.MetroButton
    Friend WithEvents FirmwareUpgrade_ToolTip As MetroFramework.Components.MetroToolTip
    Friend WithEvents FWUpgradeHelpButton As MetroFramework.Controls.MetroButton
End Class
