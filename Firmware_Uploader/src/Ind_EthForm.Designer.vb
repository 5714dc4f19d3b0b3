<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Ind_EthForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Ind_EthForm))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.FileDropDownButton = New System.Windows.Forms.ToolStripDropDownButton()
        Me.OpenBinFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenZipFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutDropDownButton = New System.Windows.Forms.ToolStripDropDownButton()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.MACAddCoComboBox = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.StatusStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.EthSplitContainer = New System.Windows.Forms.SplitContainer()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.SubNETval = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel1 = New MetroFramework.Controls.MetroLabel()
        Me.WaitPictureBox = New System.Windows.Forms.PictureBox()
        Me.ScanButton = New MetroFramework.Controls.MetroButton()
        Me.StopScanButton = New MetroFramework.Controls.MetroButton()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.IpAddressList = New System.Windows.Forms.DataGridView()
        Me.IP_ADDRESS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.STATUS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MACAddress = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel()
        Me.SelectButton = New MetroFramework.Controls.MetroButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.ManualSelButton = New MetroFramework.Controls.MetroButton()
        Me.MetroLabel5 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel10 = New MetroFramework.Controls.MetroLabel()
        Me.Start_IP = New System.Windows.Forms.TextBox()
        Me.Last_IP = New System.Windows.Forms.TextBox()
        Me.MetroTabControl1 = New MetroFramework.Controls.MetroTabControl()
        Me.ModbusTCPTabPage = New MetroFramework.Controls.MetroTabPage()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.TCP_ModbusAddress = New System.Windows.Forms.TextBox()
        Me.MetroLabel9 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel8 = New MetroFramework.Controls.MetroLabel()
        Me.TCP_Timeout = New System.Windows.Forms.TextBox()
        Me.TCP_AddressIP = New System.Windows.Forms.TextBox()
        Me.MetroLabel6 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel2 = New MetroFramework.Controls.MetroLabel()
        Me.TCP_Port = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel14 = New MetroFramework.Controls.MetroLabel()
        Me.A_AddressIP = New MetroFramework.Controls.MetroLabel()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.FileSel = New MetroFramework.Controls.MetroButton()
        Me.Start = New MetroFramework.Controls.MetroButton()
        Me.TransferTypeComboBox = New MetroFramework.Controls.MetroComboBox()
        Me.MetroLabel4 = New MetroFramework.Controls.MetroLabel()
        Me.SaveCheckBox = New MetroFramework.Controls.MetroCheckBox()
        Me.MetroLabel12 = New MetroFramework.Controls.MetroLabel()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.StatusProgressBar = New MetroFramework.Controls.MetroProgressBar()
        Me.TextBox = New MetroFramework.Controls.MetroTextBox()
        Me.HTTPTabPage = New MetroFramework.Controls.MetroTabPage()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.ProdDateLabel = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel23 = New MetroFramework.Controls.MetroLabel()
        Me.HRevLabel = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel21 = New MetroFramework.Controls.MetroLabel()
        Me.HComLabel = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel19 = New MetroFramework.Controls.MetroLabel()
        Me.SerNoLabel = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel17 = New MetroFramework.Controls.MetroLabel()
        Me.DevNoLabel = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel15 = New MetroFramework.Controls.MetroLabel()
        Me.DevClassLabel = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel13 = New MetroFramework.Controls.MetroLabel()
        Me.ManufLabel = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel11 = New MetroFramework.Controls.MetroLabel()
        Me.MCAddLabel = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel7 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel3 = New MetroFramework.Controls.MetroLabel()
        Me.UptimeLabel = New MetroFramework.Controls.MetroLabel()
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.MetroLabel16 = New MetroFramework.Controls.MetroLabel()
        Me.HttpFileSel = New MetroFramework.Controls.MetroButton()
        Me.TransferZip = New MetroFramework.Controls.MetroButton()
        Me.A_HttpAddressIP = New MetroFramework.Controls.MetroLabel()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.HttpProgressBar = New MetroFramework.Controls.MetroProgressBar()
        Me.HttpTextBox = New MetroFramework.Controls.MetroTextBox()
        Me.BackgroundWorkerIPScan = New System.ComponentModel.BackgroundWorker()
        Me.Timer_Block = New System.Windows.Forms.Timer(Me.components)
        Me.TransferFile = New System.Windows.Forms.OpenFileDialog()
        Me.HttpOpenFile = New System.Windows.Forms.OpenFileDialog()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Transfer_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.TCPTransfer_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.Saving_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.EthTool_ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolStrip1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.ToolStrip3.SuspendLayout()
        CType(Me.EthSplitContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EthSplitContainer.Panel1.SuspendLayout()
        Me.EthSplitContainer.Panel2.SuspendLayout()
        Me.EthSplitContainer.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.WaitPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel9.SuspendLayout()
        CType(Me.IpAddressList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.MetroTabControl1.SuspendLayout()
        Me.ModbusTCPTabPage.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.HTTPTabPage.SuspendLayout()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        CType(Me.SplitContainer4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileDropDownButton, Me.AboutDropDownButton})
        Me.ToolStrip1.Location = New System.Drawing.Point(20, 60)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(797, 26)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'FileDropDownButton
        '
        Me.FileDropDownButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FileDropDownButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenBinFileToolStripMenuItem, Me.OpenZipFileToolStripMenuItem})
        Me.FileDropDownButton.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.FileDropDownButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.FileDropDownButton.Name = "FileDropDownButton"
        Me.FileDropDownButton.Size = New System.Drawing.Size(42, 23)
        Me.FileDropDownButton.Text = "File"
        '
        'OpenBinFileToolStripMenuItem
        '
        Me.OpenBinFileToolStripMenuItem.Name = "OpenBinFileToolStripMenuItem"
        Me.OpenBinFileToolStripMenuItem.Size = New System.Drawing.Size(183, 24)
        Me.OpenBinFileToolStripMenuItem.Text = "Open Bin File"
        '
        'OpenZipFileToolStripMenuItem
        '
        Me.OpenZipFileToolStripMenuItem.Name = "OpenZipFileToolStripMenuItem"
        Me.OpenZipFileToolStripMenuItem.Size = New System.Drawing.Size(183, 24)
        Me.OpenZipFileToolStripMenuItem.Text = "Open Nxi/Zip File"
        '
        'AboutDropDownButton
        '
        Me.AboutDropDownButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.AboutDropDownButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.AboutDropDownButton.Image = CType(resources.GetObject("AboutDropDownButton.Image"), System.Drawing.Image)
        Me.AboutDropDownButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AboutDropDownButton.Name = "AboutDropDownButton"
        Me.AboutDropDownButton.Size = New System.Drawing.Size(28, 23)
        Me.AboutDropDownButton.Text = "?"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(116, 24)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'ToolStrip2
        '
        Me.ToolStrip2.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.MACAddCoComboBox})
        Me.ToolStrip2.Location = New System.Drawing.Point(20, 86)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(797, 25)
        Me.ToolStrip2.TabIndex = 1
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Segoe UI Light", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(141, 22)
        Me.ToolStripLabel1.Text = "Company MAC Address:"
        '
        'MACAddCoComboBox
        '
        Me.MACAddCoComboBox.Font = New System.Drawing.Font("Segoe UI Light", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MACAddCoComboBox.Items.AddRange(New Object() {"PelbeTro Co."})
        Me.MACAddCoComboBox.Name = "MACAddCoComboBox"
        Me.MACAddCoComboBox.Size = New System.Drawing.Size(121, 25)
        '
        'ToolStrip3
        '
        Me.ToolStrip3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip3.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.ToolStrip3.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel2, Me.StatusStripLabel})
        Me.ToolStrip3.Location = New System.Drawing.Point(20, 544)
        Me.ToolStrip3.Name = "ToolStrip3"
        Me.ToolStrip3.Size = New System.Drawing.Size(797, 25)
        Me.ToolStrip3.TabIndex = 2
        Me.ToolStrip3.Text = "ToolStrip3"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(50, 22)
        Me.ToolStripLabel2.Text = "Status:"
        '
        'StatusStripLabel
        '
        Me.StatusStripLabel.Name = "StatusStripLabel"
        Me.StatusStripLabel.Size = New System.Drawing.Size(18, 22)
        Me.StatusStripLabel.Text = "..."
        '
        'EthSplitContainer
        '
        Me.EthSplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EthSplitContainer.Location = New System.Drawing.Point(20, 111)
        Me.EthSplitContainer.Name = "EthSplitContainer"
        '
        'EthSplitContainer.Panel1
        '
        Me.EthSplitContainer.Panel1.Controls.Add(Me.TableLayoutPanel1)
        '
        'EthSplitContainer.Panel2
        '
        Me.EthSplitContainer.Panel2.Controls.Add(Me.MetroTabControl1)
        Me.EthSplitContainer.Size = New System.Drawing.Size(797, 433)
        Me.EthSplitContainer.SplitterDistance = 269
        Me.EthSplitContainer.TabIndex = 3
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel9, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 80.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(269, 433)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.SubNETval, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.MetroLabel1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.WaitPictureBox, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ScanButton, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.StopScanButton, 2, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(263, 80)
        Me.TableLayoutPanel2.TabIndex = 1
        '
        'SubNETval
        '
        Me.SubNETval.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SubNETval.CustomButton.Image = Nothing
        Me.SubNETval.CustomButton.Location = New System.Drawing.Point(77, 1)
        Me.SubNETval.CustomButton.Name = ""
        Me.SubNETval.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.SubNETval.CustomButton.Style = CType(4, MetroFramework.MetroColorStyle)
        Me.SubNETval.CustomButton.TabIndex = 1
        Me.SubNETval.CustomButton.Theme = CType(1, MetroFramework.MetroThemeStyle)
        Me.SubNETval.CustomButton.UseSelectable = True
        Me.SubNETval.CustomButton.Visible = False
        Me.SubNETval.FontSize = CType(1, MetroFramework.MetroTextBoxSize)
        Me.SubNETval.FontWeight = CType(0, MetroFramework.MetroTextBoxWeight)
        Me.SubNETval.Lines = New String() {"192.168.0."}
        Me.SubNETval.Location = New System.Drawing.Point(3, 44)
        Me.SubNETval.MaxLength = 32767
        Me.SubNETval.Name = "SubNETval"
        Me.SubNETval.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.SubNETval.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.SubNETval.SelectedText = ""
        Me.SubNETval.SelectionLength = 0
        Me.SubNETval.SelectionStart = 0
        Me.SubNETval.ShortcutsEnabled = True
        Me.SubNETval.Size = New System.Drawing.Size(99, 23)
        Me.SubNETval.TabIndex = 1
        Me.SubNETval.Text = "192.168.0."
        Me.SubNETval.Theme = CType(1, MetroFramework.MetroThemeStyle)
        Me.SubNETval.UseSelectable = True
        Me.SubNETval.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.SubNETval.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'MetroLabel1
        '
        Me.MetroLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MetroLabel1.AutoSize = True
        Me.MetroLabel1.Location = New System.Drawing.Point(3, 13)
        Me.MetroLabel1.Name = "MetroLabel1"
        Me.MetroLabel1.Size = New System.Drawing.Size(52, 19)
        Me.MetroLabel1.TabIndex = 0
        Me.MetroLabel1.Text = "Subnet:"
        '
        'WaitPictureBox
        '
        Me.WaitPictureBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WaitPictureBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.WaitPictureBox.Image = My.Resources.Resources.icons8_dots_loading
        Me.WaitPictureBox.Location = New System.Drawing.Point(199, 3)
        Me.WaitPictureBox.Name = "WaitPictureBox"
        Me.WaitPictureBox.Size = New System.Drawing.Size(48, 26)
        Me.WaitPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.WaitPictureBox.TabIndex = 3
        Me.WaitPictureBox.TabStop = False
        Me.WaitPictureBox.Visible = False
        '
        'ScanButton
        '
        Me.ScanButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ScanButton.FontSize = CType(1, MetroFramework.MetroButtonSize)
        Me.ScanButton.FontWeight = CType(0, MetroFramework.MetroButtonWeight)
        Me.ScanButton.Location = New System.Drawing.Point(109, 44)
        Me.ScanButton.Name = "ScanButton"
        Me.ScanButton.Size = New System.Drawing.Size(70, 23)
        Me.ScanButton.TabIndex = 2
        Me.ScanButton.Text = "Scan"
        Me.ScanButton.UseSelectable = True
        '
        'StopScanButton
        '
        Me.StopScanButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.StopScanButton.FontSize = CType(1, MetroFramework.MetroButtonSize)
        Me.StopScanButton.FontWeight = CType(0, MetroFramework.MetroButtonWeight)
        Me.StopScanButton.Location = New System.Drawing.Point(188, 44)
        Me.StopScanButton.Name = "StopScanButton"
        Me.StopScanButton.Size = New System.Drawing.Size(70, 23)
        Me.StopScanButton.TabIndex = 4
        Me.StopScanButton.Text = "Stop"
        Me.StopScanButton.UseSelectable = True
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.ColumnCount = 1
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.IpAddressList, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.TableLayoutPanel10, 0, 1)
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(3, 89)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 2
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(263, 341)
        Me.TableLayoutPanel9.TabIndex = 2
        '
        'IpAddressList
        '
        Me.IpAddressList.AllowUserToDeleteRows = False
        Me.IpAddressList.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI Light", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Maroon
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.IpAddressList.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.IpAddressList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.IpAddressList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IP_ADDRESS, Me.STATUS, Me.MACAddress})
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Segoe UI Light", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Maroon
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.IpAddressList.DefaultCellStyle = DataGridViewCellStyle5
        Me.IpAddressList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IpAddressList.GridColor = System.Drawing.Color.White
        Me.IpAddressList.Location = New System.Drawing.Point(3, 3)
        Me.IpAddressList.Name = "IpAddressList"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI Light", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Maroon
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.IpAddressList.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.IpAddressList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.IpAddressList.Size = New System.Drawing.Size(257, 198)
        Me.IpAddressList.TabIndex = 0
        '
        'IP_ADDRESS
        '
        Me.IP_ADDRESS.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI Light", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Maroon
        Me.IP_ADDRESS.DefaultCellStyle = DataGridViewCellStyle3
        Me.IP_ADDRESS.FillWeight = 90.0!
        Me.IP_ADDRESS.HeaderText = "IP_ADDRESS"
        Me.IP_ADDRESS.Name = "IP_ADDRESS"
        Me.IP_ADDRESS.ReadOnly = True
        '
        'STATUS
        '
        Me.STATUS.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI Light", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Maroon
        Me.STATUS.DefaultCellStyle = DataGridViewCellStyle4
        Me.STATUS.FillWeight = 70.0!
        Me.STATUS.HeaderText = "STATUS"
        Me.STATUS.Name = "STATUS"
        Me.STATUS.ReadOnly = True
        '
        'MACAddress
        '
        Me.MACAddress.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Segoe UI Light", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Maroon
        Me.MACAddress.DefaultCellStyle = DataGridViewCellStyle6
        Me.MACAddress.HeaderText = "MAC ADDRESS"
        Me.MACAddress.Name = "MACAddress"
        Me.MACAddress.ReadOnly = True
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.ColumnCount = 1
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.SelectButton, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.GroupBox3, 0, 1)
        Me.TableLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(3, 207)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 2
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 80.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(257, 131)
        Me.TableLayoutPanel10.TabIndex = 1
        '
        'SelectButton
        '
        Me.SelectButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SelectButton.FontSize = CType(1, MetroFramework.MetroButtonSize)
        Me.SelectButton.FontWeight = CType(0, MetroFramework.MetroButtonWeight)
        Me.SelectButton.Location = New System.Drawing.Point(183, 3)
        Me.SelectButton.Name = "SelectButton"
        Me.SelectButton.Size = New System.Drawing.Size(71, 20)
        Me.SelectButton.TabIndex = 3
        Me.SelectButton.Text = "Select IP"
        Me.EthTool_ToolTip.SetToolTip(Me.SelectButton, "Select highlighted IP addresses")
        Me.SelectButton.UseSelectable = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TableLayoutPanel11)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox3.Font = New System.Drawing.Font("Segoe UI Light", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(3, 29)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(251, 99)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Manual IP Selection"
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.ColumnCount = 2
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.ManualSelButton, 1, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.MetroLabel5, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.MetroLabel10, 0, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.Start_IP, 1, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Last_IP, 1, 1)
        Me.TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(3, 19)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 3
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(245, 77)
        Me.TableLayoutPanel11.TabIndex = 0
        '
        'ManualSelButton
        '
        Me.ManualSelButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ManualSelButton.FontSize = CType(1, MetroFramework.MetroButtonSize)
        Me.ManualSelButton.FontWeight = CType(0, MetroFramework.MetroButtonWeight)
        Me.ManualSelButton.Location = New System.Drawing.Point(171, 53)
        Me.ManualSelButton.Name = "ManualSelButton"
        Me.ManualSelButton.Size = New System.Drawing.Size(71, 21)
        Me.ManualSelButton.TabIndex = 4
        Me.ManualSelButton.Text = "Select IP"
        Me.EthTool_ToolTip.SetToolTip(Me.ManualSelButton, "Select a range of IP addresses")
        Me.ManualSelButton.UseSelectable = True
        '
        'MetroLabel5
        '
        Me.MetroLabel5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel5.AutoSize = True
        Me.MetroLabel5.Location = New System.Drawing.Point(8, 3)
        Me.MetroLabel5.Name = "MetroLabel5"
        Me.MetroLabel5.Size = New System.Drawing.Size(106, 19)
        Me.MetroLabel5.TabIndex = 10
        Me.MetroLabel5.Text = "Start Address IP:"
        '
        'MetroLabel10
        '
        Me.MetroLabel10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel10.AutoSize = True
        Me.MetroLabel10.Location = New System.Drawing.Point(11, 28)
        Me.MetroLabel10.Name = "MetroLabel10"
        Me.MetroLabel10.Size = New System.Drawing.Size(100, 19)
        Me.MetroLabel10.TabIndex = 11
        Me.MetroLabel10.Text = "Last Address IP:"
        '
        'Start_IP
        '
        Me.Start_IP.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Start_IP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Start_IP.Font = New System.Drawing.Font("Segoe UI Semilight", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Start_IP.Location = New System.Drawing.Point(133, 3)
        Me.Start_IP.Name = "Start_IP"
        Me.Start_IP.Size = New System.Drawing.Size(100, 19)
        Me.Start_IP.TabIndex = 14
        Me.Start_IP.Text = "192.168.0.2"
        '
        'Last_IP
        '
        Me.Last_IP.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Last_IP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Last_IP.Font = New System.Drawing.Font("Segoe UI Semilight", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Last_IP.Location = New System.Drawing.Point(133, 28)
        Me.Last_IP.Name = "Last_IP"
        Me.Last_IP.Size = New System.Drawing.Size(100, 19)
        Me.Last_IP.TabIndex = 15
        Me.Last_IP.Text = "192.168.0.3"
        '
        'MetroTabControl1
        '
        Me.MetroTabControl1.Controls.Add(Me.ModbusTCPTabPage)
        Me.MetroTabControl1.Controls.Add(Me.HTTPTabPage)
        Me.MetroTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MetroTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.MetroTabControl1.Name = "MetroTabControl1"
        Me.MetroTabControl1.SelectedIndex = 1
        Me.MetroTabControl1.Size = New System.Drawing.Size(524, 433)
        Me.MetroTabControl1.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroTabControl1.TabIndex = 0
        Me.MetroTabControl1.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroTabControl1.UseSelectable = True
        '
        'ModbusTCPTabPage
        '
        Me.ModbusTCPTabPage.Controls.Add(Me.SplitContainer1)
        Me.ModbusTCPTabPage.HorizontalScrollbarBarColor = False
        Me.ModbusTCPTabPage.HorizontalScrollbarHighlightOnWheel = False
        Me.ModbusTCPTabPage.HorizontalScrollbarSize = 0
        Me.ModbusTCPTabPage.Location = New System.Drawing.Point(4, 38)
        Me.ModbusTCPTabPage.Name = "ModbusTCPTabPage"
        Me.ModbusTCPTabPage.Size = New System.Drawing.Size(516, 391)
        Me.ModbusTCPTabPage.TabIndex = 0
        Me.ModbusTCPTabPage.Text = "Modbus TCP/IP"
        Me.ModbusTCPTabPage.VerticalScrollbarBarColor = False
        Me.ModbusTCPTabPage.VerticalScrollbarHighlightOnWheel = False
        Me.ModbusTCPTabPage.VerticalScrollbarSize = 0
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BackColor = System.Drawing.Color.White
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(516, 391)
        Me.SplitContainer1.SplitterDistance = 211
        Me.SplitContainer1.TabIndex = 2
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel3)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(211, 391)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "TCP Connection Settings:"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.TCP_ModbusAddress, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.MetroLabel9, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.MetroLabel8, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.TCP_Timeout, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.TCP_AddressIP, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.MetroLabel6, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.MetroLabel2, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.TCP_Port, 1, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.MetroLabel14, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.A_AddressIP, 1, 3)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 23)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 5
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(205, 365)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'TCP_ModbusAddress
        '
        Me.TCP_ModbusAddress.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TCP_ModbusAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TCP_ModbusAddress.Enabled = False
        Me.TCP_ModbusAddress.Font = New System.Drawing.Font("Segoe UI Light", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCP_ModbusAddress.Location = New System.Drawing.Point(105, 27)
        Me.TCP_ModbusAddress.Name = "TCP_ModbusAddress"
        Me.TCP_ModbusAddress.Size = New System.Drawing.Size(97, 19)
        Me.TCP_ModbusAddress.TabIndex = 15
        Me.TCP_ModbusAddress.Text = "247"
        Me.EthTool_ToolTip.SetToolTip(Me.TCP_ModbusAddress, "Modbus address")
        '
        'MetroLabel9
        '
        Me.MetroLabel9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel9.AutoSize = True
        Me.MetroLabel9.Location = New System.Drawing.Point(3, 27)
        Me.MetroLabel9.Name = "MetroLabel9"
        Me.MetroLabel9.Size = New System.Drawing.Size(96, 19)
        Me.MetroLabel9.TabIndex = 5
        Me.MetroLabel9.Text = "Modbus Address:"
        '
        'MetroLabel8
        '
        Me.MetroLabel8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel8.AutoSize = True
        Me.MetroLabel8.Location = New System.Drawing.Point(3, 100)
        Me.MetroLabel8.Name = "MetroLabel8"
        Me.MetroLabel8.Size = New System.Drawing.Size(96, 19)
        Me.MetroLabel8.TabIndex = 6
        Me.MetroLabel8.Text = "Task Timer(ms):"
        '
        'TCP_Timeout
        '
        Me.TCP_Timeout.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TCP_Timeout.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TCP_Timeout.Font = New System.Drawing.Font("Segoe UI Light", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCP_Timeout.Location = New System.Drawing.Point(105, 100)
        Me.TCP_Timeout.Name = "TCP_Timeout"
        Me.TCP_Timeout.Size = New System.Drawing.Size(97, 19)
        Me.TCP_Timeout.TabIndex = 14
        Me.TCP_Timeout.Text = "2000"
        Me.EthTool_ToolTip.SetToolTip(Me.TCP_Timeout, "Firmware blocking transfer time")
        '
        'TCP_AddressIP
        '
        Me.TCP_AddressIP.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TCP_AddressIP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TCP_AddressIP.Font = New System.Drawing.Font("Segoe UI Light", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCP_AddressIP.Location = New System.Drawing.Point(105, 173)
        Me.TCP_AddressIP.Name = "TCP_AddressIP"
        Me.TCP_AddressIP.Size = New System.Drawing.Size(97, 19)
        Me.TCP_AddressIP.TabIndex = 12
        Me.TCP_AddressIP.Text = "192.168.000.002"
        Me.EthTool_ToolTip.SetToolTip(Me.TCP_AddressIP, "IP selected")
        '
        'MetroLabel6
        '
        Me.MetroLabel6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel6.AutoSize = True
        Me.MetroLabel6.Location = New System.Drawing.Point(14, 173)
        Me.MetroLabel6.Name = "MetroLabel6"
        Me.MetroLabel6.Size = New System.Drawing.Size(74, 19)
        Me.MetroLabel6.TabIndex = 8
        Me.MetroLabel6.Text = "Address IP:"
        '
        'MetroLabel2
        '
        Me.MetroLabel2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel2.AutoSize = True
        Me.MetroLabel2.Location = New System.Drawing.Point(32, 319)
        Me.MetroLabel2.Name = "MetroLabel2"
        Me.MetroLabel2.Size = New System.Drawing.Size(37, 19)
        Me.MetroLabel2.TabIndex = 16
        Me.MetroLabel2.Text = "Port:"
        '
        'TCP_Port
        '
        Me.TCP_Port.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TCP_Port.AutoSize = True
        Me.TCP_Port.Location = New System.Drawing.Point(105, 319)
        Me.TCP_Port.Name = "TCP_Port"
        Me.TCP_Port.Size = New System.Drawing.Size(30, 19)
        Me.TCP_Port.TabIndex = 17
        Me.TCP_Port.Text = "502"
        Me.TCP_Port.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EthTool_ToolTip.SetToolTip(Me.TCP_Port, "TCP Port")
        '
        'MetroLabel14
        '
        Me.MetroLabel14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel14.AutoSize = True
        Me.MetroLabel14.Location = New System.Drawing.Point(3, 246)
        Me.MetroLabel14.Name = "MetroLabel14"
        Me.MetroLabel14.Size = New System.Drawing.Size(96, 19)
        Me.MetroLabel14.TabIndex = 18
        Me.MetroLabel14.Text = "Actual Address IP:"
        '
        'A_AddressIP
        '
        Me.A_AddressIP.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.A_AddressIP.AutoSize = True
        Me.A_AddressIP.Location = New System.Drawing.Point(105, 246)
        Me.A_AddressIP.Name = "A_AddressIP"
        Me.A_AddressIP.Size = New System.Drawing.Size(18, 19)
        Me.A_AddressIP.TabIndex = 19
        Me.A_AddressIP.Text = "..."
        Me.A_AddressIP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EthTool_ToolTip.SetToolTip(Me.A_AddressIP, "Active address IP")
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
        Me.SplitContainer2.Panel1.Controls.Add(Me.TableLayoutPanel4)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.TableLayoutPanel5)
        Me.SplitContainer2.Size = New System.Drawing.Size(301, 391)
        Me.SplitContainer2.SplitterDistance = 190
        Me.SplitContainer2.TabIndex = 0
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.FileSel, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Start, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.TransferTypeComboBox, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.MetroLabel4, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.SaveCheckBox, 1, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.MetroLabel12, 0, 3)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 4
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(301, 190)
        Me.TableLayoutPanel4.TabIndex = 1
        '
        'FileSel
        '
        Me.FileSel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FileSel.FontSize = CType(1, MetroFramework.MetroButtonSize)
        Me.FileSel.FontWeight = CType(0, MetroFramework.MetroButtonWeight)
        Me.FileSel.Location = New System.Drawing.Point(157, 9)
        Me.FileSel.Name = "FileSel"
        Me.FileSel.Size = New System.Drawing.Size(106, 29)
        Me.FileSel.Style = CType(13, MetroFramework.MetroColorStyle)
        Me.FileSel.TabIndex = 3
        Me.FileSel.Text = "File Selection"
        Me.EthTool_ToolTip.SetToolTip(Me.FileSel, "Select a file to transfer")
        Me.FileSel.UseSelectable = True
        '
        'Start
        '
        Me.Start.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Start.FontSize = CType(1, MetroFramework.MetroButtonSize)
        Me.Start.FontWeight = CType(0, MetroFramework.MetroButtonWeight)
        Me.Start.Location = New System.Drawing.Point(157, 56)
        Me.Start.Name = "Start"
        Me.Start.Size = New System.Drawing.Size(106, 29)
        Me.Start.Style = CType(13, MetroFramework.MetroColorStyle)
        Me.Start.TabIndex = 4
        Me.Start.Text = "Start"
        Me.EthTool_ToolTip.SetToolTip(Me.Start, "Start process")
        Me.Start.UseSelectable = True
        '
        'TransferTypeComboBox
        '
        Me.TransferTypeComboBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TransferTypeComboBox.FormattingEnabled = True
        Me.TransferTypeComboBox.ItemHeight = 23
        Me.TransferTypeComboBox.Items.AddRange(New Object() {"Firmware", "Parameters"})
        Me.TransferTypeComboBox.Location = New System.Drawing.Point(150, 103)
        Me.TransferTypeComboBox.Name = "TransferTypeComboBox"
        Me.TransferTypeComboBox.Size = New System.Drawing.Size(121, 29)
        Me.TransferTypeComboBox.Style = CType(13, MetroFramework.MetroColorStyle)
        Me.TransferTypeComboBox.TabIndex = 7
        Me.EthTool_ToolTip.SetToolTip(Me.TransferTypeComboBox, "Firmware or Parameter Transfer Type")
        Me.TransferTypeComboBox.UseSelectable = True
        '
        'MetroLabel4
        '
        Me.MetroLabel4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel4.AutoSize = True
        Me.MetroLabel4.Location = New System.Drawing.Point(4, 108)
        Me.MetroLabel4.Name = "MetroLabel4"
        Me.MetroLabel4.Size = New System.Drawing.Size(111, 19)
        Me.MetroLabel4.TabIndex = 6
        Me.MetroLabel4.Text = "Transferring Type:"
        '
        'SaveCheckBox
        '
        Me.SaveCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SaveCheckBox.AutoSize = True
        Me.SaveCheckBox.FontSize = CType(1, MetroFramework.MetroCheckBoxSize)
        Me.SaveCheckBox.FontWeight = CType(0, MetroFramework.MetroCheckBoxWeight)
        Me.SaveCheckBox.Location = New System.Drawing.Point(178, 156)
        Me.SaveCheckBox.Name = "SaveCheckBox"
        Me.SaveCheckBox.Size = New System.Drawing.Size(64, 19)
        Me.SaveCheckBox.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.SaveCheckBox.TabIndex = 9
        Me.SaveCheckBox.Text = "Enable"
        Me.EthTool_ToolTip.SetToolTip(Me.SaveCheckBox, "Enable saving after upload parameters")
        Me.SaveCheckBox.UseSelectable = True
        '
        'MetroLabel12
        '
        Me.MetroLabel12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel12.AutoSize = True
        Me.MetroLabel12.Location = New System.Drawing.Point(5, 156)
        Me.MetroLabel12.Name = "MetroLabel12"
        Me.MetroLabel12.Size = New System.Drawing.Size(109, 19)
        Me.MetroLabel12.TabIndex = 8
        Me.MetroLabel12.Text = "Save Parameters:"
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 1
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.StatusProgressBar, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.TextBox, 0, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 2
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 83.33334!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(301, 197)
        Me.TableLayoutPanel5.TabIndex = 5
        '
        'StatusProgressBar
        '
        Me.StatusProgressBar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatusProgressBar.Location = New System.Drawing.Point(3, 167)
        Me.StatusProgressBar.Name = "StatusProgressBar"
        Me.StatusProgressBar.Size = New System.Drawing.Size(295, 27)
        Me.StatusProgressBar.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.StatusProgressBar.TabIndex = 5
        Me.EthTool_ToolTip.SetToolTip(Me.StatusProgressBar, "Uploading status bar")
        '
        'TextBox
        '
        Me.TextBox.CustomButton.FlatAppearance.BorderSize = 0
        Me.TextBox.CustomButton.Image = Nothing
        Me.TextBox.CustomButton.Location = New System.Drawing.Point(139, 2)
        Me.TextBox.CustomButton.Name = ""
        Me.TextBox.CustomButton.Size = New System.Drawing.Size(153, 153)
        Me.TextBox.CustomButton.Style = CType(4, MetroFramework.MetroColorStyle)
        Me.TextBox.CustomButton.TabIndex = 1
        Me.TextBox.CustomButton.Theme = CType(1, MetroFramework.MetroThemeStyle)
        Me.TextBox.CustomButton.UseSelectable = True
        Me.TextBox.CustomButton.Visible = False
        Me.TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox.FontSize = CType(1, MetroFramework.MetroTextBoxSize)
        Me.TextBox.FontWeight = CType(0, MetroFramework.MetroTextBoxWeight)
        Me.TextBox.Lines = New String() {"Select IPs before starting..."}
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
        Me.TextBox.Size = New System.Drawing.Size(295, 158)
        Me.TextBox.TabIndex = 4
        Me.TextBox.Text = "Select IPs before starting..."
        Me.TextBox.Theme = CType(1, MetroFramework.MetroThemeStyle)
        Me.TextBox.UseSelectable = True
        Me.TextBox.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.TextBox.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'HTTPTabPage
        '
        Me.HTTPTabPage.Controls.Add(Me.SplitContainer3)
        Me.HTTPTabPage.HorizontalScrollbarBarColor = False
        Me.HTTPTabPage.HorizontalScrollbarHighlightOnWheel = False
        Me.HTTPTabPage.HorizontalScrollbarSize = 0
        Me.HTTPTabPage.Location = New System.Drawing.Point(4, 38)
        Me.HTTPTabPage.Name = "HTTPTabPage"
        Me.HTTPTabPage.Size = New System.Drawing.Size(516, 391)
        Me.HTTPTabPage.TabIndex = 1
        Me.HTTPTabPage.Text = "HTTP"
        Me.HTTPTabPage.VerticalScrollbarBarColor = False
        Me.HTTPTabPage.VerticalScrollbarHighlightOnWheel = False
        Me.HTTPTabPage.VerticalScrollbarSize = 0
        '
        'SplitContainer3
        '
        Me.SplitContainer3.BackColor = System.Drawing.Color.White
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.GroupBox2)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.SplitContainer4)
        Me.SplitContainer3.Size = New System.Drawing.Size(516, 391)
        Me.SplitContainer3.SplitterDistance = 210
        Me.SplitContainer3.TabIndex = 2
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TableLayoutPanel6)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Font = New System.Drawing.Font("Segoe UI Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(210, 391)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Diagnostic Information:"
        Me.EthTool_ToolTip.SetToolTip(Me.GroupBox2, "Some NetX information")
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 2
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.ProdDateLabel, 1, 8)
        Me.TableLayoutPanel6.Controls.Add(Me.MetroLabel23, 0, 8)
        Me.TableLayoutPanel6.Controls.Add(Me.HRevLabel, 1, 7)
        Me.TableLayoutPanel6.Controls.Add(Me.MetroLabel21, 0, 7)
        Me.TableLayoutPanel6.Controls.Add(Me.HComLabel, 1, 6)
        Me.TableLayoutPanel6.Controls.Add(Me.MetroLabel19, 0, 6)
        Me.TableLayoutPanel6.Controls.Add(Me.SerNoLabel, 1, 5)
        Me.TableLayoutPanel6.Controls.Add(Me.MetroLabel17, 0, 5)
        Me.TableLayoutPanel6.Controls.Add(Me.DevNoLabel, 1, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.MetroLabel15, 0, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.DevClassLabel, 1, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.MetroLabel13, 0, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.ManufLabel, 1, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.MetroLabel11, 0, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.MCAddLabel, 1, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.MetroLabel7, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.MetroLabel3, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.UptimeLabel, 1, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(3, 23)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 9
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(204, 365)
        Me.TableLayoutPanel6.TabIndex = 0
        '
        'ProdDateLabel
        '
        Me.ProdDateLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ProdDateLabel.AutoSize = True
        Me.ProdDateLabel.Location = New System.Drawing.Point(125, 333)
        Me.ProdDateLabel.Name = "ProdDateLabel"
        Me.ProdDateLabel.Size = New System.Drawing.Size(18, 19)
        Me.ProdDateLabel.TabIndex = 17
        Me.ProdDateLabel.Text = "..."
        '
        'MetroLabel23
        '
        Me.MetroLabel23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel23.AutoSize = True
        Me.MetroLabel23.Location = New System.Drawing.Point(8, 333)
        Me.MetroLabel23.Name = "MetroLabel23"
        Me.MetroLabel23.Size = New System.Drawing.Size(106, 19)
        Me.MetroLabel23.TabIndex = 16
        Me.MetroLabel23.Text = "Production date:"
        '
        'HRevLabel
        '
        Me.HRevLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.HRevLabel.AutoSize = True
        Me.HRevLabel.Location = New System.Drawing.Point(125, 290)
        Me.HRevLabel.Name = "HRevLabel"
        Me.HRevLabel.Size = New System.Drawing.Size(18, 19)
        Me.HRevLabel.TabIndex = 15
        Me.HRevLabel.Text = "..."
        '
        'MetroLabel21
        '
        Me.MetroLabel21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel21.AutoSize = True
        Me.MetroLabel21.Location = New System.Drawing.Point(3, 290)
        Me.MetroLabel21.Name = "MetroLabel21"
        Me.MetroLabel21.Size = New System.Drawing.Size(116, 19)
        Me.MetroLabel21.TabIndex = 14
        Me.MetroLabel21.Text = "Hardware revision:"
        '
        'HComLabel
        '
        Me.HComLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.HComLabel.AutoSize = True
        Me.HComLabel.Location = New System.Drawing.Point(125, 250)
        Me.HComLabel.Name = "HComLabel"
        Me.HComLabel.Size = New System.Drawing.Size(18, 19)
        Me.HComLabel.TabIndex = 13
        Me.HComLabel.Text = "..."
        '
        'MetroLabel19
        '
        Me.MetroLabel19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel19.AutoSize = True
        Me.MetroLabel19.Location = New System.Drawing.Point(3, 250)
        Me.MetroLabel19.Name = "MetroLabel19"
        Me.MetroLabel19.Size = New System.Drawing.Size(116, 19)
        Me.MetroLabel19.TabIndex = 12
        Me.MetroLabel19.Text = "Hardware compatibility:"
        '
        'SerNoLabel
        '
        Me.SerNoLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.SerNoLabel.AutoSize = True
        Me.SerNoLabel.Location = New System.Drawing.Point(125, 210)
        Me.SerNoLabel.Name = "SerNoLabel"
        Me.SerNoLabel.Size = New System.Drawing.Size(18, 19)
        Me.SerNoLabel.TabIndex = 11
        Me.SerNoLabel.Text = "..."
        '
        'MetroLabel17
        '
        Me.MetroLabel17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel17.AutoSize = True
        Me.MetroLabel17.Location = New System.Drawing.Point(13, 210)
        Me.MetroLabel17.Name = "MetroLabel17"
        Me.MetroLabel17.Size = New System.Drawing.Size(95, 19)
        Me.MetroLabel17.TabIndex = 10
        Me.MetroLabel17.Text = "Serial number:"
        '
        'DevNoLabel
        '
        Me.DevNoLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.DevNoLabel.AutoSize = True
        Me.DevNoLabel.Location = New System.Drawing.Point(125, 170)
        Me.DevNoLabel.Name = "DevNoLabel"
        Me.DevNoLabel.Size = New System.Drawing.Size(18, 19)
        Me.DevNoLabel.TabIndex = 9
        Me.DevNoLabel.Text = "..."
        '
        'MetroLabel15
        '
        Me.MetroLabel15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel15.AutoSize = True
        Me.MetroLabel15.Location = New System.Drawing.Point(10, 170)
        Me.MetroLabel15.Name = "MetroLabel15"
        Me.MetroLabel15.Size = New System.Drawing.Size(101, 19)
        Me.MetroLabel15.TabIndex = 8
        Me.MetroLabel15.Text = "Device number:"
        '
        'DevClassLabel
        '
        Me.DevClassLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.DevClassLabel.AutoSize = True
        Me.DevClassLabel.Location = New System.Drawing.Point(125, 130)
        Me.DevClassLabel.Name = "DevClassLabel"
        Me.DevClassLabel.Size = New System.Drawing.Size(18, 19)
        Me.DevClassLabel.TabIndex = 7
        Me.DevClassLabel.Text = "..."
        '
        'MetroLabel13
        '
        Me.MetroLabel13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel13.AutoSize = True
        Me.MetroLabel13.Location = New System.Drawing.Point(21, 130)
        Me.MetroLabel13.Name = "MetroLabel13"
        Me.MetroLabel13.Size = New System.Drawing.Size(80, 19)
        Me.MetroLabel13.TabIndex = 6
        Me.MetroLabel13.Text = "Device class:"
        '
        'ManufLabel
        '
        Me.ManufLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ManufLabel.AutoSize = True
        Me.ManufLabel.Location = New System.Drawing.Point(125, 90)
        Me.ManufLabel.Name = "ManufLabel"
        Me.ManufLabel.Size = New System.Drawing.Size(18, 19)
        Me.ManufLabel.TabIndex = 5
        Me.ManufLabel.Text = "..."
        '
        'MetroLabel11
        '
        Me.MetroLabel11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel11.AutoSize = True
        Me.MetroLabel11.Location = New System.Drawing.Point(15, 90)
        Me.MetroLabel11.Name = "MetroLabel11"
        Me.MetroLabel11.Size = New System.Drawing.Size(91, 19)
        Me.MetroLabel11.TabIndex = 4
        Me.MetroLabel11.Text = "Manufacturer:"
        '
        'MCAddLabel
        '
        Me.MCAddLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.MCAddLabel.AutoSize = True
        Me.MCAddLabel.Location = New System.Drawing.Point(125, 50)
        Me.MCAddLabel.Name = "MCAddLabel"
        Me.MCAddLabel.Size = New System.Drawing.Size(18, 19)
        Me.MCAddLabel.TabIndex = 3
        Me.MCAddLabel.Text = "..."
        '
        'MetroLabel7
        '
        Me.MetroLabel7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel7.AutoSize = True
        Me.MetroLabel7.Location = New System.Drawing.Point(15, 50)
        Me.MetroLabel7.Name = "MetroLabel7"
        Me.MetroLabel7.Size = New System.Drawing.Size(91, 19)
        Me.MetroLabel7.TabIndex = 2
        Me.MetroLabel7.Text = "MAC address:"
        '
        'MetroLabel3
        '
        Me.MetroLabel3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel3.AutoSize = True
        Me.MetroLabel3.Location = New System.Drawing.Point(25, 10)
        Me.MetroLabel3.Name = "MetroLabel3"
        Me.MetroLabel3.Size = New System.Drawing.Size(72, 19)
        Me.MetroLabel3.TabIndex = 0
        Me.MetroLabel3.Text = "Uptime (s):"
        '
        'UptimeLabel
        '
        Me.UptimeLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.UptimeLabel.AutoSize = True
        Me.UptimeLabel.Location = New System.Drawing.Point(125, 10)
        Me.UptimeLabel.Name = "UptimeLabel"
        Me.UptimeLabel.Size = New System.Drawing.Size(18, 19)
        Me.UptimeLabel.TabIndex = 1
        Me.UptimeLabel.Text = "..."
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer4.Name = "SplitContainer4"
        Me.SplitContainer4.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.Controls.Add(Me.TableLayoutPanel8)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.TableLayoutPanel7)
        Me.SplitContainer4.Size = New System.Drawing.Size(302, 391)
        Me.SplitContainer4.SplitterDistance = 190
        Me.SplitContainer4.TabIndex = 0
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 2
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.MetroLabel16, 0, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.HttpFileSel, 1, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.TransferZip, 1, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.A_HttpAddressIP, 1, 2)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 3
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(302, 190)
        Me.TableLayoutPanel8.TabIndex = 0
        '
        'MetroLabel16
        '
        Me.MetroLabel16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel16.AutoSize = True
        Me.MetroLabel16.Location = New System.Drawing.Point(18, 148)
        Me.MetroLabel16.Name = "MetroLabel16"
        Me.MetroLabel16.Size = New System.Drawing.Size(114, 19)
        Me.MetroLabel16.TabIndex = 19
        Me.MetroLabel16.Text = "Actual Address IP:"
        '
        'HttpFileSel
        '
        Me.HttpFileSel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HttpFileSel.FontSize = CType(1, MetroFramework.MetroButtonSize)
        Me.HttpFileSel.FontWeight = CType(0, MetroFramework.MetroButtonWeight)
        Me.HttpFileSel.Location = New System.Drawing.Point(173, 17)
        Me.HttpFileSel.Name = "HttpFileSel"
        Me.HttpFileSel.Size = New System.Drawing.Size(106, 29)
        Me.HttpFileSel.TabIndex = 0
        Me.HttpFileSel.Text = "File Selection"
        Me.EthTool_ToolTip.SetToolTip(Me.HttpFileSel, "Select a zip file")
        Me.HttpFileSel.UseSelectable = True
        '
        'TransferZip
        '
        Me.TransferZip.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TransferZip.FontSize = CType(1, MetroFramework.MetroButtonSize)
        Me.TransferZip.FontWeight = CType(0, MetroFramework.MetroButtonWeight)
        Me.TransferZip.Location = New System.Drawing.Point(173, 80)
        Me.TransferZip.Name = "TransferZip"
        Me.TransferZip.Size = New System.Drawing.Size(106, 29)
        Me.TransferZip.TabIndex = 1
        Me.TransferZip.Text = "Transfer"
        Me.EthTool_ToolTip.SetToolTip(Me.TransferZip, "Transfer File")
        Me.TransferZip.UseSelectable = True
        '
        'A_HttpAddressIP
        '
        Me.A_HttpAddressIP.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.A_HttpAddressIP.AutoSize = True
        Me.A_HttpAddressIP.Location = New System.Drawing.Point(217, 148)
        Me.A_HttpAddressIP.Name = "A_HttpAddressIP"
        Me.A_HttpAddressIP.Size = New System.Drawing.Size(18, 19)
        Me.A_HttpAddressIP.TabIndex = 20
        Me.A_HttpAddressIP.Text = "..."
        Me.A_HttpAddressIP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EthTool_ToolTip.SetToolTip(Me.A_HttpAddressIP, "Active address IP")
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 1
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.HttpProgressBar, 0, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.HttpTextBox, 0, 0)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 2
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 83.33334!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(302, 197)
        Me.TableLayoutPanel7.TabIndex = 6
        '
        'HttpProgressBar
        '
        Me.HttpProgressBar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HttpProgressBar.Location = New System.Drawing.Point(3, 167)
        Me.HttpProgressBar.Name = "HttpProgressBar"
        Me.HttpProgressBar.Size = New System.Drawing.Size(296, 27)
        Me.HttpProgressBar.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.HttpProgressBar.TabIndex = 5
        Me.EthTool_ToolTip.SetToolTip(Me.HttpProgressBar, "Uploading status bar")
        '
        'HttpTextBox
        '
        Me.HttpTextBox.CustomButton.FlatAppearance.BorderSize = 0
        Me.HttpTextBox.CustomButton.Image = Nothing
        Me.HttpTextBox.CustomButton.Location = New System.Drawing.Point(140, 2)
        Me.HttpTextBox.CustomButton.Name = ""
        Me.HttpTextBox.CustomButton.Size = New System.Drawing.Size(153, 153)
        Me.HttpTextBox.CustomButton.Style = CType(4, MetroFramework.MetroColorStyle)
        Me.HttpTextBox.CustomButton.TabIndex = 1
        Me.HttpTextBox.CustomButton.Theme = CType(1, MetroFramework.MetroThemeStyle)
        Me.HttpTextBox.CustomButton.UseSelectable = True
        Me.HttpTextBox.CustomButton.Visible = False
        Me.HttpTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HttpTextBox.FontSize = CType(1, MetroFramework.MetroTextBoxSize)
        Me.HttpTextBox.FontWeight = CType(0, MetroFramework.MetroTextBoxWeight)
        Me.HttpTextBox.Lines = New String() {"Choose firmware binary file..."}
        Me.HttpTextBox.Location = New System.Drawing.Point(3, 3)
        Me.HttpTextBox.MaxLength = 32767
        Me.HttpTextBox.Multiline = True
        Me.HttpTextBox.Name = "HttpTextBox"
        Me.HttpTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.HttpTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.HttpTextBox.SelectedText = ""
        Me.HttpTextBox.SelectionLength = 0
        Me.HttpTextBox.SelectionStart = 0
        Me.HttpTextBox.ShortcutsEnabled = True
        Me.HttpTextBox.ShowClearButton = True
        Me.HttpTextBox.Size = New System.Drawing.Size(296, 158)
        Me.HttpTextBox.TabIndex = 4
        Me.HttpTextBox.Text = "Choose firmware binary file..."
        Me.HttpTextBox.Theme = CType(1, MetroFramework.MetroThemeStyle)
        Me.HttpTextBox.UseSelectable = True
        Me.HttpTextBox.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.HttpTextBox.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'Timer_Block
        '
        Me.Timer_Block.Interval = 5
        '
        'TransferFile
        '
        Me.TransferFile.FileName = "TransferFile"
        '
        'HttpOpenFile
        '
        Me.HttpOpenFile.FileName = "OpenFileDialog1"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.MP_MAIN_LOGO_DARK_STEEL
        Me.PictureBox1.Location = New System.Drawing.Point(719, 25)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(71, 42)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'Transfer_Timer
        '
        Me.Transfer_Timer.Interval = 400
        '
        'Saving_Timer
        '
        Me.Saving_Timer.Interval = 50
        '
        'EthTool_ToolTip
        '
        Me.EthTool_ToolTip.BackColor = System.Drawing.Color.White
        Me.EthTool_ToolTip.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        'Ind_EthForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(837, 589)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.EthSplitContainer)
        Me.Controls.Add(Me.ToolStrip3)
        Me.Controls.Add(Me.ToolStrip2)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Ind_EthForm"
        Me.ShowIcon = False
        Me.Style = CType(13, MetroFramework.MetroColorStyle)
        Me.Text = "Ethernet Tools"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.ToolStrip3.ResumeLayout(False)
        Me.ToolStrip3.PerformLayout()
        Me.EthSplitContainer.Panel1.ResumeLayout(False)
        Me.EthSplitContainer.Panel2.ResumeLayout(False)
        CType(Me.EthSplitContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EthSplitContainer.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.WaitPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel9.ResumeLayout(False)
        CType(Me.IpAddressList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.TableLayoutPanel11.PerformLayout()
        Me.MetroTabControl1.ResumeLayout(False)
        Me.ModbusTCPTabPage.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.HTTPTabPage.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer4.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel8.PerformLayout()
        Me.TableLayoutPanel7.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents ToolStrip2 As ToolStrip
    Friend WithEvents FileDropDownButton As ToolStripDropDownButton
    Friend WithEvents OpenBinFileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OpenZipFileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStrip3 As ToolStrip
    Friend WithEvents ToolStripLabel2 As ToolStripLabel
    Friend WithEvents StatusStripLabel As ToolStripLabel
    Friend WithEvents EthSplitContainer As SplitContainer
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents IpAddressList As DataGridView
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents MetroLabel1 As MetroFramework.Controls.MetroLabel
    Friend WithEvents SubNETval As MetroFramework.Controls.MetroTextBox
    Friend WithEvents ScanButton As MetroFramework.Controls.MetroButton
    Friend WithEvents SelectButton As MetroFramework.Controls.MetroButton
    Friend WithEvents MetroTabControl1 As MetroFramework.Controls.MetroTabControl
    Friend WithEvents ModbusTCPTabPage As MetroFramework.Controls.MetroTabPage
    Friend WithEvents HTTPTabPage As MetroFramework.Controls.MetroTabPage
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents TCP_ModbusAddress As TextBox
    Friend WithEvents MetroLabel9 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel8 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel6 As MetroFramework.Controls.MetroLabel
    Friend WithEvents TCP_AddressIP As TextBox
    Friend WithEvents TCP_Timeout As TextBox
    Friend WithEvents SplitContainer2 As SplitContainer
    Friend WithEvents TableLayoutPanel4 As TableLayoutPanel
    Friend WithEvents FileSel As MetroFramework.Controls.MetroButton
    Friend WithEvents Start As MetroFramework.Controls.MetroButton
    Friend WithEvents TableLayoutPanel5 As TableLayoutPanel
    Friend WithEvents StatusProgressBar As MetroFramework.Controls.MetroProgressBar
    Friend WithEvents TextBox As MetroFramework.Controls.MetroTextBox
    Friend WithEvents BackgroundWorkerIPScan As System.ComponentModel.BackgroundWorker
    Friend WithEvents SplitContainer3 As SplitContainer
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents ToolStripLabel1 As ToolStripLabel
    Friend WithEvents MetroLabel2 As MetroFramework.Controls.MetroLabel
    Friend WithEvents TCP_Port As MetroFramework.Controls.MetroLabel
    Friend WithEvents TableLayoutPanel6 As TableLayoutPanel
    Friend WithEvents IP_ADDRESS As DataGridViewTextBoxColumn
    Friend WithEvents STATUS As DataGridViewTextBoxColumn
    Friend WithEvents MACAddress As DataGridViewTextBoxColumn
    Friend WithEvents Timer_Block As Timer
    Friend WithEvents TransferFile As OpenFileDialog
    Friend WithEvents ProdDateLabel As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel23 As MetroFramework.Controls.MetroLabel
    Friend WithEvents HRevLabel As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel21 As MetroFramework.Controls.MetroLabel
    Friend WithEvents HComLabel As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel19 As MetroFramework.Controls.MetroLabel
    Friend WithEvents SerNoLabel As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel17 As MetroFramework.Controls.MetroLabel
    Friend WithEvents DevNoLabel As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel15 As MetroFramework.Controls.MetroLabel
    Friend WithEvents DevClassLabel As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel13 As MetroFramework.Controls.MetroLabel
    Friend WithEvents ManufLabel As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel11 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MCAddLabel As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel7 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel3 As MetroFramework.Controls.MetroLabel
    Friend WithEvents UptimeLabel As MetroFramework.Controls.MetroLabel
    Friend WithEvents SplitContainer4 As SplitContainer
    Friend WithEvents TableLayoutPanel7 As TableLayoutPanel
    Friend WithEvents HttpProgressBar As MetroFramework.Controls.MetroProgressBar
    Friend WithEvents HttpTextBox As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MACAddCoComboBox As ToolStripComboBox
    Friend WithEvents MetroLabel4 As MetroFramework.Controls.MetroLabel
    Friend WithEvents TransferTypeComboBox As MetroFramework.Controls.MetroComboBox
    Friend WithEvents WaitPictureBox As PictureBox
    Friend WithEvents TableLayoutPanel9 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel8 As TableLayoutPanel
    Friend WithEvents HttpFileSel As MetroFramework.Controls.MetroButton
    Friend WithEvents TransferZip As MetroFramework.Controls.MetroButton
    Friend WithEvents HttpOpenFile As OpenFileDialog
    Friend WithEvents TableLayoutPanel10 As TableLayoutPanel
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents TableLayoutPanel11 As TableLayoutPanel
    Friend WithEvents ManualSelButton As MetroFramework.Controls.MetroButton
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents MetroLabel5 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel10 As MetroFramework.Controls.MetroLabel
    Friend WithEvents Start_IP As TextBox
    Friend WithEvents Last_IP As TextBox
    Friend WithEvents Transfer_Timer As Timer
    Friend WithEvents TCPTransfer_Timer As Timer
    Friend WithEvents MetroLabel12 As MetroFramework.Controls.MetroLabel
    Friend WithEvents SaveCheckBox As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents Saving_Timer As Timer
    Friend WithEvents AboutDropDownButton As ToolStripDropDownButton
    Friend WithEvents AboutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MetroLabel14 As MetroFramework.Controls.MetroLabel
    Friend WithEvents A_AddressIP As MetroFramework.Controls.MetroLabel
    Friend WithEvents StopScanButton As MetroFramework.Controls.MetroButton
    Friend WithEvents EthTool_ToolTip As ToolTip
    Friend WithEvents MetroLabel16 As MetroFramework.Controls.MetroLabel
    Friend WithEvents A_HttpAddressIP As MetroFramework.Controls.MetroLabel
End Class
