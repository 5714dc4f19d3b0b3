<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mod_TCPForm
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
        Me.components = New System.ComponentModel.Container()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TCP_ModbusAddress = New System.Windows.Forms.TextBox()
        Me.MetroLabel9 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel8 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel7 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel6 = New MetroFramework.Controls.MetroLabel()
        Me.TCP_AddressIP = New System.Windows.Forms.TextBox()
        Me.TCP_Port = New System.Windows.Forms.TextBox()
        Me.TCP_Timeout = New System.Windows.Forms.TextBox()
        Me.MetroLabel1 = New MetroFramework.Controls.MetroLabel()
        Me.En_MulDownload = New MetroFramework.Controls.MetroCheckBox()
        Me.Connect = New MetroFramework.Controls.MetroButton()
        Me.Disconnect = New MetroFramework.Controls.MetroButton()
        Me.IPScanner = New System.Windows.Forms.Button()
        Me.MetroLabel3 = New MetroFramework.Controls.MetroLabel()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.FileSel = New MetroFramework.Controls.MetroButton()
        Me.StatusLabel = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel2 = New MetroFramework.Controls.MetroLabel()
        Me.Start = New MetroFramework.Controls.MetroButton()
        Me.BootMode = New MetroFramework.Controls.MetroButton()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.StatusProgressBar = New MetroFramework.Controls.MetroProgressBar()
        Me.TextBox = New MetroFramework.Controls.MetroTextBox()
        Me.TransferFile = New System.Windows.Forms.OpenFileDialog()
        Me.Timer_Block = New System.Windows.Forms.Timer(Me.components)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(20, 60)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(630, 294)
        Me.SplitContainer1.SplitterDistance = 259
        Me.SplitContainer1.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(259, 294)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "TCP Connection Settings:"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TCP_ModbusAddress, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel9, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel8, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel7, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel6, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TCP_AddressIP, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TCP_Port, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TCP_Timeout, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel1, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.En_MulDownload, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Connect, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Disconnect, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.IPScanner, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel3, 0, 5)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 23)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 7
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(253, 268)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'TCP_ModbusAddress
        '
        Me.TCP_ModbusAddress.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TCP_ModbusAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TCP_ModbusAddress.Enabled = False
        Me.TCP_ModbusAddress.Font = New System.Drawing.Font("Segoe UI Semilight", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCP_ModbusAddress.Location = New System.Drawing.Point(139, 9)
        Me.TCP_ModbusAddress.Name = "TCP_ModbusAddress"
        Me.TCP_ModbusAddress.Size = New System.Drawing.Size(100, 19)
        Me.TCP_ModbusAddress.TabIndex = 15
        Me.TCP_ModbusAddress.Text = "247"
        '
        'MetroLabel9
        '
        Me.MetroLabel9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel9.AutoSize = True
        Me.MetroLabel9.Location = New System.Drawing.Point(7, 9)
        Me.MetroLabel9.Name = "MetroLabel9"
        Me.MetroLabel9.Size = New System.Drawing.Size(111, 19)
        Me.MetroLabel9.TabIndex = 5
        Me.MetroLabel9.Text = "Modbus Address:"
        '
        'MetroLabel8
        '
        Me.MetroLabel8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel8.AutoSize = True
        Me.MetroLabel8.Location = New System.Drawing.Point(14, 47)
        Me.MetroLabel8.Name = "MetroLabel8"
        Me.MetroLabel8.Size = New System.Drawing.Size(98, 19)
        Me.MetroLabel8.TabIndex = 6
        Me.MetroLabel8.Text = "Task Timer(ms):"
        '
        'MetroLabel7
        '
        Me.MetroLabel7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel7.AutoSize = True
        Me.MetroLabel7.Location = New System.Drawing.Point(44, 85)
        Me.MetroLabel7.Name = "MetroLabel7"
        Me.MetroLabel7.Size = New System.Drawing.Size(37, 19)
        Me.MetroLabel7.TabIndex = 7
        Me.MetroLabel7.Text = "Port:"
        '
        'MetroLabel6
        '
        Me.MetroLabel6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel6.AutoSize = True
        Me.MetroLabel6.Location = New System.Drawing.Point(26, 123)
        Me.MetroLabel6.Name = "MetroLabel6"
        Me.MetroLabel6.Size = New System.Drawing.Size(74, 19)
        Me.MetroLabel6.TabIndex = 8
        Me.MetroLabel6.Text = "Address IP:"
        '
        'TCP_AddressIP
        '
        Me.TCP_AddressIP.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TCP_AddressIP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TCP_AddressIP.Font = New System.Drawing.Font("Segoe UI Semilight", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCP_AddressIP.Location = New System.Drawing.Point(139, 123)
        Me.TCP_AddressIP.Name = "TCP_AddressIP"
        Me.TCP_AddressIP.Size = New System.Drawing.Size(100, 19)
        Me.TCP_AddressIP.TabIndex = 12
        Me.TCP_AddressIP.Text = "192.168.000.002"
        '
        'TCP_Port
        '
        Me.TCP_Port.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TCP_Port.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TCP_Port.Enabled = False
        Me.TCP_Port.Font = New System.Drawing.Font("Segoe UI Semilight", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCP_Port.Location = New System.Drawing.Point(139, 85)
        Me.TCP_Port.Name = "TCP_Port"
        Me.TCP_Port.Size = New System.Drawing.Size(100, 19)
        Me.TCP_Port.TabIndex = 13
        Me.TCP_Port.Text = "502"
        '
        'TCP_Timeout
        '
        Me.TCP_Timeout.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TCP_Timeout.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TCP_Timeout.Font = New System.Drawing.Font("Segoe UI Semilight", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCP_Timeout.Location = New System.Drawing.Point(139, 47)
        Me.TCP_Timeout.Name = "TCP_Timeout"
        Me.TCP_Timeout.Size = New System.Drawing.Size(100, 19)
        Me.TCP_Timeout.TabIndex = 14
        Me.TCP_Timeout.Text = "2000"
        '
        'MetroLabel1
        '
        Me.MetroLabel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel1.AutoSize = True
        Me.MetroLabel1.Location = New System.Drawing.Point(3, 161)
        Me.MetroLabel1.Name = "MetroLabel1"
        Me.MetroLabel1.Size = New System.Drawing.Size(120, 19)
        Me.MetroLabel1.TabIndex = 16
        Me.MetroLabel1.Text = "Multiple Download:"
        '
        'En_MulDownload
        '
        Me.En_MulDownload.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.En_MulDownload.AutoSize = True
        Me.En_MulDownload.Enabled = False
        Me.En_MulDownload.Location = New System.Drawing.Point(160, 163)
        Me.En_MulDownload.Name = "En_MulDownload"
        Me.En_MulDownload.Size = New System.Drawing.Size(58, 15)
        Me.En_MulDownload.Style = MetroFramework.MetroColorStyle.Silver
        Me.En_MulDownload.TabIndex = 17
        Me.En_MulDownload.Text = "Enable"
        Me.En_MulDownload.UseSelectable = True
        '
        'Connect
        '
        Me.Connect.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Connect.Location = New System.Drawing.Point(16, 231)
        Me.Connect.Name = "Connect"
        Me.Connect.Size = New System.Drawing.Size(93, 34)
        Me.Connect.Style = MetroFramework.MetroColorStyle.Silver
        Me.Connect.TabIndex = 9
        Me.Connect.Text = "Connect"
        Me.Connect.UseSelectable = True
        '
        'Disconnect
        '
        Me.Disconnect.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Disconnect.Location = New System.Drawing.Point(146, 231)
        Me.Disconnect.Name = "Disconnect"
        Me.Disconnect.Size = New System.Drawing.Size(87, 34)
        Me.Disconnect.Style = MetroFramework.MetroColorStyle.Silver
        Me.Disconnect.TabIndex = 10
        Me.Disconnect.Text = "Disconnect"
        Me.Disconnect.UseSelectable = True
        '
        'IPScanner
        '
        Me.IPScanner.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.IPScanner.Font = New System.Drawing.Font("Segoe UI Light", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IPScanner.Location = New System.Drawing.Point(149, 195)
        Me.IPScanner.Name = "IPScanner"
        Me.IPScanner.Size = New System.Drawing.Size(81, 28)
        Me.IPScanner.TabIndex = 18
        Me.IPScanner.Text = "IP Scanner"
        Me.IPScanner.UseVisualStyleBackColor = True
        '
        'MetroLabel3
        '
        Me.MetroLabel3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel3.AutoSize = True
        Me.MetroLabel3.Location = New System.Drawing.Point(24, 199)
        Me.MetroLabel3.Name = "MetroLabel3"
        Me.MetroLabel3.Size = New System.Drawing.Size(77, 19)
        Me.MetroLabel3.TabIndex = 19
        Me.MetroLabel3.Text = "IP selection:"
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.TableLayoutPanel2)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.TableLayoutPanel3)
        Me.SplitContainer2.Size = New System.Drawing.Size(367, 294)
        Me.SplitContainer2.SplitterDistance = 143
        Me.SplitContainer2.TabIndex = 0
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.FileSel, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.StatusLabel, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.MetroLabel2, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Start, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.BootMode, 1, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 4
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(367, 143)
        Me.TableLayoutPanel2.TabIndex = 1
        '
        'FileSel
        '
        Me.FileSel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FileSel.FontSize = MetroFramework.MetroButtonSize.Medium
        Me.FileSel.FontWeight = MetroFramework.MetroButtonWeight.Light
        Me.FileSel.Location = New System.Drawing.Point(203, 3)
        Me.FileSel.Name = "FileSel"
        Me.FileSel.Size = New System.Drawing.Size(106, 29)
        Me.FileSel.Style = MetroFramework.MetroColorStyle.Red
        Me.FileSel.TabIndex = 3
        Me.FileSel.Text = "File Selection"
        Me.FileSel.UseSelectable = True
        '
        'StatusLabel
        '
        Me.StatusLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StatusLabel.AutoSize = True
        Me.StatusLabel.Location = New System.Drawing.Point(149, 114)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(215, 19)
        Me.StatusLabel.TabIndex = 6
        Me.StatusLabel.Text = "-"
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MetroLabel2
        '
        Me.MetroLabel2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel2.AutoSize = True
        Me.MetroLabel2.Location = New System.Drawing.Point(50, 114)
        Me.MetroLabel2.Name = "MetroLabel2"
        Me.MetroLabel2.Size = New System.Drawing.Size(46, 19)
        Me.MetroLabel2.TabIndex = 1
        Me.MetroLabel2.Text = "Status:"
        '
        'Start
        '
        Me.Start.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Start.FontSize = MetroFramework.MetroButtonSize.Medium
        Me.Start.FontWeight = MetroFramework.MetroButtonWeight.Light
        Me.Start.Location = New System.Drawing.Point(203, 73)
        Me.Start.Name = "Start"
        Me.Start.Size = New System.Drawing.Size(106, 29)
        Me.Start.Style = MetroFramework.MetroColorStyle.Red
        Me.Start.TabIndex = 4
        Me.Start.Text = "Start"
        Me.Start.UseSelectable = True
        '
        'BootMode
        '
        Me.BootMode.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BootMode.FontSize = MetroFramework.MetroButtonSize.Medium
        Me.BootMode.FontWeight = MetroFramework.MetroButtonWeight.Light
        Me.BootMode.Location = New System.Drawing.Point(203, 38)
        Me.BootMode.Name = "BootMode"
        Me.BootMode.Size = New System.Drawing.Size(106, 29)
        Me.BootMode.Style = MetroFramework.MetroColorStyle.Red
        Me.BootMode.TabIndex = 5
        Me.BootMode.Text = "Bootloader Mode"
        Me.BootMode.UseSelectable = True
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.StatusProgressBar, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 83.33334!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(367, 147)
        Me.TableLayoutPanel3.TabIndex = 5
        '
        'StatusProgressBar
        '
        Me.StatusProgressBar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatusProgressBar.Location = New System.Drawing.Point(3, 125)
        Me.StatusProgressBar.Name = "StatusProgressBar"
        Me.StatusProgressBar.Size = New System.Drawing.Size(361, 19)
        Me.StatusProgressBar.Style = MetroFramework.MetroColorStyle.Silver
        Me.StatusProgressBar.TabIndex = 5
        '
        'TextBox
        '
        '
        '
        '
        Me.TextBox.CustomButton.FlatAppearance.BorderSize = 0
        Me.TextBox.CustomButton.Image = Nothing
        Me.TextBox.CustomButton.Location = New System.Drawing.Point(247, 2)
        Me.TextBox.CustomButton.Name = ""
        Me.TextBox.CustomButton.Size = New System.Drawing.Size(111, 111)
        Me.TextBox.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.TextBox.CustomButton.TabIndex = 1
        Me.TextBox.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.TextBox.CustomButton.UseSelectable = True
        Me.TextBox.CustomButton.Visible = False
        Me.TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.TextBox.FontWeight = MetroFramework.MetroTextBoxWeight.Light
        Me.TextBox.Lines = New String() {"Choose firmware binary file..."}
        Me.TextBox.Location = New System.Drawing.Point(3, 3)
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
        Me.TextBox.Size = New System.Drawing.Size(361, 116)
        Me.TextBox.TabIndex = 4
        Me.TextBox.Text = "Choose firmware binary file..."
        Me.TextBox.Theme = MetroFramework.MetroThemeStyle.Light
        Me.TextBox.UseSelectable = True
        Me.TextBox.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.TextBox.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'TransferFile
        '
        Me.TransferFile.FileName = "TransferFile"
        '
        'Timer_Block
        '
        Me.Timer_Block.Interval = 5
        '
        'Mod_TCPForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(670, 374)
        Me.Controls.Add(Me.SplitContainer1)
        Me.MaximizeBox = False
        Me.Name = "Mod_TCPForm"
        Me.Resizable = False
        Me.Style = MetroFramework.MetroColorStyle.Red
        Me.Text = "Upload Firmware"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents MetroLabel9 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel8 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel7 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel6 As MetroFramework.Controls.MetroLabel
    Friend WithEvents Connect As MetroFramework.Controls.MetroButton
    Friend WithEvents Disconnect As MetroFramework.Controls.MetroButton
    Friend WithEvents TCP_AddressIP As System.Windows.Forms.TextBox
    Friend WithEvents TCP_Port As System.Windows.Forms.TextBox
    Friend WithEvents TCP_Timeout As System.Windows.Forms.TextBox
    Friend WithEvents TCP_ModbusAddress As System.Windows.Forms.TextBox
    Friend WithEvents SplitContainer2 As SplitContainer
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents FileSel As MetroFramework.Controls.MetroButton
    Friend WithEvents Start As MetroFramework.Controls.MetroButton
    Friend WithEvents BootMode As MetroFramework.Controls.MetroButton
    Friend WithEvents StatusLabel As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel2 As MetroFramework.Controls.MetroLabel
    Friend WithEvents TextBox As MetroFramework.Controls.MetroTextBox
    Friend WithEvents TransferFile As OpenFileDialog
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents StatusProgressBar As MetroFramework.Controls.MetroProgressBar
    Friend WithEvents Timer_Block As Timer
    Friend WithEvents MetroLabel1 As MetroFramework.Controls.MetroLabel
    Friend WithEvents En_MulDownload As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents IPScanner As Button
    Friend WithEvents MetroLabel3 As MetroFramework.Controls.MetroLabel
End Class
