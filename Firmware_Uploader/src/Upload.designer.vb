<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Upload
    Inherits MetroFramework.Forms.MetroForm

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.MetroLabel1 = New MetroFramework.Controls.MetroLabel()
        Me.M_PortComboBox = New MetroFramework.Controls.MetroComboBox()
        Me.FileSel = New MetroFramework.Controls.MetroButton()
        Me.BootMode = New MetroFramework.Controls.MetroButton()
        Me.Start = New MetroFramework.Controls.MetroButton()
        Me.StatusLabel = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel2 = New MetroFramework.Controls.MetroLabel()
        Me.TextBox = New MetroFramework.Controls.MetroTextBox()
        Me.StatusProgressBar = New MetroFramework.Controls.MetroProgressBar()
        Me.TransferFile = New System.Windows.Forms.OpenFileDialog()
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Block = New System.Windows.Forms.Timer(Me.components)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(20, 60)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.StatusProgressBar)
        Me.SplitContainer1.Size = New System.Drawing.Size(565, 272)
        Me.SplitContainer1.SplitterDistance = 237
        Me.SplitContainer1.TabIndex = 0
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.TableLayoutPanel1)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.TextBox)
        Me.SplitContainer2.Size = New System.Drawing.Size(565, 237)
        Me.SplitContainer2.SplitterDistance = 304
        Me.SplitContainer2.TabIndex = 0
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.M_PortComboBox, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.FileSel, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.BootMode, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Start, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.StatusLabel, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel2, 0, 4)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(304, 237)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'MetroLabel1
        '
        Me.MetroLabel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel1.AutoSize = True
        Me.MetroLabel1.Location = New System.Drawing.Point(23, 14)
        Me.MetroLabel1.Name = "MetroLabel1"
        Me.MetroLabel1.Size = New System.Drawing.Size(74, 19)
        Me.MetroLabel1.TabIndex = 0
        Me.MetroLabel1.Text = "Serial port:"
        '
        'M_PortComboBox
        '
        Me.M_PortComboBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M_PortComboBox.FontWeight = MetroFramework.MetroComboBoxWeight.Light
        Me.M_PortComboBox.FormattingEnabled = True
        Me.M_PortComboBox.ItemHeight = 23
        Me.M_PortComboBox.Location = New System.Drawing.Point(152, 9)
        Me.M_PortComboBox.Name = "M_PortComboBox"
        Me.M_PortComboBox.Size = New System.Drawing.Size(121, 29)
        Me.M_PortComboBox.Style = MetroFramework.MetroColorStyle.Red
        Me.M_PortComboBox.TabIndex = 2
        Me.M_PortComboBox.UseSelectable = True
        '
        'FileSel
        '
        Me.FileSel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FileSel.FontSize = MetroFramework.MetroButtonSize.Medium
        Me.FileSel.FontWeight = MetroFramework.MetroButtonWeight.Light
        Me.FileSel.Location = New System.Drawing.Point(159, 55)
        Me.FileSel.Name = "FileSel"
        Me.FileSel.Size = New System.Drawing.Size(106, 30)
        Me.FileSel.Style = MetroFramework.MetroColorStyle.Red
        Me.FileSel.TabIndex = 3
        Me.FileSel.Text = "File Selection"
        Me.FileSel.UseSelectable = True
        '
        'BootMode
        '
        Me.BootMode.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BootMode.FontSize = MetroFramework.MetroButtonSize.Medium
        Me.BootMode.FontWeight = MetroFramework.MetroButtonWeight.Light
        Me.BootMode.Location = New System.Drawing.Point(159, 144)
        Me.BootMode.Name = "BootMode"
        Me.BootMode.Size = New System.Drawing.Size(106, 41)
        Me.BootMode.Style = MetroFramework.MetroColorStyle.Red
        Me.BootMode.TabIndex = 5
        Me.BootMode.Text = "Bootloader Mode"
        Me.BootMode.UseSelectable = True
        '
        'Start
        '
        Me.Start.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Start.FontSize = MetroFramework.MetroButtonSize.Medium
        Me.Start.FontWeight = MetroFramework.MetroButtonWeight.Light
        Me.Start.Location = New System.Drawing.Point(159, 102)
        Me.Start.Name = "Start"
        Me.Start.Size = New System.Drawing.Size(106, 30)
        Me.Start.Style = MetroFramework.MetroColorStyle.Red
        Me.Start.TabIndex = 4
        Me.Start.Text = "Start"
        Me.Start.UseSelectable = True
        '
        'StatusLabel
        '
        Me.StatusLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StatusLabel.AutoSize = True
        Me.StatusLabel.Location = New System.Drawing.Point(124, 203)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(177, 19)
        Me.StatusLabel.TabIndex = 6
        Me.StatusLabel.Text = "-"
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MetroLabel2
        '
        Me.MetroLabel2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel2.AutoSize = True
        Me.MetroLabel2.Location = New System.Drawing.Point(37, 203)
        Me.MetroLabel2.Name = "MetroLabel2"
        Me.MetroLabel2.Size = New System.Drawing.Size(46, 19)
        Me.MetroLabel2.TabIndex = 1
        Me.MetroLabel2.Text = "Status:"
        '
        'TextBox
        '
        Me.TextBox.CustomButton.FlatAppearance.BorderSize = 0
        Me.TextBox.CustomButton.Image = Nothing
        Me.TextBox.CustomButton.Location = New System.Drawing.Point(21, 1)
        Me.TextBox.CustomButton.Name = ""
        Me.TextBox.CustomButton.Size = New System.Drawing.Size(235, 235)
        Me.TextBox.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.TextBox.CustomButton.TabIndex = 1
        Me.TextBox.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.TextBox.CustomButton.UseSelectable = True
        Me.TextBox.CustomButton.Visible = False
        Me.TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.TextBox.FontWeight = MetroFramework.MetroTextBoxWeight.Light
        Me.TextBox.Lines = New String() {"Choose firmware binary file..."}
        Me.TextBox.Location = New System.Drawing.Point(0, 0)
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
        Me.TextBox.Size = New System.Drawing.Size(257, 237)
        Me.TextBox.TabIndex = 3
        Me.TextBox.Text = "Choose firmware binary file..."
        Me.TextBox.Theme = MetroFramework.MetroThemeStyle.Light
        Me.TextBox.UseSelectable = True
        Me.TextBox.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.TextBox.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'StatusProgressBar
        '
        Me.StatusProgressBar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatusProgressBar.Location = New System.Drawing.Point(0, 0)
        Me.StatusProgressBar.Name = "StatusProgressBar"
        Me.StatusProgressBar.Size = New System.Drawing.Size(565, 31)
        Me.StatusProgressBar.Style = MetroFramework.MetroColorStyle.Silver
        Me.StatusProgressBar.TabIndex = 0
        '
        'TransferFile
        '
        Me.TransferFile.DefaultExt = """.bin"""
        Me.TransferFile.FileName = "TransferFile"
        '
        'Timer
        '
        Me.Timer.Interval = 50
        '
        'Timer_Block
        '
        Me.Timer_Block.Interval = 40
        '
        'Upload
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(605, 352)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "Upload"
        Me.ShowIcon = False
        Me.Style = MetroFramework.MetroColorStyle.Red
        Me.Text = "Upload Firmware"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents StatusProgressBar As MetroFramework.Controls.MetroProgressBar
    Friend WithEvents SplitContainer2 As SplitContainer
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents TextBox As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel1 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel2 As MetroFramework.Controls.MetroLabel
    Friend WithEvents M_PortComboBox As MetroFramework.Controls.MetroComboBox
    Friend WithEvents FileSel As MetroFramework.Controls.MetroButton
    Friend WithEvents Start As MetroFramework.Controls.MetroButton
    Friend WithEvents BootMode As MetroFramework.Controls.MetroButton
    Friend WithEvents StatusLabel As MetroFramework.Controls.MetroLabel
    Friend WithEvents TransferFile As OpenFileDialog
    Friend WithEvents Timer As System.Windows.Forms.Timer
    Friend WithEvents Timer_Block As System.Windows.Forms.Timer
    Public WithEvents SerialCOM As IO.Ports.SerialPort
End Class
