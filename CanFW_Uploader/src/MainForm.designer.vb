<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.MainToolStrip = New System.Windows.Forms.ToolStrip()
        Me.Connect = New System.Windows.Forms.ToolStripButton()
        Me.Disconnect = New System.Windows.Forms.ToolStripButton()
        Me.MUStrip_Button = New System.Windows.Forms.ToolStripButton()
        Me.MUStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.FWVerLabel = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanelCANStatus = New System.Windows.Forms.TableLayoutPanel()
        Me.MetroLabel24 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel23 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel22 = New MetroFramework.Controls.MetroLabel()
        Me.InitModePictureBox = New System.Windows.Forms.PictureBox()
        Me.TxPendingPictureBox = New System.Windows.Forms.PictureBox()
        Me.DataOverrPictureBox = New System.Windows.Forms.PictureBox()
        Me.WarningLevelPictureBox = New System.Windows.Forms.PictureBox()
        Me.BusOFFPictureBox = New System.Windows.Forms.PictureBox()
        Me.MetroLabel7 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel9 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel39 = New MetroFramework.Controls.MetroLabel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ListViewAvailInterfaces = New System.Windows.Forms.ListView()
        Me.LblHWID = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ListBoxBaudrate = New System.Windows.Forms.ListBox()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.NodeIDSelector = New System.Windows.Forms.NumericUpDown()
        Me.InquireNODEButton = New System.Windows.Forms.Button()
        Me.BootVersionLabel = New System.Windows.Forms.Label()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.TransmissionStatusBar = New System.Windows.Forms.ProgressBar()
        Me.DirectionLabel = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.AppTransferButton = New System.Windows.Forms.Button()
        Me.COFWUToolTip = New MetroFramework.Components.MetroToolTip()
        Me.TimerGetStatus = New System.Windows.Forms.Timer(Me.components)
        Me.TimerSendData = New System.Windows.Forms.Timer(Me.components)
        Me.AutoNIDButton = New System.Windows.Forms.Button()
        Me.MainToolStrip.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanelCANStatus.SuspendLayout()
        CType(Me.InitModePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxPendingPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataOverrPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WarningLevelPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BusOFFPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        CType(Me.NodeIDSelector, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainToolStrip
        '
        Me.MainToolStrip.AllowMerge = False
        Me.MainToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.MainToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.MainToolStrip.ImageScalingSize = New System.Drawing.Size(35, 35)
        Me.MainToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Connect, Me.Disconnect, Me.MUStrip_Button, Me.MUStripLabel})
        Me.MainToolStrip.Location = New System.Drawing.Point(20, 60)
        Me.MainToolStrip.Name = "MainToolStrip"
        Me.MainToolStrip.Size = New System.Drawing.Size(681, 42)
        Me.MainToolStrip.TabIndex = 0
        Me.MainToolStrip.Text = "MainToolStrip"
        '
        'Connect
        '
        Me.Connect.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Connect.Font = New System.Drawing.Font("Segoe UI", 13.0!)
        Me.Connect.Image = My.Resources.Resources.icons8_connected_96
        Me.Connect.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Connect.Name = "Connect"
        Me.Connect.Size = New System.Drawing.Size(39, 39)
        Me.Connect.Text = "ToolStripButton1"
        Me.Connect.ToolTipText = "Connect"
        '
        'Disconnect
        '
        Me.Disconnect.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Disconnect.Font = New System.Drawing.Font("Segoe UI", 13.0!)
        Me.Disconnect.Image = My.Resources.Resources.icons8_disconnected_96
        Me.Disconnect.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Disconnect.Name = "Disconnect"
        Me.Disconnect.Size = New System.Drawing.Size(39, 39)
        Me.Disconnect.Text = "ToolStripButton2"
        Me.Disconnect.ToolTipText = "Disconnect"
        '
        'MUStrip_Button
        '
        Me.MUStrip_Button.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MUStrip_Button.Image = My.Resources.Resources.icons8_opzioni_multiple_96
        Me.MUStrip_Button.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MUStrip_Button.Name = "MUStrip_Button"
        Me.MUStrip_Button.Size = New System.Drawing.Size(39, 39)
        Me.MUStrip_Button.Text = "ToolStripButton1"
        Me.MUStrip_Button.ToolTipText = "Multiple upload setting"
        '
        'MUStripLabel
        '
        Me.MUStripLabel.Font = New System.Drawing.Font("Segoe UI Light", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MUStripLabel.Name = "MUStripLabel"
        Me.MUStripLabel.Size = New System.Drawing.Size(132, 39)
        Me.MUStripLabel.Text = "Multiple Upload Disabled"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel7, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BootVersionLabel, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel5, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel6, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(20, 102)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(681, 420)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 2
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.FWVerLabel, 0, 0)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(3, 381)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 1
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(675, 36)
        Me.TableLayoutPanel7.TabIndex = 2
        '
        'FWVerLabel
        '
        Me.FWVerLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.FWVerLabel.AutoSize = True
        Me.FWVerLabel.Font = New System.Drawing.Font("Segoe UI Light", 8.0!)
        Me.FWVerLabel.Location = New System.Drawing.Point(3, 23)
        Me.FWVerLabel.Name = "FWVerLabel"
        Me.FWVerLabel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FWVerLabel.Size = New System.Drawing.Size(76, 13)
        Me.FWVerLabel.TabIndex = 51
        Me.FWVerLabel.Text = "FW Ver.: A.0.0b"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 4
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanelCANStatus, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel3, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.GroupBox2, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel4, 2, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(675, 204)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'TableLayoutPanelCANStatus
        '
        Me.TableLayoutPanelCANStatus.ColumnCount = 2
        Me.TableLayoutPanelCANStatus.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanelCANStatus.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 80.0!))
        Me.TableLayoutPanelCANStatus.Controls.Add(Me.MetroLabel24, 1, 4)
        Me.TableLayoutPanelCANStatus.Controls.Add(Me.MetroLabel23, 1, 3)
        Me.TableLayoutPanelCANStatus.Controls.Add(Me.MetroLabel22, 1, 2)
        Me.TableLayoutPanelCANStatus.Controls.Add(Me.InitModePictureBox, 0, 1)
        Me.TableLayoutPanelCANStatus.Controls.Add(Me.TxPendingPictureBox, 0, 2)
        Me.TableLayoutPanelCANStatus.Controls.Add(Me.DataOverrPictureBox, 0, 3)
        Me.TableLayoutPanelCANStatus.Controls.Add(Me.WarningLevelPictureBox, 0, 4)
        Me.TableLayoutPanelCANStatus.Controls.Add(Me.BusOFFPictureBox, 0, 5)
        Me.TableLayoutPanelCANStatus.Controls.Add(Me.MetroLabel7, 1, 0)
        Me.TableLayoutPanelCANStatus.Controls.Add(Me.MetroLabel9, 1, 1)
        Me.TableLayoutPanelCANStatus.Controls.Add(Me.MetroLabel39, 1, 5)
        Me.TableLayoutPanelCANStatus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanelCANStatus.Location = New System.Drawing.Point(543, 3)
        Me.TableLayoutPanelCANStatus.Name = "TableLayoutPanelCANStatus"
        Me.TableLayoutPanelCANStatus.RowCount = 6
        Me.TableLayoutPanelCANStatus.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanelCANStatus.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66666!))
        Me.TableLayoutPanelCANStatus.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66666!))
        Me.TableLayoutPanelCANStatus.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66666!))
        Me.TableLayoutPanelCANStatus.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66666!))
        Me.TableLayoutPanelCANStatus.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66666!))
        Me.TableLayoutPanelCANStatus.Size = New System.Drawing.Size(129, 198)
        Me.TableLayoutPanelCANStatus.TabIndex = 7
        '
        'MetroLabel24
        '
        Me.MetroLabel24.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.MetroLabel24.AutoSize = True
        Me.MetroLabel24.Location = New System.Drawing.Point(28, 135)
        Me.MetroLabel24.Name = "MetroLabel24"
        Me.MetroLabel24.Size = New System.Drawing.Size(98, 19)
        Me.MetroLabel24.TabIndex = 21
        Me.MetroLabel24.Text = "Error Warning Level"
        '
        'MetroLabel23
        '
        Me.MetroLabel23.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.MetroLabel23.AutoSize = True
        Me.MetroLabel23.Location = New System.Drawing.Point(28, 103)
        Me.MetroLabel23.Name = "MetroLabel23"
        Me.MetroLabel23.Size = New System.Drawing.Size(88, 19)
        Me.MetroLabel23.TabIndex = 20
        Me.MetroLabel23.Text = "Data Overrun"
        '
        'MetroLabel22
        '
        Me.MetroLabel22.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.MetroLabel22.AutoSize = True
        Me.MetroLabel22.Location = New System.Drawing.Point(28, 71)
        Me.MetroLabel22.Name = "MetroLabel22"
        Me.MetroLabel22.Size = New System.Drawing.Size(71, 19)
        Me.MetroLabel22.TabIndex = 19
        Me.MetroLabel22.Text = "Tx Pending"
        '
        'InitModePictureBox
        '
        Me.InitModePictureBox.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.InitModePictureBox.Location = New System.Drawing.Point(5, 41)
        Me.InitModePictureBox.Name = "InitModePictureBox"
        Me.InitModePictureBox.Size = New System.Drawing.Size(17, 15)
        Me.InitModePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.InitModePictureBox.TabIndex = 13
        Me.InitModePictureBox.TabStop = False
        '
        'TxPendingPictureBox
        '
        Me.TxPendingPictureBox.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxPendingPictureBox.Location = New System.Drawing.Point(5, 73)
        Me.TxPendingPictureBox.Name = "TxPendingPictureBox"
        Me.TxPendingPictureBox.Size = New System.Drawing.Size(17, 15)
        Me.TxPendingPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.TxPendingPictureBox.TabIndex = 14
        Me.TxPendingPictureBox.TabStop = False
        '
        'DataOverrPictureBox
        '
        Me.DataOverrPictureBox.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.DataOverrPictureBox.Location = New System.Drawing.Point(5, 105)
        Me.DataOverrPictureBox.Name = "DataOverrPictureBox"
        Me.DataOverrPictureBox.Size = New System.Drawing.Size(17, 15)
        Me.DataOverrPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DataOverrPictureBox.TabIndex = 15
        Me.DataOverrPictureBox.TabStop = False
        '
        'WarningLevelPictureBox
        '
        Me.WarningLevelPictureBox.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.WarningLevelPictureBox.Location = New System.Drawing.Point(5, 137)
        Me.WarningLevelPictureBox.Name = "WarningLevelPictureBox"
        Me.WarningLevelPictureBox.Size = New System.Drawing.Size(17, 15)
        Me.WarningLevelPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.WarningLevelPictureBox.TabIndex = 16
        Me.WarningLevelPictureBox.TabStop = False
        '
        'BusOFFPictureBox
        '
        Me.BusOFFPictureBox.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.BusOFFPictureBox.Location = New System.Drawing.Point(5, 171)
        Me.BusOFFPictureBox.Name = "BusOFFPictureBox"
        Me.BusOFFPictureBox.Size = New System.Drawing.Size(17, 16)
        Me.BusOFFPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BusOFFPictureBox.TabIndex = 17
        Me.BusOFFPictureBox.TabStop = False
        '
        'MetroLabel7
        '
        Me.MetroLabel7.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.MetroLabel7.AutoSize = True
        Me.MetroLabel7.Location = New System.Drawing.Point(28, 7)
        Me.MetroLabel7.Name = "MetroLabel7"
        Me.MetroLabel7.Size = New System.Drawing.Size(86, 19)
        Me.MetroLabel7.TabIndex = 7
        Me.MetroLabel7.Text = "CAN STATUS:"
        '
        'MetroLabel9
        '
        Me.MetroLabel9.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.MetroLabel9.AutoSize = True
        Me.MetroLabel9.Location = New System.Drawing.Point(28, 39)
        Me.MetroLabel9.Name = "MetroLabel9"
        Me.MetroLabel9.Size = New System.Drawing.Size(65, 19)
        Me.MetroLabel9.TabIndex = 18
        Me.MetroLabel9.Text = "Init Mode"
        '
        'MetroLabel39
        '
        Me.MetroLabel39.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.MetroLabel39.AutoSize = True
        Me.MetroLabel39.Location = New System.Drawing.Point(28, 170)
        Me.MetroLabel39.Name = "MetroLabel39"
        Me.MetroLabel39.Size = New System.Drawing.Size(58, 19)
        Me.MetroLabel39.TabIndex = 22
        Me.MetroLabel39.Text = "Bus OFF"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.GroupBox1, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.LblHWID, 0, 1)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 85.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(264, 198)
        Me.TableLayoutPanel3.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ListViewAvailInterfaces)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(258, 162)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Available IXXAT Interfaces"
        '
        'ListViewAvailInterfaces
        '
        Me.ListViewAvailInterfaces.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListViewAvailInterfaces.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListViewAvailInterfaces.HideSelection = False
        Me.ListViewAvailInterfaces.Location = New System.Drawing.Point(3, 21)
        Me.ListViewAvailInterfaces.Name = "ListViewAvailInterfaces"
        Me.ListViewAvailInterfaces.Size = New System.Drawing.Size(252, 138)
        Me.ListViewAvailInterfaces.TabIndex = 0
        Me.COFWUToolTip.SetToolTip(Me.ListViewAvailInterfaces, "IXXAT interfaces detected")
        Me.ListViewAvailInterfaces.UseCompatibleStateImageBehavior = False
        Me.ListViewAvailInterfaces.View = System.Windows.Forms.View.List
        '
        'LblHWID
        '
        Me.LblHWID.AutoSize = True
        Me.LblHWID.Dock = System.Windows.Forms.DockStyle.Left
        Me.LblHWID.Font = New System.Drawing.Font("Segoe UI Light", 9.0!)
        Me.LblHWID.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblHWID.Location = New System.Drawing.Point(3, 168)
        Me.LblHWID.Name = "LblHWID"
        Me.LblHWID.Size = New System.Drawing.Size(163, 30)
        Me.LblHWID.TabIndex = 1
        Me.LblHWID.Text = "Hardware ID / Serial Number: -"
        Me.LblHWID.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ListBoxBaudrate)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupBox2.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.GroupBox2.Location = New System.Drawing.Point(273, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(127, 198)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Baudrate (kBit/s):"
        '
        'ListBoxBaudrate
        '
        Me.ListBoxBaudrate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBoxBaudrate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBoxBaudrate.FormattingEnabled = True
        Me.ListBoxBaudrate.ItemHeight = 17
        Me.ListBoxBaudrate.Items.AddRange(New Object() {"125", "250", "500", "800", "1000"})
        Me.ListBoxBaudrate.Location = New System.Drawing.Point(3, 21)
        Me.ListBoxBaudrate.Name = "ListBoxBaudrate"
        Me.ListBoxBaudrate.Size = New System.Drawing.Size(121, 174)
        Me.ListBoxBaudrate.TabIndex = 0
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.GroupBox3, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(408, 3)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 198.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(129, 198)
        Me.TableLayoutPanel4.TabIndex = 3
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TableLayoutPanel8)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox3.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.GroupBox3.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(123, 192)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Node ID"
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 1
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.AutoNIDButton, 0, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.NodeIDSelector, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.InquireNODEButton, 0, 2)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(3, 21)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 3
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(117, 168)
        Me.TableLayoutPanel8.TabIndex = 0
        '
        'NodeIDSelector
        '
        Me.NodeIDSelector.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NodeIDSelector.Location = New System.Drawing.Point(18, 15)
        Me.NodeIDSelector.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NodeIDSelector.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NodeIDSelector.Name = "NodeIDSelector"
        Me.NodeIDSelector.Size = New System.Drawing.Size(80, 25)
        Me.NodeIDSelector.TabIndex = 26
        Me.NodeIDSelector.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.COFWUToolTip.SetToolTip(Me.NodeIDSelector, "Sets a NodeID to connect to ")
        Me.NodeIDSelector.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'InquireNODEButton
        '
        Me.InquireNODEButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.InquireNODEButton.Font = New System.Drawing.Font("Segoe UI Light", 9.5!)
        Me.InquireNODEButton.Location = New System.Drawing.Point(4, 124)
        Me.InquireNODEButton.Name = "InquireNODEButton"
        Me.InquireNODEButton.Size = New System.Drawing.Size(108, 32)
        Me.InquireNODEButton.TabIndex = 28
        Me.InquireNODEButton.Text = "Inquire NODE"
        Me.COFWUToolTip.SetToolTip(Me.InquireNODEButton, "Open a window dedicated to inquire device NODE spec ")
        Me.InquireNODEButton.UseVisualStyleBackColor = True
        '
        'BootVersionLabel
        '
        Me.BootVersionLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.BootVersionLabel.AutoSize = True
        Me.BootVersionLabel.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.BootVersionLabel.Location = New System.Drawing.Point(3, 347)
        Me.BootVersionLabel.Name = "BootVersionLabel"
        Me.BootVersionLabel.Size = New System.Drawing.Size(204, 20)
        Me.BootVersionLabel.TabIndex = 50
        Me.BootVersionLabel.Text = "Bootloader Version: Unavailable"
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 2
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 80.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.TransmissionStatusBar, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.DirectionLabel, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label2, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label1, 0, 1)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(3, 255)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 2
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(675, 78)
        Me.TableLayoutPanel5.TabIndex = 51
        '
        'TransmissionStatusBar
        '
        Me.TransmissionStatusBar.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TransmissionStatusBar.BackColor = System.Drawing.SystemColors.Window
        Me.TransmissionStatusBar.Location = New System.Drawing.Point(138, 47)
        Me.TransmissionStatusBar.Name = "TransmissionStatusBar"
        Me.TransmissionStatusBar.Size = New System.Drawing.Size(534, 23)
        Me.TransmissionStatusBar.Step = 1
        Me.TransmissionStatusBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.TransmissionStatusBar.TabIndex = 52
        '
        'DirectionLabel
        '
        Me.DirectionLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.DirectionLabel.AutoSize = True
        Me.DirectionLabel.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.DirectionLabel.Location = New System.Drawing.Point(138, 9)
        Me.DirectionLabel.Name = "DirectionLabel"
        Me.DirectionLabel.Size = New System.Drawing.Size(192, 20)
        Me.DirectionLabel.TabIndex = 51
        Me.DirectionLabel.Text = "Choose an Available Interface"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.Label2.Location = New System.Drawing.Point(50, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 20)
        Me.Label2.TabIndex = 49
        Me.Label2.Text = "Instructions:"
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.Label1.Location = New System.Drawing.Point(36, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 20)
        Me.Label1.TabIndex = 50
        Me.Label1.Text = "Upload Status:"
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 3
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel6.Controls.Add(Me.AppTransferButton, 0, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(3, 213)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(675, 36)
        Me.TableLayoutPanel6.TabIndex = 52
        '
        'AppTransferButton
        '
        Me.AppTransferButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AppTransferButton.Enabled = False
        Me.AppTransferButton.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.AppTransferButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.AppTransferButton.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.AppTransferButton.Location = New System.Drawing.Point(41, 3)
        Me.AppTransferButton.Name = "AppTransferButton"
        Me.AppTransferButton.Size = New System.Drawing.Size(143, 30)
        Me.AppTransferButton.TabIndex = 0
        Me.AppTransferButton.Text = "Transmit App"
        Me.AppTransferButton.UseVisualStyleBackColor = True
        '
        'COFWUToolTip
        '
        Me.COFWUToolTip.Style = MetroFramework.MetroColorStyle.Blue
        Me.COFWUToolTip.StyleManager = Nothing
        Me.COFWUToolTip.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'TimerSendData
        '
        Me.TimerSendData.Interval = 1
        '
        'AutoNIDButton
        '
        Me.AutoNIDButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AutoNIDButton.Font = New System.Drawing.Font("Segoe UI Light", 9.5!)
        Me.AutoNIDButton.Location = New System.Drawing.Point(4, 68)
        Me.AutoNIDButton.Name = "AutoNIDButton"
        Me.AutoNIDButton.Size = New System.Drawing.Size(108, 32)
        Me.AutoNIDButton.TabIndex = 29
        Me.AutoNIDButton.Text = "AutoNID"
        Me.COFWUToolTip.SetToolTip(Me.AutoNIDButton, "Open a window dedicated to inquire device NODE spec ")
        Me.AutoNIDButton.UseVisualStyleBackColor = True
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(721, 542)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.MainToolStrip)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MainForm"
        Me.Style = MetroFramework.MetroColorStyle.Red
        Me.Text = "Can Open - FW Uploader"
        Me.COFWUToolTip.SetToolTip(Me, "Multiple Firmware Upload")
        Me.MainToolStrip.ResumeLayout(False)
        Me.MainToolStrip.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel7.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanelCANStatus.ResumeLayout(False)
        Me.TableLayoutPanelCANStatus.PerformLayout()
        CType(Me.InitModePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxPendingPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataOverrPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarningLevelPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusOFFPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        CType(Me.NodeIDSelector, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MainToolStrip As ToolStrip
    Friend WithEvents Connect As ToolStripButton
    Friend WithEvents Disconnect As ToolStripButton
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents ListViewAvailInterfaces As ListView
    Friend WithEvents LblHWID As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents ListBoxBaudrate As ListBox
    Friend WithEvents TableLayoutPanel4 As TableLayoutPanel
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents TableLayoutPanelCANStatus As TableLayoutPanel
    Friend WithEvents MetroLabel24 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel23 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel22 As MetroFramework.Controls.MetroLabel
    Friend WithEvents InitModePictureBox As PictureBox
    Friend WithEvents TxPendingPictureBox As PictureBox
    Friend WithEvents DataOverrPictureBox As PictureBox
    Friend WithEvents WarningLevelPictureBox As PictureBox
    Friend WithEvents BusOFFPictureBox As PictureBox
    Friend WithEvents MetroLabel7 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel9 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel39 As MetroFramework.Controls.MetroLabel
    Public WithEvents NodeIDSelector As NumericUpDown
    Public WithEvents BootVersionLabel As Label
    Friend WithEvents TableLayoutPanel5 As TableLayoutPanel
    Public WithEvents TransmissionStatusBar As ProgressBar
    Public WithEvents DirectionLabel As Label
    Public WithEvents Label2 As Label
    Public WithEvents Label1 As Label
    Friend WithEvents TableLayoutPanel6 As TableLayoutPanel
    Friend WithEvents AppTransferButton As Button
    Friend WithEvents COFWUToolTip As MetroFramework.Components.MetroToolTip
    Friend WithEvents TableLayoutPanel7 As TableLayoutPanel
    Public WithEvents FWVerLabel As Label
    Friend WithEvents TimerGetStatus As Timer
    Public WithEvents TimerSendData As Timer
    Friend WithEvents TableLayoutPanel8 As TableLayoutPanel
    Friend WithEvents MUStrip_Button As ToolStripButton
    Friend WithEvents MUStripLabel As ToolStripLabel
    Friend WithEvents InquireNODEButton As Button
    Friend WithEvents AutoNIDButton As Button
End Class
