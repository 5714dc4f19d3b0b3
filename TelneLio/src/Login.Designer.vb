<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class LogIn
    Inherits MetroFramework.Forms.MetroForm

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LogIn))
        Me.LoginTableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.PadLockPictureBox = New System.Windows.Forms.PictureBox()
        Me.CloseButton = New MetroFramework.Controls.MetroButton()
        Me.MetroLabel1 = New MetroFramework.Controls.MetroLabel()
        Me.VisibleButton = New MetroFramework.Controls.MetroButton()
        Me.PasswordTextBox = New MetroFramework.Controls.MetroTextBox()
        Me.Log_In_ToolTIP = New MetroFramework.Components.MetroToolTip()
        Me.UnlockPictureBox = New System.Windows.Forms.PictureBox()
        Me.LoginTableLayoutPanel.SuspendLayout()
        CType(Me.PadLockPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnlockPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LoginTableLayoutPanel
        '
        Me.LoginTableLayoutPanel.ColumnCount = 3
        Me.LoginTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.LoginTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.LoginTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.LoginTableLayoutPanel.Controls.Add(Me.PadLockPictureBox, 0, 1)
        Me.LoginTableLayoutPanel.Controls.Add(Me.CloseButton, 2, 2)
        Me.LoginTableLayoutPanel.Controls.Add(Me.MetroLabel1, 1, 0)
        Me.LoginTableLayoutPanel.Controls.Add(Me.VisibleButton, 2, 1)
        Me.LoginTableLayoutPanel.Controls.Add(Me.PasswordTextBox, 1, 1)
        Me.LoginTableLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LoginTableLayoutPanel.Location = New System.Drawing.Point(20, 60)
        Me.LoginTableLayoutPanel.Name = "LoginTableLayoutPanel"
        Me.LoginTableLayoutPanel.RowCount = 3
        Me.LoginTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 29.41176!))
        Me.LoginTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 41.17647!))
        Me.LoginTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 29.41176!))
        Me.LoginTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.LoginTableLayoutPanel.Size = New System.Drawing.Size(360, 140)
        Me.LoginTableLayoutPanel.TabIndex = 0
        '
        'PadLockPictureBox
        '
        Me.PadLockPictureBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PadLockPictureBox.Image = My.Resources.icons8_lucchetto_96
        Me.PadLockPictureBox.Location = New System.Drawing.Point(16, 49)
        Me.PadLockPictureBox.Name = "PadLockPictureBox"
        Me.PadLockPictureBox.Size = New System.Drawing.Size(40, 40)
        Me.PadLockPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PadLockPictureBox.TabIndex = 0
        Me.PadLockPictureBox.TabStop = False
        '
        'CloseButton
        '
        Me.CloseButton.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CloseButton.Location = New System.Drawing.Point(291, 107)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(66, 23)
        Me.CloseButton.TabIndex = 1
        Me.CloseButton.Text = "Close"
        Me.CloseButton.UseSelectable = True
        '
        'MetroLabel1
        '
        Me.MetroLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MetroLabel1.AutoSize = True
        Me.MetroLabel1.Location = New System.Drawing.Point(75, 22)
        Me.MetroLabel1.Name = "MetroLabel1"
        Me.MetroLabel1.Size = New System.Drawing.Size(66, 19)
        Me.MetroLabel1.TabIndex = 2
        Me.MetroLabel1.Text = "Password:"
        '
        'VisibleButton
        '
        Me.VisibleButton.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.VisibleButton.BackgroundImage = My.Resources.icons8_eye_96
        Me.VisibleButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.VisibleButton.Location = New System.Drawing.Point(291, 54)
        Me.VisibleButton.Name = "VisibleButton"
        Me.VisibleButton.Size = New System.Drawing.Size(30, 30)
        Me.VisibleButton.TabIndex = 3
        Me.Log_In_ToolTIP.SetToolTip(Me.VisibleButton, "Show/Hide Password")
        Me.VisibleButton.UseSelectable = True
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.Anchor = System.Windows.Forms.AnchorStyles.None
        '
        '
        '
        Me.PasswordTextBox.CustomButton.Image = Nothing
        Me.PasswordTextBox.CustomButton.Location = New System.Drawing.Point(188, 1)
        Me.PasswordTextBox.CustomButton.Name = ""
        Me.PasswordTextBox.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.PasswordTextBox.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.PasswordTextBox.CustomButton.TabIndex = 1
        Me.PasswordTextBox.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.PasswordTextBox.CustomButton.UseSelectable = True
        Me.PasswordTextBox.CustomButton.Visible = False
        Me.PasswordTextBox.Lines = New String(-1) {}
        Me.PasswordTextBox.Location = New System.Drawing.Point(75, 58)
        Me.PasswordTextBox.MaxLength = 10
        Me.PasswordTextBox.Name = "PasswordTextBox"
        Me.PasswordTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordTextBox.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.PasswordTextBox.SelectedText = ""
        Me.PasswordTextBox.SelectionLength = 0
        Me.PasswordTextBox.SelectionStart = 0
        Me.PasswordTextBox.ShortcutsEnabled = True
        Me.PasswordTextBox.Size = New System.Drawing.Size(210, 23)
        Me.PasswordTextBox.TabIndex = 4
        Me.PasswordTextBox.UseSelectable = True
        Me.PasswordTextBox.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.PasswordTextBox.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'Log_In_ToolTIP
        '
        Me.Log_In_ToolTIP.Style = MetroFramework.MetroColorStyle.Blue
        Me.Log_In_ToolTIP.StyleManager = Nothing
        Me.Log_In_ToolTIP.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'UnlockPictureBox
        '
        Me.UnlockPictureBox.BackColor = System.Drawing.Color.Transparent
        Me.UnlockPictureBox.Enabled = False
        Me.UnlockPictureBox.Image = CType(resources.GetObject("UnlockPictureBox.Image"), System.Drawing.Image)
        Me.UnlockPictureBox.Location = New System.Drawing.Point(152, 78)
        Me.UnlockPictureBox.Name = "UnlockPictureBox"
        Me.UnlockPictureBox.Size = New System.Drawing.Size(100, 100)
        Me.UnlockPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.UnlockPictureBox.TabIndex = 1
        Me.UnlockPictureBox.TabStop = False
        Me.UnlockPictureBox.Visible = False
        '
        'LogIn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 220)
        Me.ControlBox = False
        Me.Controls.Add(Me.UnlockPictureBox)
        Me.Controls.Add(Me.LoginTableLayoutPanel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LogIn"
        Me.Resizable = False
        Me.Style = MetroFramework.MetroColorStyle.Red
        Me.Text = "Advanced User Login"
        Me.LoginTableLayoutPanel.ResumeLayout(False)
        Me.LoginTableLayoutPanel.PerformLayout()
        CType(Me.PadLockPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnlockPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LoginTableLayoutPanel As TableLayoutPanel
    Friend WithEvents PadLockPictureBox As PictureBox
    Friend WithEvents CloseButton As MetroFramework.Controls.MetroButton
    Friend WithEvents MetroLabel1 As MetroFramework.Controls.MetroLabel
    Friend WithEvents VisibleButton As MetroFramework.Controls.MetroButton
    Friend WithEvents Log_In_ToolTIP As MetroFramework.Components.MetroToolTip
    Friend WithEvents PasswordTextBox As MetroFramework.Controls.MetroTextBox
    Friend WithEvents UnlockPictureBox As PictureBox
End Class
