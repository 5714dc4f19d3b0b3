<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Generate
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.ADSettingsButton = New System.Windows.Forms.Button()
        Me.TextBox = New MetroFramework.Controls.MetroTextBox()
        Me.GenerationLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.ChooseBinButton = New MetroFramework.Controls.MetroButton()
        Me.FileTypeComboBox = New MetroFramework.Controls.MetroComboBox()
        Me.GenerateHelpButton = New System.Windows.Forms.Button()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.GenerateSaveFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.GenerateHEXSaveFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.OpenHEXFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GenerationLayoutPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 65.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.ADSettingsButton, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.GenerationLayoutPanel, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.GenerateHelpButton, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(20, 60)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 80.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(458, 236)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'ADSettingsButton
        '
        Me.ADSettingsButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ADSettingsButton.FlatAppearance.BorderSize = 0
        Me.ADSettingsButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ADSettingsButton.Font = New System.Drawing.Font("Segoe UI Light", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADSettingsButton.ForeColor = System.Drawing.Color.Firebrick
        Me.ADSettingsButton.Location = New System.Drawing.Point(331, 210)
        Me.ADSettingsButton.Name = "ADSettingsButton"
        Me.ADSettingsButton.Size = New System.Drawing.Size(124, 23)
        Me.ADSettingsButton.TabIndex = 0
        Me.ADSettingsButton.Text = "Advanced tool..."
        Me.ADSettingsButton.UseVisualStyleBackColor = True
        '
        'TextBox
        '
        Me.TextBox.CustomButton.FlatAppearance.BorderSize = 0
        Me.TextBox.CustomButton.Image = Nothing
        Me.TextBox.CustomButton.Location = New System.Drawing.Point(112, 2)
        Me.TextBox.CustomButton.Name = ""
        Me.TextBox.CustomButton.Size = New System.Drawing.Size(177, 177)
        Me.TextBox.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.TextBox.CustomButton.TabIndex = 1
        Me.TextBox.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.TextBox.CustomButton.UseSelectable = True
        Me.TextBox.CustomButton.Visible = False
        Me.TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.TextBox.FontWeight = MetroFramework.MetroTextBoxWeight.Light
        Me.TextBox.Lines = New String() {"Choose binary file..."}
        Me.TextBox.Location = New System.Drawing.Point(163, 3)
        Me.TextBox.MaxLength = 32767
        Me.TextBox.Multiline = True
        Me.TextBox.Name = "TextBox"
        Me.TextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox.SelectedText = ""
        Me.TextBox.SelectionLength = 0
        Me.TextBox.SelectionStart = 0
        Me.TextBox.ShortcutsEnabled = True
        Me.TextBox.ShowClearButton = True
        Me.TextBox.Size = New System.Drawing.Size(292, 182)
        Me.TextBox.TabIndex = 2
        Me.TextBox.Text = "Choose binary file..."
        Me.TextBox.Theme = MetroFramework.MetroThemeStyle.Light
        Me.TextBox.UseSelectable = True
        Me.TextBox.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.TextBox.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'GenerationLayoutPanel
        '
        Me.GenerationLayoutPanel.ColumnCount = 1
        Me.GenerationLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.GenerationLayoutPanel.Controls.Add(Me.ChooseBinButton, 0, 0)
        Me.GenerationLayoutPanel.Controls.Add(Me.FileTypeComboBox, 0, 1)
        Me.GenerationLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GenerationLayoutPanel.Location = New System.Drawing.Point(3, 3)
        Me.GenerationLayoutPanel.Name = "GenerationLayoutPanel"
        Me.GenerationLayoutPanel.RowCount = 2
        Me.GenerationLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.GenerationLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.GenerationLayoutPanel.Size = New System.Drawing.Size(154, 182)
        Me.GenerationLayoutPanel.TabIndex = 3
        '
        'ChooseBinButton
        '
        Me.ChooseBinButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ChooseBinButton.FontSize = MetroFramework.MetroButtonSize.Medium
        Me.ChooseBinButton.FontWeight = MetroFramework.MetroButtonWeight.Light
        Me.ChooseBinButton.Location = New System.Drawing.Point(14, 30)
        Me.ChooseBinButton.Name = "ChooseBinButton"
        Me.ChooseBinButton.Size = New System.Drawing.Size(126, 30)
        Me.ChooseBinButton.TabIndex = 1
        Me.ChooseBinButton.Text = "Open Binary File"
        Me.ChooseBinButton.UseSelectable = True
        '
        'FileTypeComboBox
        '
        Me.FileTypeComboBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FileTypeComboBox.FontWeight = MetroFramework.MetroComboBoxWeight.Light
        Me.FileTypeComboBox.FormattingEnabled = True
        Me.FileTypeComboBox.ItemHeight = 23
        Me.FileTypeComboBox.Items.AddRange(New Object() {"BIN", "HEX"})
        Me.FileTypeComboBox.Location = New System.Drawing.Point(15, 122)
        Me.FileTypeComboBox.Name = "FileTypeComboBox"
        Me.FileTypeComboBox.Size = New System.Drawing.Size(124, 29)
        Me.FileTypeComboBox.Style = MetroFramework.MetroColorStyle.Red
        Me.FileTypeComboBox.TabIndex = 2
        Me.FileTypeComboBox.UseSelectable = True
        '
        'GenerateHelpButton
        '
        Me.GenerateHelpButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GenerateHelpButton.BackgroundImage = My.Resources.Resources.icons8_aiuto_96
        Me.GenerateHelpButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GenerateHelpButton.Location = New System.Drawing.Point(3, 191)
        Me.GenerateHelpButton.Name = "GenerateHelpButton"
        Me.GenerateHelpButton.Size = New System.Drawing.Size(42, 42)
        Me.GenerateHelpButton.TabIndex = 4
        Me.GenerateHelpButton.UseVisualStyleBackColor = True
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.FileName = "OpenBinFile"
        '
        'GenerateSaveFileDialog
        '
        Me.GenerateSaveFileDialog.Filter = "Binary files (*.bin)|*.bin"
        '
        'GenerateHEXSaveFileDialog
        '
        Me.GenerateHEXSaveFileDialog.Filter = "Hex files (*.hex)|*.hex"
        '
        'OpenHEXFileDialog
        '
        Me.OpenHEXFileDialog.FileName = "OpenBinFile"
        '
        'Generate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(498, 316)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "Generate"
        Me.ShowIcon = False
        Me.Style = MetroFramework.MetroColorStyle.Red
        Me.Text = "Generate Bin File"
        Me.TopMost = True
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GenerationLayoutPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents ADSettingsButton As Button
    Friend WithEvents ChooseBinButton As MetroFramework.Controls.MetroButton
    Friend WithEvents TextBox As MetroFramework.Controls.MetroTextBox
    Friend WithEvents OpenFileDialog As OpenFileDialog
    Friend WithEvents GenerateSaveFileDialog As SaveFileDialog
    Friend WithEvents GenerationLayoutPanel As TableLayoutPanel
    Friend WithEvents FileTypeComboBox As MetroFramework.Controls.MetroComboBox
    Friend WithEvents GenerateHEXSaveFileDialog As SaveFileDialog
    Friend WithEvents OpenHEXFileDialog As OpenFileDialog
    Friend WithEvents GenerateHelpButton As Button
End Class
