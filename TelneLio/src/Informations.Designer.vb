<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Informations
    Inherits System.Windows.Forms.Form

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
    'Può essere modificata esclusivamente in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.InfoGroupBox = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.netXStkV = New System.Windows.Forms.Label()
        Me.netXFwV = New System.Windows.Forms.Label()
        Me.InfoLabel3 = New System.Windows.Forms.Label()
        Me.InfoLabel5 = New System.Windows.Forms.Label()
        Me.InfoLabel1 = New System.Windows.Forms.Label()
        Me.InfoLabel2 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.InfoPictureBox = New System.Windows.Forms.PictureBox()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer5 = New System.Windows.Forms.SplitContainer()
        Me.Rs485GroupBox = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.AddressNumericUpDown = New DevExpress.XtraEditors.TextEdit()
        Me.ModbusBaudComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TCPGroupBox = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.TCP_IP = New DevExpress.XtraEditors.TextEdit()
        Me.TCP_Port = New DevExpress.XtraEditors.TextEdit()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer()
        Me.CanGroupBox = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.CanOpenBaudComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Node2UpDown = New DevExpress.XtraEditors.TextEdit()
        Me.Node1UpDown = New DevExpress.XtraEditors.TextEdit()
        Me.CanNode2ErrorPictureBox = New System.Windows.Forms.PictureBox()
        Me.ApplyButton = New DevExpress.XtraEditors.SimpleButton()
        Me.CanNode1ErrorPictureBox = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.DriveStatusGroupBox = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.DriveTemperature = New DevExpress.XtraEditors.TextEdit()
        Me.DCBus = New DevExpress.XtraEditors.TextEdit()
        Me.BusVoltage = New DevExpress.XtraEditors.TextEdit()
        Me.Info_ToolTip = New MetroFramework.Components.MetroToolTip()
        Me.InfoTimer = New System.Windows.Forms.Timer(Me.components)
        Me.BehaviorManager1 = New DevExpress.Utils.Behaviors.BehaviorManager(Me.components)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.InfoGroupBox.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.InfoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.SplitContainer5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer5.Panel1.SuspendLayout()
        Me.SplitContainer5.Panel2.SuspendLayout()
        Me.SplitContainer5.SuspendLayout()
        Me.Rs485GroupBox.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.AddressNumericUpDown.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TCPGroupBox.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        CType(Me.TCP_IP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TCP_Port.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        Me.CanGroupBox.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.Node2UpDown.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Node1UpDown.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CanNode2ErrorPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CanNode1ErrorPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DriveStatusGroupBox.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.DriveTemperature.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DCBus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BusVoltage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer3)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(784, 384)
        Me.SplitContainer1.SplitterDistance = 373
        Me.SplitContainer1.SplitterWidth = 8
        Me.SplitContainer1.TabIndex = 0
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.InfoGroupBox)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.InfoPictureBox)
        Me.SplitContainer3.Size = New System.Drawing.Size(373, 384)
        Me.SplitContainer3.SplitterDistance = 201
        Me.SplitContainer3.SplitterWidth = 8
        Me.SplitContainer3.TabIndex = 0
        '
        'InfoGroupBox
        '
        Me.InfoGroupBox.Controls.Add(Me.TableLayoutPanel1)
        Me.InfoGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InfoGroupBox.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoGroupBox.Location = New System.Drawing.Point(0, 0)
        Me.InfoGroupBox.Name = "InfoGroupBox"
        Me.InfoGroupBox.Size = New System.Drawing.Size(373, 201)
        Me.InfoGroupBox.TabIndex = 0
        Me.InfoGroupBox.TabStop = False
        Me.InfoGroupBox.Text = "Info"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.netXStkV, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.netXFwV, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.InfoLabel3, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.InfoLabel5, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.InfoLabel1, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.InfoLabel2, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label14, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label13, 0, 4)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 25)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 6
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(367, 173)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'netXStkV
        '
        Me.netXStkV.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.netXStkV.AutoSize = True
        Me.netXStkV.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.netXStkV.Location = New System.Drawing.Point(186, 146)
        Me.netXStkV.Name = "netXStkV"
        Me.netXStkV.Size = New System.Drawing.Size(31, 21)
        Me.netXStkV.TabIndex = 148
        Me.netXStkV.Text = "NA"
        '
        'netXFwV
        '
        Me.netXFwV.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.netXFwV.AutoSize = True
        Me.netXFwV.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.netXFwV.Location = New System.Drawing.Point(186, 115)
        Me.netXFwV.Name = "netXFwV"
        Me.netXFwV.Size = New System.Drawing.Size(31, 21)
        Me.netXFwV.TabIndex = 147
        Me.netXFwV.Text = "NA"
        '
        'InfoLabel3
        '
        Me.InfoLabel3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.InfoLabel3.AutoSize = True
        Me.InfoLabel3.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.InfoLabel3.Location = New System.Drawing.Point(186, 59)
        Me.InfoLabel3.Name = "InfoLabel3"
        Me.InfoLabel3.Size = New System.Drawing.Size(16, 21)
        Me.InfoLabel3.TabIndex = 8
        Me.InfoLabel3.Text = "-"
        '
        'InfoLabel5
        '
        Me.InfoLabel5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.InfoLabel5.AutoSize = True
        Me.InfoLabel5.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.InfoLabel5.Location = New System.Drawing.Point(186, 87)
        Me.InfoLabel5.Name = "InfoLabel5"
        Me.InfoLabel5.Size = New System.Drawing.Size(16, 21)
        Me.InfoLabel5.TabIndex = 10
        Me.InfoLabel5.Text = "-"
        '
        'InfoLabel1
        '
        Me.InfoLabel1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.InfoLabel1.AutoSize = True
        Me.InfoLabel1.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.InfoLabel1.Location = New System.Drawing.Point(186, 3)
        Me.InfoLabel1.Name = "InfoLabel1"
        Me.InfoLabel1.Size = New System.Drawing.Size(16, 21)
        Me.InfoLabel1.TabIndex = 6
        Me.InfoLabel1.Text = "-"
        '
        'InfoLabel2
        '
        Me.InfoLabel2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.InfoLabel2.AutoSize = True
        Me.InfoLabel2.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.InfoLabel2.Location = New System.Drawing.Point(186, 31)
        Me.InfoLabel2.Name = "InfoLabel2"
        Me.InfoLabel2.Size = New System.Drawing.Size(16, 21)
        Me.InfoLabel2.TabIndex = 7
        Me.InfoLabel2.Text = "-"
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label14.Location = New System.Drawing.Point(21, 146)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(159, 21)
        Me.Label14.TabIndex = 146
        Me.Label14.Text = "Fieldbus Stack Version:"
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label4.Location = New System.Drawing.Point(71, 87)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(109, 21)
        Me.Label4.TabIndex = 144
        Me.Label4.Text = "Serial Number:"
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label3.Location = New System.Drawing.Point(73, 59)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(107, 21)
        Me.Label3.TabIndex = 144
        Me.Label3.Text = "Product Code:"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label2.Location = New System.Drawing.Point(54, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(126, 21)
        Me.Label2.TabIndex = 144
        Me.Label2.Text = "Firmware Version:"
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label1.Location = New System.Drawing.Point(40, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 21)
        Me.Label1.TabIndex = 143
        Me.Label1.Text = "Bootloader Version:"
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label13.Location = New System.Drawing.Point(28, 115)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(152, 21)
        Me.Label13.TabIndex = 145
        Me.Label13.Text = "Fieldbus App Version:"
        '
        'InfoPictureBox
        '
        Me.InfoPictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InfoPictureBox.Image = My.Resources.Resources.WELVINIA
        Me.InfoPictureBox.Location = New System.Drawing.Point(0, 0)
        Me.InfoPictureBox.Name = "InfoPictureBox"
        Me.InfoPictureBox.Size = New System.Drawing.Size(373, 175)
        Me.InfoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.InfoPictureBox.TabIndex = 0
        Me.InfoPictureBox.TabStop = False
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
        Me.SplitContainer2.Panel1.Controls.Add(Me.SplitContainer5)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.SplitContainer4)
        Me.SplitContainer2.Size = New System.Drawing.Size(403, 384)
        Me.SplitContainer2.SplitterDistance = 161
        Me.SplitContainer2.SplitterWidth = 8
        Me.SplitContainer2.TabIndex = 0
        '
        'SplitContainer5
        '
        Me.SplitContainer5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer5.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer5.Name = "SplitContainer5"
        Me.SplitContainer5.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer5.Panel1
        '
        Me.SplitContainer5.Panel1.Controls.Add(Me.Rs485GroupBox)
        '
        'SplitContainer5.Panel2
        '
        Me.SplitContainer5.Panel2.Controls.Add(Me.TCPGroupBox)
        Me.SplitContainer5.Size = New System.Drawing.Size(403, 161)
        Me.SplitContainer5.SplitterDistance = 82
        Me.SplitContainer5.TabIndex = 2
        '
        'Rs485GroupBox
        '
        Me.Rs485GroupBox.Controls.Add(Me.TableLayoutPanel2)
        Me.Rs485GroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Rs485GroupBox.Font = New System.Drawing.Font("Segoe UI Light", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rs485GroupBox.Location = New System.Drawing.Point(0, 0)
        Me.Rs485GroupBox.Name = "Rs485GroupBox"
        Me.Rs485GroupBox.Size = New System.Drawing.Size(403, 82)
        Me.Rs485GroupBox.TabIndex = 1
        Me.Rs485GroupBox.TabStop = False
        Me.Rs485GroupBox.Text = "RS-485"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label6, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label5, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.AddressNumericUpDown, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ModbusBaudComboBox1, 1, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 23)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 45.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(397, 56)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label6.Location = New System.Drawing.Point(72, 30)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(83, 21)
        Me.Label6.TabIndex = 145
        Me.Label6.Text = "Baud Rate:"
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label5.Location = New System.Drawing.Point(88, 2)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(67, 21)
        Me.Label5.TabIndex = 144
        Me.Label5.Text = "Address:"
        '
        'AddressNumericUpDown
        '
        Me.AddressNumericUpDown.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.AddressNumericUpDown.EditValue = "247"
        Me.AddressNumericUpDown.Enabled = False
        Me.AddressNumericUpDown.Location = New System.Drawing.Point(193, 3)
        Me.AddressNumericUpDown.Name = "AddressNumericUpDown"
        Me.AddressNumericUpDown.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.AddressNumericUpDown.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.AddressNumericUpDown.Properties.Appearance.Options.UseBackColor = True
        Me.AddressNumericUpDown.Properties.Appearance.Options.UseFont = True
        Me.AddressNumericUpDown.Properties.Appearance.Options.UseTextOptions = True
        Me.AddressNumericUpDown.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.AddressNumericUpDown.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.AddressNumericUpDown.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.AddressNumericUpDown.Properties.MaskSettings.Set("mask", "d")
        Me.AddressNumericUpDown.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.NullValue)
        Me.AddressNumericUpDown.Properties.MaskSettings.Set("valueType", GetType(Integer))
        Me.AddressNumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AddressNumericUpDown.Size = New System.Drawing.Size(120, 22)
        Me.AddressNumericUpDown.TabIndex = 148
        '
        'ModbusBaudComboBox1
        '
        Me.ModbusBaudComboBox1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.ModbusBaudComboBox1.Font = New System.Drawing.Font("Segoe UI Light", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModbusBaudComboBox1.FormattingEnabled = True
        Me.ModbusBaudComboBox1.Items.AddRange(New Object() {"57600", "115200", "230400", "460800", "921600", "1843200"})
        Me.ModbusBaudComboBox1.Location = New System.Drawing.Point(192, 28)
        Me.ModbusBaudComboBox1.Name = "ModbusBaudComboBox1"
        Me.ModbusBaudComboBox1.Size = New System.Drawing.Size(121, 25)
        Me.ModbusBaudComboBox1.TabIndex = 5
        '
        'TCPGroupBox
        '
        Me.TCPGroupBox.Controls.Add(Me.TableLayoutPanel5)
        Me.TCPGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TCPGroupBox.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.TCPGroupBox.Location = New System.Drawing.Point(0, 0)
        Me.TCPGroupBox.Name = "TCPGroupBox"
        Me.TCPGroupBox.Size = New System.Drawing.Size(403, 75)
        Me.TCPGroupBox.TabIndex = 0
        Me.TCPGroupBox.TabStop = False
        Me.TCPGroupBox.Text = "Modbus TCP:"
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 3
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.TCP_IP, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.TCP_Port, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label16, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label15, 0, 1)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(3, 23)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 2
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(397, 49)
        Me.TableLayoutPanel5.TabIndex = 0
        '
        'TCP_IP
        '
        Me.TCP_IP.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TCP_IP.EditValue = "192.168.000.002"
        Me.TCP_IP.Enabled = False
        Me.TCP_IP.Location = New System.Drawing.Point(193, 27)
        Me.TCP_IP.Name = "TCP_IP"
        Me.TCP_IP.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.TCP_IP.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.TCP_IP.Properties.Appearance.Options.UseBackColor = True
        Me.TCP_IP.Properties.Appearance.Options.UseFont = True
        Me.TCP_IP.Properties.Appearance.Options.UseTextOptions = True
        Me.TCP_IP.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TCP_IP.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TCP_IP.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.TCP_IP.Properties.MaskSettings.Set("mask", "d")
        Me.TCP_IP.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.NullValue)
        Me.TCP_IP.Properties.MaskSettings.Set("valueType", GetType(Integer))
        Me.TCP_IP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TCP_IP.Size = New System.Drawing.Size(120, 22)
        Me.TCP_IP.TabIndex = 148
        '
        'TCP_Port
        '
        Me.TCP_Port.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TCP_Port.EditValue = "502"
        Me.TCP_Port.Enabled = False
        Me.TCP_Port.Location = New System.Drawing.Point(193, 3)
        Me.TCP_Port.Name = "TCP_Port"
        Me.TCP_Port.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.TCP_Port.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.TCP_Port.Properties.Appearance.Options.UseBackColor = True
        Me.TCP_Port.Properties.Appearance.Options.UseFont = True
        Me.TCP_Port.Properties.Appearance.Options.UseTextOptions = True
        Me.TCP_Port.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TCP_Port.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TCP_Port.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.TCP_Port.Properties.MaskSettings.Set("mask", "d")
        Me.TCP_Port.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.NullValue)
        Me.TCP_Port.Properties.MaskSettings.Set("valueType", GetType(Integer))
        Me.TCP_Port.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TCP_Port.Size = New System.Drawing.Size(120, 22)
        Me.TCP_Port.TabIndex = 147
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label16.Location = New System.Drawing.Point(113, 1)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(42, 21)
        Me.Label16.TabIndex = 146
        Me.Label16.Text = "Port:"
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label15.Location = New System.Drawing.Point(71, 26)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(84, 21)
        Me.Label15.TabIndex = 145
        Me.Label15.Text = "IP Address:"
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
        Me.SplitContainer4.Panel1.Controls.Add(Me.CanGroupBox)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.DriveStatusGroupBox)
        Me.SplitContainer4.Size = New System.Drawing.Size(403, 215)
        Me.SplitContainer4.SplitterDistance = 112
        Me.SplitContainer4.TabIndex = 2
        '
        'CanGroupBox
        '
        Me.CanGroupBox.Controls.Add(Me.TableLayoutPanel3)
        Me.CanGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CanGroupBox.Font = New System.Drawing.Font("Segoe UI Light", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CanGroupBox.Location = New System.Drawing.Point(0, 0)
        Me.CanGroupBox.Name = "CanGroupBox"
        Me.CanGroupBox.Size = New System.Drawing.Size(403, 112)
        Me.CanGroupBox.TabIndex = 1
        Me.CanGroupBox.TabStop = False
        Me.CanGroupBox.Text = "Can Open"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.CanOpenBaudComboBox1, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Node2UpDown, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Node1UpDown, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.CanNode2ErrorPictureBox, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.ApplyButton, 2, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.CanNode1ErrorPictureBox, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label7, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label8, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label9, 0, 2)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 23)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 3
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 32.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 32.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 36.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(397, 86)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'CanOpenBaudComboBox1
        '
        Me.CanOpenBaudComboBox1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.CanOpenBaudComboBox1.Font = New System.Drawing.Font("Segoe UI Light", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CanOpenBaudComboBox1.FormattingEnabled = True
        Me.CanOpenBaudComboBox1.Items.AddRange(New Object() {"1000Kbps", "500Kbps", "250Kbps", "125Kbps"})
        Me.CanOpenBaudComboBox1.Location = New System.Drawing.Point(192, 57)
        Me.CanOpenBaudComboBox1.Name = "CanOpenBaudComboBox1"
        Me.CanOpenBaudComboBox1.Size = New System.Drawing.Size(121, 25)
        Me.CanOpenBaudComboBox1.TabIndex = 10
        '
        'Node2UpDown
        '
        Me.Node2UpDown.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Node2UpDown.EditValue = "2"
        Me.Node2UpDown.Enabled = False
        Me.Node2UpDown.Location = New System.Drawing.Point(193, 30)
        Me.Node2UpDown.Name = "Node2UpDown"
        Me.Node2UpDown.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Node2UpDown.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.Node2UpDown.Properties.Appearance.Options.UseBackColor = True
        Me.Node2UpDown.Properties.Appearance.Options.UseFont = True
        Me.Node2UpDown.Properties.Appearance.Options.UseTextOptions = True
        Me.Node2UpDown.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Node2UpDown.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Node2UpDown.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.Node2UpDown.Properties.MaskSettings.Set("mask", "d")
        Me.Node2UpDown.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.NullValue)
        Me.Node2UpDown.Properties.MaskSettings.Set("valueType", GetType(Integer))
        Me.Node2UpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Node2UpDown.Size = New System.Drawing.Size(120, 22)
        Me.Node2UpDown.TabIndex = 9
        '
        'Node1UpDown
        '
        Me.Node1UpDown.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Node1UpDown.EditValue = "1"
        Me.Node1UpDown.Enabled = False
        Me.Node1UpDown.Location = New System.Drawing.Point(193, 3)
        Me.Node1UpDown.Name = "Node1UpDown"
        Me.Node1UpDown.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Node1UpDown.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.Node1UpDown.Properties.Appearance.Options.UseBackColor = True
        Me.Node1UpDown.Properties.Appearance.Options.UseFont = True
        Me.Node1UpDown.Properties.Appearance.Options.UseTextOptions = True
        Me.Node1UpDown.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Node1UpDown.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Node1UpDown.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.Node1UpDown.Properties.MaskSettings.Set("mask", "d")
        Me.Node1UpDown.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.NullValue)
        Me.Node1UpDown.Properties.MaskSettings.Set("valueType", GetType(Integer))
        Me.Node1UpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Node1UpDown.Size = New System.Drawing.Size(120, 22)
        Me.Node1UpDown.TabIndex = 8
        '
        'CanNode2ErrorPictureBox
        '
        Me.CanNode2ErrorPictureBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CanNode2ErrorPictureBox.Image = My.Resources.Resources.icons8_priorità_alta_96
        Me.CanNode2ErrorPictureBox.Location = New System.Drawing.Point(319, 30)
        Me.CanNode2ErrorPictureBox.Name = "CanNode2ErrorPictureBox"
        Me.CanNode2ErrorPictureBox.Size = New System.Drawing.Size(30, 21)
        Me.CanNode2ErrorPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.CanNode2ErrorPictureBox.TabIndex = 8
        Me.CanNode2ErrorPictureBox.TabStop = False
        Me.Info_ToolTip.SetToolTip(Me.CanNode2ErrorPictureBox, "Can Node ID #2 loaded is not valid!")
        '
        'ApplyButton
        '
        Me.ApplyButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ApplyButton.Appearance.BorderColor = System.Drawing.Color.Silver
        Me.ApplyButton.Appearance.Options.UseBorderColor = True
        Me.ApplyButton.Location = New System.Drawing.Point(319, 57)
        Me.ApplyButton.Name = "ApplyButton"
        Me.ApplyButton.Size = New System.Drawing.Size(75, 26)
        Me.ApplyButton.TabIndex = 149
        Me.ApplyButton.Text = "Apply"
        '
        'CanNode1ErrorPictureBox
        '
        Me.CanNode1ErrorPictureBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CanNode1ErrorPictureBox.Image = My.Resources.Resources.icons8_priorità_alta_96
        Me.CanNode1ErrorPictureBox.Location = New System.Drawing.Point(319, 3)
        Me.CanNode1ErrorPictureBox.Name = "CanNode1ErrorPictureBox"
        Me.CanNode1ErrorPictureBox.Size = New System.Drawing.Size(30, 21)
        Me.CanNode1ErrorPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.CanNode1ErrorPictureBox.TabIndex = 7
        Me.CanNode1ErrorPictureBox.TabStop = False
        Me.Info_ToolTip.SetToolTip(Me.CanNode1ErrorPictureBox, "Can Node ID #1 loaded is not valid!")
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label7.Location = New System.Drawing.Point(34, 3)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(121, 21)
        Me.Label7.TabIndex = 145
        Me.Label7.Text = "Can Node ID #1:"
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label8.Location = New System.Drawing.Point(32, 30)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(123, 21)
        Me.Label8.TabIndex = 146
        Me.Label8.Text = "Can Node ID #2:"
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label9.Location = New System.Drawing.Point(90, 59)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(65, 21)
        Me.Label9.TabIndex = 147
        Me.Label9.Text = "Bit Rate:"
        '
        'DriveStatusGroupBox
        '
        Me.DriveStatusGroupBox.Controls.Add(Me.TableLayoutPanel4)
        Me.DriveStatusGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DriveStatusGroupBox.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.DriveStatusGroupBox.Location = New System.Drawing.Point(0, 0)
        Me.DriveStatusGroupBox.Name = "DriveStatusGroupBox"
        Me.DriveStatusGroupBox.Size = New System.Drawing.Size(403, 99)
        Me.DriveStatusGroupBox.TabIndex = 0
        Me.DriveStatusGroupBox.TabStop = False
        Me.DriveStatusGroupBox.Text = "Drive Status Parameters"
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 3
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.Label19, 2, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label18, 2, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label17, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label12, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label11, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label10, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.DriveTemperature, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.DCBus, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.BusVoltage, 1, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(3, 23)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 3
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(397, 73)
        Me.TableLayoutPanel4.TabIndex = 0
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.Label19.Location = New System.Drawing.Point(319, 50)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(24, 20)
        Me.Label19.TabIndex = 151
        Me.Label19.Text = "°C"
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.Label18.Location = New System.Drawing.Point(319, 26)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(18, 20)
        Me.Label18.TabIndex = 150
        Me.Label18.Text = "V"
        '
        'Label17
        '
        Me.Label17.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.Label17.Location = New System.Drawing.Point(319, 2)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(18, 20)
        Me.Label17.TabIndex = 149
        Me.Label17.Text = "V"
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label12.Location = New System.Drawing.Point(20, 50)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(135, 21)
        Me.Label12.TabIndex = 148
        Me.Label12.Text = "Drive Temperature:"
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label11.Location = New System.Drawing.Point(92, 25)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(63, 21)
        Me.Label11.TabIndex = 148
        Me.Label11.Text = "DC Bus:"
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label10.Location = New System.Drawing.Point(3, 1)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(152, 21)
        Me.Label10.TabIndex = 148
        Me.Label10.Text = "Bus Nominal Voltage:"
        '
        'DriveTemperature
        '
        Me.DriveTemperature.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.DriveTemperature.EditValue = "0"
        Me.DriveTemperature.Location = New System.Drawing.Point(193, 51)
        Me.DriveTemperature.Name = "DriveTemperature"
        Me.DriveTemperature.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DriveTemperature.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.DriveTemperature.Properties.Appearance.Options.UseBackColor = True
        Me.DriveTemperature.Properties.Appearance.Options.UseFont = True
        Me.DriveTemperature.Properties.Appearance.Options.UseTextOptions = True
        Me.DriveTemperature.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DriveTemperature.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.DriveTemperature.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.DriveTemperature.Properties.MaskSettings.Set("mask", "d")
        Me.DriveTemperature.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.NullValue)
        Me.DriveTemperature.Properties.MaskSettings.Set("valueType", GetType(Integer))
        Me.DriveTemperature.Size = New System.Drawing.Size(120, 22)
        Me.DriveTemperature.TabIndex = 7
        '
        'DCBus
        '
        Me.DCBus.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.DCBus.EditValue = "0"
        Me.DCBus.Location = New System.Drawing.Point(193, 27)
        Me.DCBus.Name = "DCBus"
        Me.DCBus.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DCBus.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.DCBus.Properties.Appearance.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DCBus.Properties.Appearance.Options.UseBackColor = True
        Me.DCBus.Properties.Appearance.Options.UseFont = True
        Me.DCBus.Properties.Appearance.Options.UseForeColor = True
        Me.DCBus.Properties.Appearance.Options.UseTextOptions = True
        Me.DCBus.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DCBus.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.DCBus.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.DCBus.Properties.MaskSettings.Set("mask", "d")
        Me.DCBus.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.NullValue)
        Me.DCBus.Properties.MaskSettings.Set("valueType", GetType(Integer))
        Me.DCBus.Size = New System.Drawing.Size(120, 22)
        Me.DCBus.TabIndex = 6
        '
        'BusVoltage
        '
        Me.BusVoltage.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.BusVoltage.EditValue = "0"
        Me.BusVoltage.Location = New System.Drawing.Point(193, 3)
        Me.BusVoltage.Name = "BusVoltage"
        Me.BusVoltage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BusVoltage.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.BusVoltage.Properties.Appearance.Options.UseBackColor = True
        Me.BusVoltage.Properties.Appearance.Options.UseFont = True
        Me.BusVoltage.Properties.Appearance.Options.UseTextOptions = True
        Me.BusVoltage.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.BusVoltage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.BusVoltage.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.BusVoltage.Properties.MaskSettings.Set("mask", "d")
        Me.BusVoltage.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.NullValue)
        Me.BusVoltage.Properties.MaskSettings.Set("valueType", GetType(Integer))
        Me.BusVoltage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BusVoltage.Size = New System.Drawing.Size(120, 22)
        Me.BusVoltage.TabIndex = 2
        '
        'Info_ToolTip
        '
        Me.Info_ToolTip.Style = MetroFramework.MetroColorStyle.Blue
        Me.Info_ToolTip.StyleManager = Nothing
        Me.Info_ToolTip.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'InfoTimer
        '
        Me.InfoTimer.Interval = 1500
        '
        'Informations
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(784, 384)
        Me.ControlBox = False
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "Informations"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.ResumeLayout(False)
        Me.InfoGroupBox.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.InfoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer5.Panel1.ResumeLayout(False)
        Me.SplitContainer5.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer5.ResumeLayout(False)
        Me.Rs485GroupBox.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.AddressNumericUpDown.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TCPGroupBox.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        CType(Me.TCP_IP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TCP_Port.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer4.ResumeLayout(False)
        Me.CanGroupBox.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        CType(Me.Node2UpDown.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Node1UpDown.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CanNode2ErrorPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CanNode1ErrorPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DriveStatusGroupBox.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        CType(Me.DriveTemperature.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DCBus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusVoltage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents InfoGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents Rs485GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents CanGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents InfoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents CanNode2ErrorPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents CanNode1ErrorPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Info_ToolTip As MetroFramework.Components.MetroToolTip
    Friend WithEvents SplitContainer4 As SplitContainer
    Friend WithEvents DriveStatusGroupBox As GroupBox
    Friend WithEvents TableLayoutPanel4 As TableLayoutPanel
    Friend WithEvents InfoTimer As System.Windows.Forms.Timer
    Friend WithEvents DriveTemperature As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DCBus As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BusVoltage As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BehaviorManager1 As DevExpress.Utils.Behaviors.BehaviorManager
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents SplitContainer5 As SplitContainer
    Friend WithEvents TCPGroupBox As GroupBox
    Friend WithEvents TableLayoutPanel5 As TableLayoutPanel
    Friend WithEvents Label16 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents TCP_Port As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TCP_IP As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AddressNumericUpDown As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Node2UpDown As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Node1UpDown As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ApplyButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ModbusBaudComboBox1 As ComboBox
    Friend WithEvents CanOpenBaudComboBox1 As ComboBox
    Friend WithEvents InfoLabel1 As Label
    Friend WithEvents InfoLabel3 As Label
    Friend WithEvents InfoLabel2 As Label
    Friend WithEvents netXFwV As Label
    Friend WithEvents InfoLabel5 As Label
    Friend WithEvents netXStkV As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label17 As Label
End Class
