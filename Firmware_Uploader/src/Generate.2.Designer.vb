<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Generate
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

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.ADSettingsButton = New System.Windows.Forms.Button()
        Me.ChooseBinButton = New MetroFramework.Controls.MetroButton()
        Me.TextBox = New MetroFramework.Controls.MetroTextBox()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 65.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.ADSettingsButton, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.ChooseBinButton, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox, 1, 0)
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
        'ChooseBinButton
        '
        Me.ChooseBinButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ChooseBinButton.FontSize = MetroFramework.MetroButtonSize.Medium
        Me.ChooseBinButton.FontWeight = MetroFramework.MetroButtonWeight.Light
        Me.ChooseBinButton.Location = New System.Drawing.Point(17, 79)
        Me.ChooseBinButton.Name = "ChooseBinButton"
        Me.ChooseBinButton.Size = New System.Drawing.Size(126, 30)
        Me.ChooseBinButton.TabIndex = 1
        Me.ChooseBinButton.Text = "Open Binary File"
        Me.ChooseBinButton.UseSelectable = True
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
        'OpenFileDialog
        '
        Me.OpenFileDialog.FileName = "OpenBinFile"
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
        Me.ResumeLayout(False)

    End Sub

End Class
