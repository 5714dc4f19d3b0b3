<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Motor_Details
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Motor_Details))
        Me.FirmwareVersionTextBox = New MetroFramework.Controls.MetroTextBox()
        Me.MotorDetailsCloseButton = New System.Windows.Forms.Button()
        Me.SerialNoTextBox = New MetroFramework.Controls.MetroTextBox()
        Me.RevNoTextBox = New MetroFramework.Controls.MetroTextBox()
        Me.ProductCodeTextBox = New MetroFramework.Controls.MetroTextBox()
        Me.VendorIDTextBox = New MetroFramework.Controls.MetroTextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FirmwareVersionTextBox
        '
        Me.FirmwareVersionTextBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        '
        '
        '
        Me.FirmwareVersionTextBox.CustomButton.Image = Nothing
        Me.FirmwareVersionTextBox.CustomButton.Location = New System.Drawing.Point(119, 1)
        Me.FirmwareVersionTextBox.CustomButton.Name = ""
        Me.FirmwareVersionTextBox.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.FirmwareVersionTextBox.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.FirmwareVersionTextBox.CustomButton.TabIndex = 1
        Me.FirmwareVersionTextBox.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.FirmwareVersionTextBox.CustomButton.UseSelectable = True
        Me.FirmwareVersionTextBox.CustomButton.Visible = False
        Me.FirmwareVersionTextBox.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.FirmwareVersionTextBox.FontWeight = MetroFramework.MetroTextBoxWeight.Light
        Me.FirmwareVersionTextBox.Lines = New String() {"0"}
        Me.FirmwareVersionTextBox.Location = New System.Drawing.Point(248, 86)
        Me.FirmwareVersionTextBox.MaxLength = 32767
        Me.FirmwareVersionTextBox.Name = "FirmwareVersionTextBox"
        Me.FirmwareVersionTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.FirmwareVersionTextBox.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.FirmwareVersionTextBox.SelectedText = ""
        Me.FirmwareVersionTextBox.SelectionLength = 0
        Me.FirmwareVersionTextBox.SelectionStart = 0
        Me.FirmwareVersionTextBox.ShortcutsEnabled = True
        Me.FirmwareVersionTextBox.Size = New System.Drawing.Size(141, 23)
        Me.FirmwareVersionTextBox.TabIndex = 14
        Me.FirmwareVersionTextBox.Text = "0"
        Me.FirmwareVersionTextBox.UseSelectable = True
        Me.FirmwareVersionTextBox.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.FirmwareVersionTextBox.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'MotorDetailsCloseButton
        '
        Me.MotorDetailsCloseButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MotorDetailsCloseButton.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.MotorDetailsCloseButton.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Control
        Me.MotorDetailsCloseButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.MotorDetailsCloseButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MotorDetailsCloseButton.Font = New System.Drawing.Font("Segoe UI Light", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotorDetailsCloseButton.Location = New System.Drawing.Point(413, 3)
        Me.MotorDetailsCloseButton.Name = "MotorDetailsCloseButton"
        Me.MotorDetailsCloseButton.Size = New System.Drawing.Size(75, 23)
        Me.MotorDetailsCloseButton.TabIndex = 12
        Me.MotorDetailsCloseButton.Text = "Close"
        Me.MotorDetailsCloseButton.UseVisualStyleBackColor = True
        '
        'SerialNoTextBox
        '
        Me.SerialNoTextBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        '
        '
        '
        Me.SerialNoTextBox.CustomButton.Image = Nothing
        Me.SerialNoTextBox.CustomButton.Location = New System.Drawing.Point(119, 1)
        Me.SerialNoTextBox.CustomButton.Name = ""
        Me.SerialNoTextBox.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.SerialNoTextBox.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.SerialNoTextBox.CustomButton.TabIndex = 1
        Me.SerialNoTextBox.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.SerialNoTextBox.CustomButton.UseSelectable = True
        Me.SerialNoTextBox.CustomButton.Visible = False
        Me.SerialNoTextBox.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.SerialNoTextBox.FontWeight = MetroFramework.MetroTextBoxWeight.Light
        Me.SerialNoTextBox.Lines = New String() {"0"}
        Me.SerialNoTextBox.Location = New System.Drawing.Point(248, 242)
        Me.SerialNoTextBox.MaxLength = 32767
        Me.SerialNoTextBox.Name = "SerialNoTextBox"
        Me.SerialNoTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.SerialNoTextBox.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.SerialNoTextBox.SelectedText = ""
        Me.SerialNoTextBox.SelectionLength = 0
        Me.SerialNoTextBox.SelectionStart = 0
        Me.SerialNoTextBox.ShortcutsEnabled = True
        Me.SerialNoTextBox.Size = New System.Drawing.Size(141, 23)
        Me.SerialNoTextBox.TabIndex = 11
        Me.SerialNoTextBox.Text = "0"
        Me.SerialNoTextBox.UseSelectable = True
        Me.SerialNoTextBox.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.SerialNoTextBox.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'RevNoTextBox
        '
        Me.RevNoTextBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        '
        '
        '
        Me.RevNoTextBox.CustomButton.Image = Nothing
        Me.RevNoTextBox.CustomButton.Location = New System.Drawing.Point(119, 1)
        Me.RevNoTextBox.CustomButton.Name = ""
        Me.RevNoTextBox.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.RevNoTextBox.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.RevNoTextBox.CustomButton.TabIndex = 1
        Me.RevNoTextBox.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.RevNoTextBox.CustomButton.UseSelectable = True
        Me.RevNoTextBox.CustomButton.Visible = False
        Me.RevNoTextBox.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.RevNoTextBox.FontWeight = MetroFramework.MetroTextBoxWeight.Light
        Me.RevNoTextBox.Lines = New String() {"0"}
        Me.RevNoTextBox.Location = New System.Drawing.Point(248, 203)
        Me.RevNoTextBox.MaxLength = 32767
        Me.RevNoTextBox.Name = "RevNoTextBox"
        Me.RevNoTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.RevNoTextBox.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.RevNoTextBox.SelectedText = ""
        Me.RevNoTextBox.SelectionLength = 0
        Me.RevNoTextBox.SelectionStart = 0
        Me.RevNoTextBox.ShortcutsEnabled = True
        Me.RevNoTextBox.Size = New System.Drawing.Size(141, 23)
        Me.RevNoTextBox.TabIndex = 10
        Me.RevNoTextBox.Text = "0"
        Me.RevNoTextBox.UseSelectable = True
        Me.RevNoTextBox.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.RevNoTextBox.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'ProductCodeTextBox
        '
        Me.ProductCodeTextBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        '
        '
        '
        Me.ProductCodeTextBox.CustomButton.Image = Nothing
        Me.ProductCodeTextBox.CustomButton.Location = New System.Drawing.Point(119, 1)
        Me.ProductCodeTextBox.CustomButton.Name = ""
        Me.ProductCodeTextBox.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.ProductCodeTextBox.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.ProductCodeTextBox.CustomButton.TabIndex = 1
        Me.ProductCodeTextBox.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.ProductCodeTextBox.CustomButton.UseSelectable = True
        Me.ProductCodeTextBox.CustomButton.Visible = False
        Me.ProductCodeTextBox.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.ProductCodeTextBox.FontWeight = MetroFramework.MetroTextBoxWeight.Light
        Me.ProductCodeTextBox.Lines = New String() {"0"}
        Me.ProductCodeTextBox.Location = New System.Drawing.Point(248, 164)
        Me.ProductCodeTextBox.MaxLength = 32767
        Me.ProductCodeTextBox.Name = "ProductCodeTextBox"
        Me.ProductCodeTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ProductCodeTextBox.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.ProductCodeTextBox.SelectedText = ""
        Me.ProductCodeTextBox.SelectionLength = 0
        Me.ProductCodeTextBox.SelectionStart = 0
        Me.ProductCodeTextBox.ShortcutsEnabled = True
        Me.ProductCodeTextBox.Size = New System.Drawing.Size(141, 23)
        Me.ProductCodeTextBox.TabIndex = 9
        Me.ProductCodeTextBox.Text = "0"
        Me.ProductCodeTextBox.UseSelectable = True
        Me.ProductCodeTextBox.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.ProductCodeTextBox.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'VendorIDTextBox
        '
        Me.VendorIDTextBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        '
        '
        '
        Me.VendorIDTextBox.CustomButton.Image = Nothing
        Me.VendorIDTextBox.CustomButton.Location = New System.Drawing.Point(119, 1)
        Me.VendorIDTextBox.CustomButton.Name = ""
        Me.VendorIDTextBox.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.VendorIDTextBox.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.VendorIDTextBox.CustomButton.TabIndex = 1
        Me.VendorIDTextBox.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.VendorIDTextBox.CustomButton.UseSelectable = True
        Me.VendorIDTextBox.CustomButton.Visible = False
        Me.VendorIDTextBox.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.VendorIDTextBox.FontWeight = MetroFramework.MetroTextBoxWeight.Light
        Me.VendorIDTextBox.Lines = New String() {"0"}
        Me.VendorIDTextBox.Location = New System.Drawing.Point(248, 125)
        Me.VendorIDTextBox.MaxLength = 32767
        Me.VendorIDTextBox.Name = "VendorIDTextBox"
        Me.VendorIDTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.VendorIDTextBox.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.VendorIDTextBox.SelectedText = ""
        Me.VendorIDTextBox.SelectionLength = 0
        Me.VendorIDTextBox.SelectionStart = 0
        Me.VendorIDTextBox.ShortcutsEnabled = True
        Me.VendorIDTextBox.Size = New System.Drawing.Size(141, 23)
        Me.VendorIDTextBox.TabIndex = 8
        Me.VendorIDTextBox.Text = "0"
        Me.VendorIDTextBox.UseSelectable = True
        Me.VendorIDTextBox.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.VendorIDTextBox.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = My.Resources.Resources.icons8_view_details_96
        Me.PictureBox1.Location = New System.Drawing.Point(448, 276)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(40, 34)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.SerialNoTextBox, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.ProductCodeTextBox, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.RevNoTextBox, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.VendorIDTextBox, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.FirmwareVersionTextBox, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBox1, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.MotorDetailsCloseButton, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 0, 6)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(20, 60)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 8
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(491, 313)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.Label1.Location = New System.Drawing.Point(3, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(221, 38)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Note: Only Expert users can use this parameter window"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label2.Location = New System.Drawing.Point(116, 87)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(126, 21)
        Me.Label2.TabIndex = 143
        Me.Label2.Text = "Firmware Version:"
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label3.Location = New System.Drawing.Point(161, 126)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(81, 21)
        Me.Label3.TabIndex = 144
        Me.Label3.Text = "Vendor ID:"
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label4.Location = New System.Drawing.Point(135, 165)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(107, 21)
        Me.Label4.TabIndex = 145
        Me.Label4.Text = "Product Code:"
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label5.Location = New System.Drawing.Point(142, 204)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 21)
        Me.Label5.TabIndex = 146
        Me.Label5.Text = "Rev. Number:"
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label6.Location = New System.Drawing.Point(133, 243)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(109, 21)
        Me.Label6.TabIndex = 147
        Me.Label6.Text = "Serial Number:"
        '
        'Motor_Details
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(531, 393)
        Me.ControlBox = False
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Motor_Details"
        Me.Style = MetroFramework.MetroColorStyle.Red
        Me.Text = "Drive Details"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents SerialNoTextBox As MetroFramework.Controls.MetroTextBox
    Friend WithEvents RevNoTextBox As MetroFramework.Controls.MetroTextBox
    Friend WithEvents ProductCodeTextBox As MetroFramework.Controls.MetroTextBox
    Friend WithEvents VendorIDTextBox As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MotorDetailsCloseButton As Button
    Friend WithEvents FirmwareVersionTextBox As MetroFramework.Controls.MetroTextBox
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
End Class
