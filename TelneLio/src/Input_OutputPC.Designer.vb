Partial Class Input_OutputPC
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Input_OutputPC))
        Me.PCInOutApplyButton = New DevExpress.XtraEditors.SimpleButton()
        Me.PCSplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.PCSplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.AnIN1GroupBox = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.AI1_Filter = New DevExpress.XtraEditors.TextEdit()
        Me.AI1_SafeZero = New DevExpress.XtraEditors.TextEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.AnalogInEnableAx1CheckBox = New MetroFramework.Controls.MetroCheckBox()
        Me.AI1_Val = New MetroFramework.Controls.MetroLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel()
        Me.A_OffsetButton1 = New MetroFramework.Controls.MetroButton()
        Me.AI1_Offset = New DevExpress.XtraEditors.TextEdit()
        Me.AnIN2GroupBox = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.AI2_Filter = New DevExpress.XtraEditors.TextEdit()
        Me.AI2_SafeZero = New DevExpress.XtraEditors.TextEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.AI2_Val = New MetroFramework.Controls.MetroLabel()
        Me.AnalogInEnableAX2CheckBox = New MetroFramework.Controls.MetroCheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel14 = New System.Windows.Forms.TableLayoutPanel()
        Me.A_OffsetButton2 = New MetroFramework.Controls.MetroButton()
        Me.AI2_Offset = New DevExpress.XtraEditors.TextEdit()
        Me.PCSplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.PCInOutableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.PolarityIn2AX1 = New MetroFramework.Controls.MetroComboBox()
        Me.PolarityAnalogIn1AX1 = New MetroFramework.Controls.MetroComboBox()
        Me.PolarityIn1AX1 = New MetroFramework.Controls.MetroComboBox()
        Me.PolarityOut1AX1 = New MetroFramework.Controls.MetroComboBox()
        Me.PolarityErrorAX1 = New MetroFramework.Controls.MetroComboBox()
        Me.PolarityPhotoEye3AX1 = New MetroFramework.Controls.MetroComboBox()
        Me.PolarityPhotoEye2AX1 = New MetroFramework.Controls.MetroComboBox()
        Me.PolarityPhotoEye1AX1 = New MetroFramework.Controls.MetroComboBox()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.DigitalIn2AX1 = New MetroFramework.Controls.MetroComboBox()
        Me.AnalogIn1AX1 = New MetroFramework.Controls.MetroComboBox()
        Me.PhotoEye2AX1 = New MetroFramework.Controls.MetroComboBox()
        Me.PhotoEye3AX1 = New MetroFramework.Controls.MetroComboBox()
        Me.ErrorAX1 = New MetroFramework.Controls.MetroComboBox()
        Me.DigitalOut1AX1 = New MetroFramework.Controls.MetroComboBox()
        Me.DigitalIn1AX1 = New MetroFramework.Controls.MetroComboBox()
        Me.PhotoEye1AX1 = New MetroFramework.Controls.MetroComboBox()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.LEDDIn2AX1Picture = New System.Windows.Forms.PictureBox()
        Me.LEDAIn1AX1Picture = New System.Windows.Forms.PictureBox()
        Me.LEDDIn1AX1Picture = New System.Windows.Forms.PictureBox()
        Me.LEDOut1AX1Picture = New System.Windows.Forms.PictureBox()
        Me.LEDPhotoEye3AX1Picture = New System.Windows.Forms.PictureBox()
        Me.LEDErrAX1Picture = New System.Windows.Forms.PictureBox()
        Me.LEDPhotoEye2AX1Picture = New System.Windows.Forms.PictureBox()
        Me.LEDPhotoEye1AX1Picture = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.PolarityIn2AX2 = New MetroFramework.Controls.MetroComboBox()
        Me.PolarityAnalogIn1AX2 = New MetroFramework.Controls.MetroComboBox()
        Me.PolarityOut1AX2 = New MetroFramework.Controls.MetroComboBox()
        Me.PolarityErrorAX2 = New MetroFramework.Controls.MetroComboBox()
        Me.PolarityPhotoEye3AX2 = New MetroFramework.Controls.MetroComboBox()
        Me.PolarityIn1AX2 = New MetroFramework.Controls.MetroComboBox()
        Me.PolarityPhotoEye1AX2 = New MetroFramework.Controls.MetroComboBox()
        Me.PolarityPhotoEye2AX2 = New MetroFramework.Controls.MetroComboBox()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.Out1AX2CheckBox = New System.Windows.Forms.CheckBox()
        Me.Err2CheckBox = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.DigitalIn2AX2 = New MetroFramework.Controls.MetroComboBox()
        Me.AnalogIn1AX2 = New MetroFramework.Controls.MetroComboBox()
        Me.PhotoEye1AX2 = New MetroFramework.Controls.MetroComboBox()
        Me.PhotoEye2AX2 = New MetroFramework.Controls.MetroComboBox()
        Me.PhotoEye3AX2 = New MetroFramework.Controls.MetroComboBox()
        Me.ErrorAX2 = New MetroFramework.Controls.MetroComboBox()
        Me.DigitalOut1AX2 = New MetroFramework.Controls.MetroComboBox()
        Me.DigitalIn1AX2 = New MetroFramework.Controls.MetroComboBox()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.LEDDIn2AX2Picture = New System.Windows.Forms.PictureBox()
        Me.LEDAIn1AX2Picture = New System.Windows.Forms.PictureBox()
        Me.LEDDIn1AX2Picture = New System.Windows.Forms.PictureBox()
        Me.LEDOut1AX2Picture = New System.Windows.Forms.PictureBox()
        Me.LEDErrAX2Picture = New System.Windows.Forms.PictureBox()
        Me.LEDPhotoEye3AX2Picture = New System.Windows.Forms.PictureBox()
        Me.LEDPhotoEye2AX2Picture = New System.Windows.Forms.PictureBox()
        Me.LEDPhotoEye1AX2Picture = New System.Windows.Forms.PictureBox()
        Me.DrivePictureBox = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel12 = New System.Windows.Forms.TableLayoutPanel()
        Me.Err1CheckBox = New System.Windows.Forms.CheckBox()
        Me.Out1AX1CheckBox = New System.Windows.Forms.CheckBox()
        Me.HelpDriveConnections = New MetroFramework.Controls.MetroButton()
        Me.PCInOutTimer = New System.Windows.Forms.Timer(Me.components)
        Me.PCInOutToolTip = New MetroFramework.Components.MetroToolTip()
        CType(Me.PCSplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PCSplitContainer2.Panel1.SuspendLayout()
        Me.PCSplitContainer2.Panel2.SuspendLayout()
        Me.PCSplitContainer2.SuspendLayout()
        CType(Me.PCSplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PCSplitContainer3.Panel1.SuspendLayout()
        Me.PCSplitContainer3.Panel2.SuspendLayout()
        Me.PCSplitContainer3.SuspendLayout()
        Me.AnIN1GroupBox.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.AI1_Filter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AI1_SafeZero.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel13.SuspendLayout()
        CType(Me.AI1_Offset.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AnIN2GroupBox.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.AI2_Filter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AI2_SafeZero.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel14.SuspendLayout()
        CType(Me.AI2_Offset.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PCSplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PCSplitContainer1.Panel1.SuspendLayout()
        Me.PCSplitContainer1.Panel2.SuspendLayout()
        Me.PCSplitContainer1.SuspendLayout()
        Me.PCInOutableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.LEDDIn2AX1Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LEDAIn1AX1Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LEDDIn1AX1Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LEDOut1AX1Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LEDPhotoEye3AX1Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LEDErrAX1Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LEDPhotoEye2AX1Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LEDPhotoEye1AX1Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        CType(Me.LEDDIn2AX2Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LEDAIn1AX2Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LEDDIn1AX2Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LEDOut1AX2Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LEDErrAX2Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LEDPhotoEye3AX2Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LEDPhotoEye2AX2Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LEDPhotoEye1AX2Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrivePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel12.SuspendLayout()
        Me.SuspendLayout()
        '
        'PCInOutApplyButton
        '
        Me.PCInOutApplyButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PCInOutApplyButton.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.PCInOutApplyButton.Appearance.Options.UseFont = True
        Me.PCInOutApplyButton.AppearanceHovered.BackColor = System.Drawing.Color.Gray
        Me.PCInOutApplyButton.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.PCInOutApplyButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.PCInOutApplyButton.AppearanceHovered.Options.UseBackColor = True
        Me.PCInOutApplyButton.AppearanceHovered.Options.UseBorderColor = True
        Me.PCInOutApplyButton.AppearanceHovered.Options.UseForeColor = True
        Me.PCInOutApplyButton.ImageOptions.Image = CType(resources.GetObject("PCInOutApplyButton.ImageOptions.Image"), System.Drawing.Image)
        Me.PCInOutApplyButton.Location = New System.Drawing.Point(701, 4)
        Me.PCInOutApplyButton.Name = "PCInOutApplyButton"
        Me.PCInOutApplyButton.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.PCInOutApplyButton.Size = New System.Drawing.Size(77, 26)
        Me.PCInOutApplyButton.TabIndex = 0
        Me.PCInOutApplyButton.Text = "Apply"
        '
        'PCSplitContainer2
        '
        Me.PCSplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PCSplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.PCSplitContainer2.Name = "PCSplitContainer2"
        Me.PCSplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'PCSplitContainer2.Panel1
        '
        Me.PCSplitContainer2.Panel1.Controls.Add(Me.PCSplitContainer3)
        '
        'PCSplitContainer2.Panel2
        '
        Me.PCSplitContainer2.Panel2.Controls.Add(Me.PCSplitContainer1)
        Me.PCSplitContainer2.Size = New System.Drawing.Size(784, 384)
        Me.PCSplitContainer2.SplitterDistance = 114
        Me.PCSplitContainer2.TabIndex = 1
        '
        'PCSplitContainer3
        '
        Me.PCSplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PCSplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.PCSplitContainer3.Name = "PCSplitContainer3"
        '
        'PCSplitContainer3.Panel1
        '
        Me.PCSplitContainer3.Panel1.Controls.Add(Me.AnIN1GroupBox)
        '
        'PCSplitContainer3.Panel2
        '
        Me.PCSplitContainer3.Panel2.Controls.Add(Me.AnIN2GroupBox)
        Me.PCSplitContainer3.Size = New System.Drawing.Size(784, 114)
        Me.PCSplitContainer3.SplitterDistance = 392
        Me.PCSplitContainer3.SplitterWidth = 8
        Me.PCSplitContainer3.TabIndex = 0
        '
        'AnIN1GroupBox
        '
        Me.AnIN1GroupBox.Controls.Add(Me.TableLayoutPanel1)
        Me.AnIN1GroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AnIN1GroupBox.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.AnIN1GroupBox.Location = New System.Drawing.Point(0, 0)
        Me.AnIN1GroupBox.Name = "AnIN1GroupBox"
        Me.AnIN1GroupBox.Size = New System.Drawing.Size(392, 114)
        Me.AnIN1GroupBox.TabIndex = 0
        Me.AnIN1GroupBox.TabStop = False
        Me.AnIN1GroupBox.Text = "Analog Input Axis #1"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 21.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 21.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 21.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 37.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.AI1_Filter, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.AI1_SafeZero, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.AnalogInEnableAx1CheckBox, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.AI1_Val, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel13, 3, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 23)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(386, 88)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'AI1_Filter
        '
        Me.AI1_Filter.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AI1_Filter.EditValue = "0"
        Me.AI1_Filter.Location = New System.Drawing.Point(246, 54)
        Me.AI1_Filter.Name = "AI1_Filter"
        Me.AI1_Filter.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.AI1_Filter.Properties.Appearance.Options.UseFont = True
        Me.AI1_Filter.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.AI1_Filter.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.AI1_Filter.Properties.MaskSettings.Set("mask", "d")
        Me.AI1_Filter.Size = New System.Drawing.Size(137, 24)
        Me.AI1_Filter.TabIndex = 133
        '
        'AI1_SafeZero
        '
        Me.AI1_SafeZero.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AI1_SafeZero.EditValue = "0"
        Me.AI1_SafeZero.Location = New System.Drawing.Point(84, 54)
        Me.AI1_SafeZero.Name = "AI1_SafeZero"
        Me.AI1_SafeZero.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.AI1_SafeZero.Properties.Appearance.Options.UseFont = True
        Me.AI1_SafeZero.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.AI1_SafeZero.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.AI1_SafeZero.Properties.MaskSettings.Set("mask", "d")
        Me.AI1_SafeZero.Size = New System.Drawing.Size(75, 24)
        Me.AI1_SafeZero.TabIndex = 131
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label3.Location = New System.Drawing.Point(165, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 20)
        Me.Label3.TabIndex = 136
        Me.Label3.Text = "Analog Filter [Hz]:"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.Label2.Location = New System.Drawing.Point(3, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 20)
        Me.Label2.TabIndex = 135
        Me.Label2.Text = "Safe Zero [mV]:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AnalogInEnableAx1CheckBox
        '
        Me.AnalogInEnableAx1CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AnalogInEnableAx1CheckBox.AutoSize = True
        Me.AnalogInEnableAx1CheckBox.FontSize = MetroFramework.MetroCheckBoxSize.Medium
        Me.AnalogInEnableAx1CheckBox.FontWeight = MetroFramework.MetroCheckBoxWeight.Light
        Me.AnalogInEnableAx1CheckBox.Location = New System.Drawing.Point(8, 12)
        Me.AnalogInEnableAx1CheckBox.Name = "AnalogInEnableAx1CheckBox"
        Me.AnalogInEnableAx1CheckBox.Size = New System.Drawing.Size(64, 19)
        Me.AnalogInEnableAx1CheckBox.Style = MetroFramework.MetroColorStyle.Red
        Me.AnalogInEnableAx1CheckBox.TabIndex = 129
        Me.AnalogInEnableAx1CheckBox.Text = "Enable"
        Me.AnalogInEnableAx1CheckBox.UseSelectable = True
        '
        'AI1_Val
        '
        Me.AI1_Val.AutoSize = True
        Me.AI1_Val.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AI1_Val.Location = New System.Drawing.Point(84, 0)
        Me.AI1_Val.Name = "AI1_Val"
        Me.AI1_Val.Size = New System.Drawing.Size(75, 44)
        Me.AI1_Val.TabIndex = 7
        Me.AI1_Val.Text = "0,000"
        Me.AI1_Val.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.Label1.Location = New System.Drawing.Point(165, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 38)
        Me.Label1.TabIndex = 134
        Me.Label1.Text = "Offset [mV]:"
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.ColumnCount = 2
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 45.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TableLayoutPanel13.Controls.Add(Me.A_OffsetButton1, 1, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.AI1_Offset, 0, 0)
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(246, 3)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 1
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(137, 38)
        Me.TableLayoutPanel13.TabIndex = 137
        '
        'A_OffsetButton1
        '
        Me.A_OffsetButton1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.A_OffsetButton1.FontWeight = MetroFramework.MetroButtonWeight.Light
        Me.A_OffsetButton1.Location = New System.Drawing.Point(64, 7)
        Me.A_OffsetButton1.Name = "A_OffsetButton1"
        Me.A_OffsetButton1.Size = New System.Drawing.Size(70, 24)
        Me.A_OffsetButton1.TabIndex = 140
        Me.A_OffsetButton1.Text = "Analog Offset"
        Me.A_OffsetButton1.UseSelectable = True
        '
        'AI1_Offset
        '
        Me.AI1_Offset.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AI1_Offset.EditValue = "0"
        Me.AI1_Offset.Location = New System.Drawing.Point(3, 7)
        Me.AI1_Offset.Name = "AI1_Offset"
        Me.AI1_Offset.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.AI1_Offset.Properties.Appearance.Options.UseFont = True
        Me.AI1_Offset.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.AI1_Offset.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.AI1_Offset.Properties.MaskSettings.Set("mask", "f3")
        Me.AI1_Offset.Size = New System.Drawing.Size(55, 24)
        Me.AI1_Offset.TabIndex = 132
        '
        'AnIN2GroupBox
        '
        Me.AnIN2GroupBox.Controls.Add(Me.TableLayoutPanel2)
        Me.AnIN2GroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AnIN2GroupBox.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.AnIN2GroupBox.Location = New System.Drawing.Point(0, 0)
        Me.AnIN2GroupBox.Name = "AnIN2GroupBox"
        Me.AnIN2GroupBox.Size = New System.Drawing.Size(384, 114)
        Me.AnIN2GroupBox.TabIndex = 0
        Me.AnIN2GroupBox.TabStop = False
        Me.AnIN2GroupBox.Text = "Analog Input Axis #2"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 4
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 21.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 21.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 21.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 37.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.AI2_Filter, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.AI2_SafeZero, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label6, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label5, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.AI2_Val, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.AnalogInEnableAX2CheckBox, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label4, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel14, 3, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 23)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(378, 88)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'AI2_Filter
        '
        Me.AI2_Filter.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AI2_Filter.EditValue = "0"
        Me.AI2_Filter.Location = New System.Drawing.Point(240, 54)
        Me.AI2_Filter.Name = "AI2_Filter"
        Me.AI2_Filter.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.AI2_Filter.Properties.Appearance.Options.UseFont = True
        Me.AI2_Filter.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.AI2_Filter.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.AI2_Filter.Properties.MaskSettings.Set("mask", "d")
        Me.AI2_Filter.Size = New System.Drawing.Size(135, 24)
        Me.AI2_Filter.TabIndex = 325
        '
        'AI2_SafeZero
        '
        Me.AI2_SafeZero.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AI2_SafeZero.EditValue = "0"
        Me.AI2_SafeZero.Location = New System.Drawing.Point(82, 54)
        Me.AI2_SafeZero.Name = "AI2_SafeZero"
        Me.AI2_SafeZero.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.AI2_SafeZero.Properties.Appearance.Options.UseFont = True
        Me.AI2_SafeZero.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.AI2_SafeZero.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.AI2_SafeZero.Properties.MaskSettings.Set("mask", "d")
        Me.AI2_SafeZero.Size = New System.Drawing.Size(73, 24)
        Me.AI2_SafeZero.TabIndex = 323
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label6.Location = New System.Drawing.Point(161, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(73, 20)
        Me.Label6.TabIndex = 328
        Me.Label6.Text = "Analog Filter [Hz]:"
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.Label5.Location = New System.Drawing.Point(3, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(73, 20)
        Me.Label5.TabIndex = 327
        Me.Label5.Text = "Safe Zero [mV]:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AI2_Val
        '
        Me.AI2_Val.AutoSize = True
        Me.AI2_Val.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AI2_Val.Location = New System.Drawing.Point(82, 0)
        Me.AI2_Val.Name = "AI2_Val"
        Me.AI2_Val.Size = New System.Drawing.Size(73, 44)
        Me.AI2_Val.TabIndex = 9
        Me.AI2_Val.Text = "0,000"
        Me.AI2_Val.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AnalogInEnableAX2CheckBox
        '
        Me.AnalogInEnableAX2CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AnalogInEnableAX2CheckBox.AutoSize = True
        Me.AnalogInEnableAX2CheckBox.FontSize = MetroFramework.MetroCheckBoxSize.Medium
        Me.AnalogInEnableAX2CheckBox.FontWeight = MetroFramework.MetroCheckBoxWeight.Light
        Me.AnalogInEnableAX2CheckBox.Location = New System.Drawing.Point(7, 12)
        Me.AnalogInEnableAX2CheckBox.Name = "AnalogInEnableAX2CheckBox"
        Me.AnalogInEnableAX2CheckBox.Size = New System.Drawing.Size(64, 19)
        Me.AnalogInEnableAX2CheckBox.Style = MetroFramework.MetroColorStyle.Red
        Me.AnalogInEnableAX2CheckBox.TabIndex = 321
        Me.AnalogInEnableAX2CheckBox.Text = "Enable"
        Me.AnalogInEnableAX2CheckBox.UseSelectable = True
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.Label4.Location = New System.Drawing.Point(161, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 38)
        Me.Label4.TabIndex = 326
        Me.Label4.Text = "Offset [mV]:"
        '
        'TableLayoutPanel14
        '
        Me.TableLayoutPanel14.ColumnCount = 2
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.90909!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 59.09091!))
        Me.TableLayoutPanel14.Controls.Add(Me.A_OffsetButton2, 1, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.AI2_Offset, 0, 0)
        Me.TableLayoutPanel14.Location = New System.Drawing.Point(240, 3)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel14.RowCount = 1
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel14.Size = New System.Drawing.Size(135, 38)
        Me.TableLayoutPanel14.TabIndex = 329
        '
        'A_OffsetButton2
        '
        Me.A_OffsetButton2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.A_OffsetButton2.FontWeight = MetroFramework.MetroButtonWeight.Light
        Me.A_OffsetButton2.Location = New System.Drawing.Point(60, 7)
        Me.A_OffsetButton2.Name = "A_OffsetButton2"
        Me.A_OffsetButton2.Size = New System.Drawing.Size(70, 24)
        Me.A_OffsetButton2.TabIndex = 141
        Me.A_OffsetButton2.Text = "Analog Offset"
        Me.A_OffsetButton2.UseSelectable = True
        '
        'AI2_Offset
        '
        Me.AI2_Offset.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AI2_Offset.EditValue = "0"
        Me.AI2_Offset.Location = New System.Drawing.Point(3, 7)
        Me.AI2_Offset.Name = "AI2_Offset"
        Me.AI2_Offset.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.AI2_Offset.Properties.Appearance.Options.UseFont = True
        Me.AI2_Offset.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.AI2_Offset.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.AI2_Offset.Properties.MaskSettings.Set("mask", "f3")
        Me.AI2_Offset.Size = New System.Drawing.Size(49, 24)
        Me.AI2_Offset.TabIndex = 324
        '
        'PCSplitContainer1
        '
        Me.PCSplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PCSplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.PCSplitContainer1.Name = "PCSplitContainer1"
        Me.PCSplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'PCSplitContainer1.Panel1
        '
        Me.PCSplitContainer1.Panel1.Controls.Add(Me.PCInOutableLayoutPanel1)
        '
        'PCSplitContainer1.Panel2
        '
        Me.PCSplitContainer1.Panel2.Controls.Add(Me.PCInOutApplyButton)
        Me.PCSplitContainer1.Panel2.Controls.Add(Me.HelpDriveConnections)
        Me.PCSplitContainer1.Size = New System.Drawing.Size(784, 266)
        Me.PCSplitContainer1.SplitterDistance = 229
        Me.PCSplitContainer1.TabIndex = 0
        '
        'PCInOutableLayoutPanel1
        '
        Me.PCInOutableLayoutPanel1.ColumnCount = 11
        Me.PCInOutableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.0!))
        Me.PCInOutableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.PCInOutableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.0!))
        Me.PCInOutableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.0!))
        Me.PCInOutableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.0!))
        Me.PCInOutableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.PCInOutableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.0!))
        Me.PCInOutableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.PCInOutableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.0!))
        Me.PCInOutableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.0!))
        Me.PCInOutableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.0!))
        Me.PCInOutableLayoutPanel1.Controls.Add(Me.TableLayoutPanel9, 0, 0)
        Me.PCInOutableLayoutPanel1.Controls.Add(Me.TableLayoutPanel5, 0, 0)
        Me.PCInOutableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 0, 0)
        Me.PCInOutableLayoutPanel1.Controls.Add(Me.TableLayoutPanel10, 10, 0)
        Me.PCInOutableLayoutPanel1.Controls.Add(Me.TableLayoutPanel8, 8, 0)
        Me.PCInOutableLayoutPanel1.Controls.Add(Me.TableLayoutPanel11, 9, 0)
        Me.PCInOutableLayoutPanel1.Controls.Add(Me.TableLayoutPanel7, 7, 0)
        Me.PCInOutableLayoutPanel1.Controls.Add(Me.TableLayoutPanel6, 6, 0)
        Me.PCInOutableLayoutPanel1.Controls.Add(Me.DrivePictureBox, 5, 0)
        Me.PCInOutableLayoutPanel1.Controls.Add(Me.TableLayoutPanel4, 4, 0)
        Me.PCInOutableLayoutPanel1.Controls.Add(Me.TableLayoutPanel12, 3, 0)
        Me.PCInOutableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PCInOutableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.PCInOutableLayoutPanel1.Name = "PCInOutableLayoutPanel1"
        Me.PCInOutableLayoutPanel1.RowCount = 1
        Me.PCInOutableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.PCInOutableLayoutPanel1.Size = New System.Drawing.Size(784, 229)
        Me.PCInOutableLayoutPanel1.TabIndex = 1
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.ColumnCount = 1
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.PolarityIn2AX1, 0, 6)
        Me.TableLayoutPanel9.Controls.Add(Me.PolarityAnalogIn1AX1, 0, 6)
        Me.TableLayoutPanel9.Controls.Add(Me.PolarityIn1AX1, 0, 5)
        Me.TableLayoutPanel9.Controls.Add(Me.PolarityOut1AX1, 0, 4)
        Me.TableLayoutPanel9.Controls.Add(Me.PolarityErrorAX1, 0, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.PolarityPhotoEye3AX1, 0, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.PolarityPhotoEye2AX1, 0, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.PolarityPhotoEye1AX1, 0, 0)
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(151, 3)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 7
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(56, 223)
        Me.TableLayoutPanel9.TabIndex = 8
        '
        'PolarityIn2AX1
        '
        Me.PolarityIn2AX1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PolarityIn2AX1.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.PolarityIn2AX1.FormattingEnabled = True
        Me.PolarityIn2AX1.ItemHeight = 19
        Me.PolarityIn2AX1.Items.AddRange(New Object() {"High", "Low"})
        Me.PolarityIn2AX1.Location = New System.Drawing.Point(3, 165)
        Me.PolarityIn2AX1.Name = "PolarityIn2AX1"
        Me.PolarityIn2AX1.Size = New System.Drawing.Size(50, 25)
        Me.PolarityIn2AX1.Style = MetroFramework.MetroColorStyle.Red
        Me.PolarityIn2AX1.TabIndex = 17
        Me.PolarityIn2AX1.UseSelectable = True
        '
        'PolarityAnalogIn1AX1
        '
        Me.PolarityAnalogIn1AX1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PolarityAnalogIn1AX1.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.PolarityAnalogIn1AX1.FormattingEnabled = True
        Me.PolarityAnalogIn1AX1.ItemHeight = 19
        Me.PolarityAnalogIn1AX1.Items.AddRange(New Object() {"High", "Low"})
        Me.PolarityAnalogIn1AX1.Location = New System.Drawing.Point(3, 193)
        Me.PolarityAnalogIn1AX1.Name = "PolarityAnalogIn1AX1"
        Me.PolarityAnalogIn1AX1.Size = New System.Drawing.Size(50, 25)
        Me.PolarityAnalogIn1AX1.Style = MetroFramework.MetroColorStyle.Red
        Me.PolarityAnalogIn1AX1.TabIndex = 16
        Me.PolarityAnalogIn1AX1.UseSelectable = True
        '
        'PolarityIn1AX1
        '
        Me.PolarityIn1AX1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PolarityIn1AX1.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.PolarityIn1AX1.FormattingEnabled = True
        Me.PolarityIn1AX1.ItemHeight = 19
        Me.PolarityIn1AX1.Items.AddRange(New Object() {"High", "Low"})
        Me.PolarityIn1AX1.Location = New System.Drawing.Point(3, 138)
        Me.PolarityIn1AX1.Name = "PolarityIn1AX1"
        Me.PolarityIn1AX1.Size = New System.Drawing.Size(50, 25)
        Me.PolarityIn1AX1.Style = MetroFramework.MetroColorStyle.Red
        Me.PolarityIn1AX1.TabIndex = 14
        Me.PolarityIn1AX1.UseSelectable = True
        '
        'PolarityOut1AX1
        '
        Me.PolarityOut1AX1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PolarityOut1AX1.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.PolarityOut1AX1.FormattingEnabled = True
        Me.PolarityOut1AX1.ItemHeight = 19
        Me.PolarityOut1AX1.Items.AddRange(New Object() {"High", "Low"})
        Me.PolarityOut1AX1.Location = New System.Drawing.Point(3, 111)
        Me.PolarityOut1AX1.Name = "PolarityOut1AX1"
        Me.PolarityOut1AX1.Size = New System.Drawing.Size(50, 25)
        Me.PolarityOut1AX1.Style = MetroFramework.MetroColorStyle.Red
        Me.PolarityOut1AX1.TabIndex = 25
        Me.PolarityOut1AX1.UseSelectable = True
        '
        'PolarityErrorAX1
        '
        Me.PolarityErrorAX1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PolarityErrorAX1.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.PolarityErrorAX1.FormattingEnabled = True
        Me.PolarityErrorAX1.ItemHeight = 19
        Me.PolarityErrorAX1.Items.AddRange(New Object() {"High", "Low"})
        Me.PolarityErrorAX1.Location = New System.Drawing.Point(3, 84)
        Me.PolarityErrorAX1.Name = "PolarityErrorAX1"
        Me.PolarityErrorAX1.Size = New System.Drawing.Size(50, 25)
        Me.PolarityErrorAX1.Style = MetroFramework.MetroColorStyle.Red
        Me.PolarityErrorAX1.TabIndex = 24
        Me.PolarityErrorAX1.UseSelectable = True
        '
        'PolarityPhotoEye3AX1
        '
        Me.PolarityPhotoEye3AX1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PolarityPhotoEye3AX1.Enabled = False
        Me.PolarityPhotoEye3AX1.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.PolarityPhotoEye3AX1.FormattingEnabled = True
        Me.PolarityPhotoEye3AX1.ItemHeight = 19
        Me.PolarityPhotoEye3AX1.Items.AddRange(New Object() {"High", "Low"})
        Me.PolarityPhotoEye3AX1.Location = New System.Drawing.Point(3, 57)
        Me.PolarityPhotoEye3AX1.Name = "PolarityPhotoEye3AX1"
        Me.PolarityPhotoEye3AX1.Size = New System.Drawing.Size(50, 25)
        Me.PolarityPhotoEye3AX1.Style = MetroFramework.MetroColorStyle.Red
        Me.PolarityPhotoEye3AX1.TabIndex = 30
        Me.PolarityPhotoEye3AX1.UseSelectable = True
        '
        'PolarityPhotoEye2AX1
        '
        Me.PolarityPhotoEye2AX1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PolarityPhotoEye2AX1.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.PolarityPhotoEye2AX1.FormattingEnabled = True
        Me.PolarityPhotoEye2AX1.ItemHeight = 19
        Me.PolarityPhotoEye2AX1.Items.AddRange(New Object() {"High", "Low"})
        Me.PolarityPhotoEye2AX1.Location = New System.Drawing.Point(3, 30)
        Me.PolarityPhotoEye2AX1.Name = "PolarityPhotoEye2AX1"
        Me.PolarityPhotoEye2AX1.Size = New System.Drawing.Size(50, 25)
        Me.PolarityPhotoEye2AX1.Style = MetroFramework.MetroColorStyle.Red
        Me.PolarityPhotoEye2AX1.TabIndex = 22
        Me.PolarityPhotoEye2AX1.UseSelectable = True
        '
        'PolarityPhotoEye1AX1
        '
        Me.PolarityPhotoEye1AX1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PolarityPhotoEye1AX1.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.PolarityPhotoEye1AX1.FormattingEnabled = True
        Me.PolarityPhotoEye1AX1.ItemHeight = 19
        Me.PolarityPhotoEye1AX1.Items.AddRange(New Object() {"High", "Low"})
        Me.PolarityPhotoEye1AX1.Location = New System.Drawing.Point(3, 3)
        Me.PolarityPhotoEye1AX1.Name = "PolarityPhotoEye1AX1"
        Me.PolarityPhotoEye1AX1.Size = New System.Drawing.Size(50, 25)
        Me.PolarityPhotoEye1AX1.Style = MetroFramework.MetroColorStyle.Red
        Me.PolarityPhotoEye1AX1.TabIndex = 20
        Me.PolarityPhotoEye1AX1.UseSelectable = True
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 1
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.DigitalIn2AX1, 0, 6)
        Me.TableLayoutPanel5.Controls.Add(Me.AnalogIn1AX1, 0, 6)
        Me.TableLayoutPanel5.Controls.Add(Me.PhotoEye2AX1, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.PhotoEye3AX1, 0, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.ErrorAX1, 0, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.DigitalOut1AX1, 0, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.DigitalIn1AX1, 0, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.PhotoEye1AX1, 0, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(34, 3)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 7
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(111, 223)
        Me.TableLayoutPanel5.TabIndex = 7
        '
        'DigitalIn2AX1
        '
        Me.DigitalIn2AX1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DigitalIn2AX1.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.DigitalIn2AX1.FormattingEnabled = True
        Me.DigitalIn2AX1.ItemHeight = 19
        Me.DigitalIn2AX1.Location = New System.Drawing.Point(3, 165)
        Me.DigitalIn2AX1.Name = "DigitalIn2AX1"
        Me.DigitalIn2AX1.Size = New System.Drawing.Size(105, 25)
        Me.DigitalIn2AX1.Style = MetroFramework.MetroColorStyle.Red
        Me.DigitalIn2AX1.TabIndex = 3
        Me.DigitalIn2AX1.UseSelectable = True
        '
        'AnalogIn1AX1
        '
        Me.AnalogIn1AX1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AnalogIn1AX1.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.AnalogIn1AX1.FormattingEnabled = True
        Me.AnalogIn1AX1.ItemHeight = 19
        Me.AnalogIn1AX1.Location = New System.Drawing.Point(3, 193)
        Me.AnalogIn1AX1.Name = "AnalogIn1AX1"
        Me.AnalogIn1AX1.Size = New System.Drawing.Size(105, 25)
        Me.AnalogIn1AX1.Style = MetroFramework.MetroColorStyle.Red
        Me.AnalogIn1AX1.TabIndex = 2
        Me.AnalogIn1AX1.UseSelectable = True
        '
        'PhotoEye2AX1
        '
        Me.PhotoEye2AX1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PhotoEye2AX1.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.PhotoEye2AX1.FormattingEnabled = True
        Me.PhotoEye2AX1.ItemHeight = 19
        Me.PhotoEye2AX1.Location = New System.Drawing.Point(3, 30)
        Me.PhotoEye2AX1.Name = "PhotoEye2AX1"
        Me.PhotoEye2AX1.Size = New System.Drawing.Size(105, 25)
        Me.PhotoEye2AX1.Style = MetroFramework.MetroColorStyle.Red
        Me.PhotoEye2AX1.TabIndex = 8
        Me.PhotoEye2AX1.UseSelectable = True
        '
        'PhotoEye3AX1
        '
        Me.PhotoEye3AX1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PhotoEye3AX1.Enabled = False
        Me.PhotoEye3AX1.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.PhotoEye3AX1.FormattingEnabled = True
        Me.PhotoEye3AX1.ItemHeight = 19
        Me.PhotoEye3AX1.Location = New System.Drawing.Point(3, 57)
        Me.PhotoEye3AX1.Name = "PhotoEye3AX1"
        Me.PhotoEye3AX1.Size = New System.Drawing.Size(105, 25)
        Me.PhotoEye3AX1.Style = MetroFramework.MetroColorStyle.Red
        Me.PhotoEye3AX1.TabIndex = 28
        Me.PhotoEye3AX1.UseSelectable = True
        '
        'ErrorAX1
        '
        Me.ErrorAX1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ErrorAX1.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.ErrorAX1.FormattingEnabled = True
        Me.ErrorAX1.ItemHeight = 19
        Me.ErrorAX1.Location = New System.Drawing.Point(3, 84)
        Me.ErrorAX1.Name = "ErrorAX1"
        Me.ErrorAX1.Size = New System.Drawing.Size(105, 25)
        Me.ErrorAX1.Style = MetroFramework.MetroColorStyle.Red
        Me.ErrorAX1.TabIndex = 10
        Me.ErrorAX1.UseSelectable = True
        '
        'DigitalOut1AX1
        '
        Me.DigitalOut1AX1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DigitalOut1AX1.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.DigitalOut1AX1.FormattingEnabled = True
        Me.DigitalOut1AX1.ItemHeight = 19
        Me.DigitalOut1AX1.Location = New System.Drawing.Point(3, 111)
        Me.DigitalOut1AX1.Name = "DigitalOut1AX1"
        Me.DigitalOut1AX1.Size = New System.Drawing.Size(105, 25)
        Me.DigitalOut1AX1.Style = MetroFramework.MetroColorStyle.Red
        Me.DigitalOut1AX1.TabIndex = 11
        Me.DigitalOut1AX1.UseSelectable = True
        '
        'DigitalIn1AX1
        '
        Me.DigitalIn1AX1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DigitalIn1AX1.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.DigitalIn1AX1.FormattingEnabled = True
        Me.DigitalIn1AX1.ItemHeight = 19
        Me.DigitalIn1AX1.Location = New System.Drawing.Point(3, 138)
        Me.DigitalIn1AX1.Name = "DigitalIn1AX1"
        Me.DigitalIn1AX1.Size = New System.Drawing.Size(105, 25)
        Me.DigitalIn1AX1.Style = MetroFramework.MetroColorStyle.Red
        Me.DigitalIn1AX1.TabIndex = 0
        Me.DigitalIn1AX1.UseSelectable = True
        '
        'PhotoEye1AX1
        '
        Me.PhotoEye1AX1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PhotoEye1AX1.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.PhotoEye1AX1.FormattingEnabled = True
        Me.PhotoEye1AX1.ItemHeight = 19
        Me.PhotoEye1AX1.Location = New System.Drawing.Point(3, 3)
        Me.PhotoEye1AX1.Name = "PhotoEye1AX1"
        Me.PhotoEye1AX1.Size = New System.Drawing.Size(105, 25)
        Me.PhotoEye1AX1.Style = MetroFramework.MetroColorStyle.Red
        Me.PhotoEye1AX1.TabIndex = 6
        Me.PhotoEye1AX1.UseSelectable = True
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.LEDDIn2AX1Picture, 0, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.LEDAIn1AX1Picture, 0, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.LEDDIn1AX1Picture, 0, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.LEDOut1AX1Picture, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.LEDPhotoEye3AX1Picture, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.LEDErrAX1Picture, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.LEDPhotoEye2AX1Picture, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.LEDPhotoEye1AX1Picture, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 7
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(25, 223)
        Me.TableLayoutPanel3.TabIndex = 1
        '
        'LEDDIn2AX1Picture
        '
        Me.LEDDIn2AX1Picture.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LEDDIn2AX1Picture.Image = CType(resources.GetObject("LEDDIn2AX1Picture.Image"), System.Drawing.Image)
        Me.LEDDIn2AX1Picture.Location = New System.Drawing.Point(3, 165)
        Me.LEDDIn2AX1Picture.Name = "LEDDIn2AX1Picture"
        Me.LEDDIn2AX1Picture.Size = New System.Drawing.Size(19, 21)
        Me.LEDDIn2AX1Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LEDDIn2AX1Picture.TabIndex = 9
        Me.LEDDIn2AX1Picture.TabStop = False
        Me.PCInOutToolTip.SetToolTip(Me.LEDDIn2AX1Picture, "Logic State")
        '
        'LEDAIn1AX1Picture
        '
        Me.LEDAIn1AX1Picture.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LEDAIn1AX1Picture.Image = CType(resources.GetObject("LEDAIn1AX1Picture.Image"), System.Drawing.Image)
        Me.LEDAIn1AX1Picture.Location = New System.Drawing.Point(3, 192)
        Me.LEDAIn1AX1Picture.Name = "LEDAIn1AX1Picture"
        Me.LEDAIn1AX1Picture.Size = New System.Drawing.Size(19, 28)
        Me.LEDAIn1AX1Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LEDAIn1AX1Picture.TabIndex = 8
        Me.LEDAIn1AX1Picture.TabStop = False
        Me.PCInOutToolTip.SetToolTip(Me.LEDAIn1AX1Picture, "Logic State")
        '
        'LEDDIn1AX1Picture
        '
        Me.LEDDIn1AX1Picture.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LEDDIn1AX1Picture.Image = CType(resources.GetObject("LEDDIn1AX1Picture.Image"), System.Drawing.Image)
        Me.LEDDIn1AX1Picture.Location = New System.Drawing.Point(3, 138)
        Me.LEDDIn1AX1Picture.Name = "LEDDIn1AX1Picture"
        Me.LEDDIn1AX1Picture.Size = New System.Drawing.Size(19, 21)
        Me.LEDDIn1AX1Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LEDDIn1AX1Picture.TabIndex = 7
        Me.LEDDIn1AX1Picture.TabStop = False
        Me.PCInOutToolTip.SetToolTip(Me.LEDDIn1AX1Picture, "Logic State")
        '
        'LEDOut1AX1Picture
        '
        Me.LEDOut1AX1Picture.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LEDOut1AX1Picture.Image = CType(resources.GetObject("LEDOut1AX1Picture.Image"), System.Drawing.Image)
        Me.LEDOut1AX1Picture.Location = New System.Drawing.Point(3, 111)
        Me.LEDOut1AX1Picture.Name = "LEDOut1AX1Picture"
        Me.LEDOut1AX1Picture.Size = New System.Drawing.Size(19, 21)
        Me.LEDOut1AX1Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LEDOut1AX1Picture.TabIndex = 6
        Me.LEDOut1AX1Picture.TabStop = False
        Me.PCInOutToolTip.SetToolTip(Me.LEDOut1AX1Picture, "Logic State")
        '
        'LEDPhotoEye3AX1Picture
        '
        Me.LEDPhotoEye3AX1Picture.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LEDPhotoEye3AX1Picture.Image = CType(resources.GetObject("LEDPhotoEye3AX1Picture.Image"), System.Drawing.Image)
        Me.LEDPhotoEye3AX1Picture.Location = New System.Drawing.Point(3, 57)
        Me.LEDPhotoEye3AX1Picture.Name = "LEDPhotoEye3AX1Picture"
        Me.LEDPhotoEye3AX1Picture.Size = New System.Drawing.Size(19, 21)
        Me.LEDPhotoEye3AX1Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LEDPhotoEye3AX1Picture.TabIndex = 5
        Me.LEDPhotoEye3AX1Picture.TabStop = False
        Me.PCInOutToolTip.SetToolTip(Me.LEDPhotoEye3AX1Picture, "Logic State")
        '
        'LEDErrAX1Picture
        '
        Me.LEDErrAX1Picture.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LEDErrAX1Picture.Image = CType(resources.GetObject("LEDErrAX1Picture.Image"), System.Drawing.Image)
        Me.LEDErrAX1Picture.Location = New System.Drawing.Point(3, 84)
        Me.LEDErrAX1Picture.Name = "LEDErrAX1Picture"
        Me.LEDErrAX1Picture.Size = New System.Drawing.Size(19, 21)
        Me.LEDErrAX1Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LEDErrAX1Picture.TabIndex = 4
        Me.LEDErrAX1Picture.TabStop = False
        Me.PCInOutToolTip.SetToolTip(Me.LEDErrAX1Picture, "Logic State")
        '
        'LEDPhotoEye2AX1Picture
        '
        Me.LEDPhotoEye2AX1Picture.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LEDPhotoEye2AX1Picture.Image = CType(resources.GetObject("LEDPhotoEye2AX1Picture.Image"), System.Drawing.Image)
        Me.LEDPhotoEye2AX1Picture.Location = New System.Drawing.Point(3, 30)
        Me.LEDPhotoEye2AX1Picture.Name = "LEDPhotoEye2AX1Picture"
        Me.LEDPhotoEye2AX1Picture.Size = New System.Drawing.Size(19, 21)
        Me.LEDPhotoEye2AX1Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LEDPhotoEye2AX1Picture.TabIndex = 3
        Me.LEDPhotoEye2AX1Picture.TabStop = False
        Me.PCInOutToolTip.SetToolTip(Me.LEDPhotoEye2AX1Picture, "Logic State")
        '
        'LEDPhotoEye1AX1Picture
        '
        Me.LEDPhotoEye1AX1Picture.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LEDPhotoEye1AX1Picture.Image = CType(resources.GetObject("LEDPhotoEye1AX1Picture.Image"), System.Drawing.Image)
        Me.LEDPhotoEye1AX1Picture.Location = New System.Drawing.Point(3, 3)
        Me.LEDPhotoEye1AX1Picture.Name = "LEDPhotoEye1AX1Picture"
        Me.LEDPhotoEye1AX1Picture.Size = New System.Drawing.Size(19, 21)
        Me.LEDPhotoEye1AX1Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LEDPhotoEye1AX1Picture.TabIndex = 0
        Me.LEDPhotoEye1AX1Picture.TabStop = False
        Me.PCInOutToolTip.SetToolTip(Me.LEDPhotoEye1AX1Picture, "Logic State")
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.ColumnCount = 1
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.Label22, 0, 7)
        Me.TableLayoutPanel10.Controls.Add(Me.Label20, 0, 6)
        Me.TableLayoutPanel10.Controls.Add(Me.Label18, 0, 5)
        Me.TableLayoutPanel10.Controls.Add(Me.Label16, 0, 4)
        Me.TableLayoutPanel10.Controls.Add(Me.Label14, 0, 3)
        Me.TableLayoutPanel10.Controls.Add(Me.Label12, 0, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.Label10, 0, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.Label9, 0, 0)
        Me.TableLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(711, 3)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 8
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(70, 223)
        Me.TableLayoutPanel10.TabIndex = 9
        '
        'Label22
        '
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label22.Font = New System.Drawing.Font("Segoe UI Light", 8.5!)
        Me.Label22.Location = New System.Drawing.Point(3, 189)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(64, 34)
        Me.Label22.TabIndex = 144
        Me.Label22.Text = "Velocity of the Motor 2"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label20.Font = New System.Drawing.Font("Segoe UI Light", 8.5!)
        Me.Label20.Location = New System.Drawing.Point(3, 162)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(64, 27)
        Me.Label20.TabIndex = 143
        Me.Label20.Text = "Direction of Motor 2"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.Font = New System.Drawing.Font("Segoe UI Light", 8.5!)
        Me.Label18.Location = New System.Drawing.Point(3, 135)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(64, 27)
        Me.Label18.TabIndex = 142
        Me.Label18.Text = "Enable the Motor 2"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Font = New System.Drawing.Font("Segoe UI Light", 8.5!)
        Me.Label16.Location = New System.Drawing.Point(3, 108)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(64, 27)
        Me.Label16.TabIndex = 141
        Me.Label16.Text = "Out AX2"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Font = New System.Drawing.Font("Segoe UI Light", 8.5!)
        Me.Label14.Location = New System.Drawing.Point(3, 81)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(64, 27)
        Me.Label14.TabIndex = 140
        Me.Label14.Text = "Error on Motor 2"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Font = New System.Drawing.Font("Segoe UI Light", 8.5!)
        Me.Label12.Location = New System.Drawing.Point(3, 54)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(64, 27)
        Me.Label12.TabIndex = 139
        Me.Label12.Text = "Photo Eye 3 AX2"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("Segoe UI Light", 8.5!)
        Me.Label10.Location = New System.Drawing.Point(3, 27)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(64, 27)
        Me.Label10.TabIndex = 138
        Me.Label10.Text = "Photo Eye 2 AX2"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Font = New System.Drawing.Font("Segoe UI Light", 8.5!)
        Me.Label9.Location = New System.Drawing.Point(3, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(64, 27)
        Me.Label9.TabIndex = 137
        Me.Label9.Text = "Photo Eye 1 AX2"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 1
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.PolarityIn2AX2, 0, 6)
        Me.TableLayoutPanel8.Controls.Add(Me.PolarityAnalogIn1AX2, 0, 6)
        Me.TableLayoutPanel8.Controls.Add(Me.PolarityOut1AX2, 0, 4)
        Me.TableLayoutPanel8.Controls.Add(Me.PolarityErrorAX2, 0, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.PolarityPhotoEye3AX2, 0, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.PolarityIn1AX2, 0, 5)
        Me.TableLayoutPanel8.Controls.Add(Me.PolarityPhotoEye1AX2, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.PolarityPhotoEye2AX2, 0, 1)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(618, 3)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 7
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(56, 223)
        Me.TableLayoutPanel8.TabIndex = 6
        '
        'PolarityIn2AX2
        '
        Me.PolarityIn2AX2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PolarityIn2AX2.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.PolarityIn2AX2.FormattingEnabled = True
        Me.PolarityIn2AX2.ItemHeight = 19
        Me.PolarityIn2AX2.Items.AddRange(New Object() {"High", "Low"})
        Me.PolarityIn2AX2.Location = New System.Drawing.Point(3, 165)
        Me.PolarityIn2AX2.Name = "PolarityIn2AX2"
        Me.PolarityIn2AX2.Size = New System.Drawing.Size(50, 25)
        Me.PolarityIn2AX2.Style = MetroFramework.MetroColorStyle.Red
        Me.PolarityIn2AX2.TabIndex = 18
        Me.PolarityIn2AX2.UseSelectable = True
        '
        'PolarityAnalogIn1AX2
        '
        Me.PolarityAnalogIn1AX2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PolarityAnalogIn1AX2.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.PolarityAnalogIn1AX2.FormattingEnabled = True
        Me.PolarityAnalogIn1AX2.ItemHeight = 19
        Me.PolarityAnalogIn1AX2.Items.AddRange(New Object() {"High", "Low"})
        Me.PolarityAnalogIn1AX2.Location = New System.Drawing.Point(3, 193)
        Me.PolarityAnalogIn1AX2.Name = "PolarityAnalogIn1AX2"
        Me.PolarityAnalogIn1AX2.Size = New System.Drawing.Size(50, 25)
        Me.PolarityAnalogIn1AX2.Style = MetroFramework.MetroColorStyle.Red
        Me.PolarityAnalogIn1AX2.TabIndex = 19
        Me.PolarityAnalogIn1AX2.UseSelectable = True
        '
        'PolarityOut1AX2
        '
        Me.PolarityOut1AX2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PolarityOut1AX2.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.PolarityOut1AX2.FormattingEnabled = True
        Me.PolarityOut1AX2.ItemHeight = 19
        Me.PolarityOut1AX2.Items.AddRange(New Object() {"High", "Low"})
        Me.PolarityOut1AX2.Location = New System.Drawing.Point(3, 111)
        Me.PolarityOut1AX2.Name = "PolarityOut1AX2"
        Me.PolarityOut1AX2.Size = New System.Drawing.Size(50, 25)
        Me.PolarityOut1AX2.Style = MetroFramework.MetroColorStyle.Red
        Me.PolarityOut1AX2.TabIndex = 27
        Me.PolarityOut1AX2.UseSelectable = True
        '
        'PolarityErrorAX2
        '
        Me.PolarityErrorAX2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PolarityErrorAX2.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.PolarityErrorAX2.FormattingEnabled = True
        Me.PolarityErrorAX2.ItemHeight = 19
        Me.PolarityErrorAX2.Items.AddRange(New Object() {"High", "Low"})
        Me.PolarityErrorAX2.Location = New System.Drawing.Point(3, 84)
        Me.PolarityErrorAX2.Name = "PolarityErrorAX2"
        Me.PolarityErrorAX2.Size = New System.Drawing.Size(50, 25)
        Me.PolarityErrorAX2.Style = MetroFramework.MetroColorStyle.Red
        Me.PolarityErrorAX2.TabIndex = 26
        Me.PolarityErrorAX2.UseSelectable = True
        '
        'PolarityPhotoEye3AX2
        '
        Me.PolarityPhotoEye3AX2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PolarityPhotoEye3AX2.Enabled = False
        Me.PolarityPhotoEye3AX2.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.PolarityPhotoEye3AX2.FormattingEnabled = True
        Me.PolarityPhotoEye3AX2.ItemHeight = 19
        Me.PolarityPhotoEye3AX2.Items.AddRange(New Object() {"High", "Low"})
        Me.PolarityPhotoEye3AX2.Location = New System.Drawing.Point(3, 57)
        Me.PolarityPhotoEye3AX2.Name = "PolarityPhotoEye3AX2"
        Me.PolarityPhotoEye3AX2.Size = New System.Drawing.Size(50, 25)
        Me.PolarityPhotoEye3AX2.Style = MetroFramework.MetroColorStyle.Red
        Me.PolarityPhotoEye3AX2.TabIndex = 31
        Me.PolarityPhotoEye3AX2.UseSelectable = True
        '
        'PolarityIn1AX2
        '
        Me.PolarityIn1AX2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PolarityIn1AX2.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.PolarityIn1AX2.FormattingEnabled = True
        Me.PolarityIn1AX2.ItemHeight = 19
        Me.PolarityIn1AX2.Items.AddRange(New Object() {"High", "Low"})
        Me.PolarityIn1AX2.Location = New System.Drawing.Point(3, 138)
        Me.PolarityIn1AX2.Name = "PolarityIn1AX2"
        Me.PolarityIn1AX2.Size = New System.Drawing.Size(50, 25)
        Me.PolarityIn1AX2.Style = MetroFramework.MetroColorStyle.Red
        Me.PolarityIn1AX2.TabIndex = 15
        Me.PolarityIn1AX2.UseSelectable = True
        '
        'PolarityPhotoEye1AX2
        '
        Me.PolarityPhotoEye1AX2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PolarityPhotoEye1AX2.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.PolarityPhotoEye1AX2.FormattingEnabled = True
        Me.PolarityPhotoEye1AX2.ItemHeight = 19
        Me.PolarityPhotoEye1AX2.Items.AddRange(New Object() {"High", "Low"})
        Me.PolarityPhotoEye1AX2.Location = New System.Drawing.Point(3, 3)
        Me.PolarityPhotoEye1AX2.Name = "PolarityPhotoEye1AX2"
        Me.PolarityPhotoEye1AX2.Size = New System.Drawing.Size(50, 25)
        Me.PolarityPhotoEye1AX2.Style = MetroFramework.MetroColorStyle.Red
        Me.PolarityPhotoEye1AX2.TabIndex = 21
        Me.PolarityPhotoEye1AX2.UseSelectable = True
        '
        'PolarityPhotoEye2AX2
        '
        Me.PolarityPhotoEye2AX2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PolarityPhotoEye2AX2.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.PolarityPhotoEye2AX2.FormattingEnabled = True
        Me.PolarityPhotoEye2AX2.ItemHeight = 19
        Me.PolarityPhotoEye2AX2.Items.AddRange(New Object() {"High", "Low"})
        Me.PolarityPhotoEye2AX2.Location = New System.Drawing.Point(3, 30)
        Me.PolarityPhotoEye2AX2.Name = "PolarityPhotoEye2AX2"
        Me.PolarityPhotoEye2AX2.Size = New System.Drawing.Size(50, 25)
        Me.PolarityPhotoEye2AX2.Style = MetroFramework.MetroColorStyle.Red
        Me.PolarityPhotoEye2AX2.TabIndex = 23
        Me.PolarityPhotoEye2AX2.UseSelectable = True
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.ColumnCount = 1
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.Out1AX2CheckBox, 0, 4)
        Me.TableLayoutPanel11.Controls.Add(Me.Err2CheckBox, 0, 3)
        Me.TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(680, 3)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 8
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(25, 223)
        Me.TableLayoutPanel11.TabIndex = 10
        '
        'Out1AX2CheckBox
        '
        Me.Out1AX2CheckBox.AutoSize = True
        Me.Out1AX2CheckBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Out1AX2CheckBox.Location = New System.Drawing.Point(3, 111)
        Me.Out1AX2CheckBox.Name = "Out1AX2CheckBox"
        Me.Out1AX2CheckBox.Size = New System.Drawing.Size(19, 21)
        Me.Out1AX2CheckBox.TabIndex = 0
        Me.PCInOutToolTip.SetToolTip(Me.Out1AX2CheckBox, "Click to Set Output")
        Me.Out1AX2CheckBox.UseVisualStyleBackColor = True
        '
        'Err2CheckBox
        '
        Me.Err2CheckBox.AutoSize = True
        Me.Err2CheckBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Err2CheckBox.Location = New System.Drawing.Point(3, 84)
        Me.Err2CheckBox.Name = "Err2CheckBox"
        Me.Err2CheckBox.Size = New System.Drawing.Size(19, 21)
        Me.Err2CheckBox.TabIndex = 1
        Me.PCInOutToolTip.SetToolTip(Me.Err2CheckBox, "Click to Set Output")
        Me.Err2CheckBox.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 1
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.DigitalIn2AX2, 0, 6)
        Me.TableLayoutPanel7.Controls.Add(Me.AnalogIn1AX2, 0, 6)
        Me.TableLayoutPanel7.Controls.Add(Me.PhotoEye1AX2, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.PhotoEye2AX2, 0, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.PhotoEye3AX2, 0, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.ErrorAX2, 0, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.DigitalOut1AX2, 0, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.DigitalIn1AX2, 0, 5)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(501, 3)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 7
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(111, 223)
        Me.TableLayoutPanel7.TabIndex = 5
        '
        'DigitalIn2AX2
        '
        Me.DigitalIn2AX2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DigitalIn2AX2.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.DigitalIn2AX2.FormattingEnabled = True
        Me.DigitalIn2AX2.ItemHeight = 19
        Me.DigitalIn2AX2.Location = New System.Drawing.Point(3, 165)
        Me.DigitalIn2AX2.Name = "DigitalIn2AX2"
        Me.DigitalIn2AX2.Size = New System.Drawing.Size(105, 25)
        Me.DigitalIn2AX2.Style = MetroFramework.MetroColorStyle.Red
        Me.DigitalIn2AX2.TabIndex = 4
        Me.DigitalIn2AX2.UseSelectable = True
        '
        'AnalogIn1AX2
        '
        Me.AnalogIn1AX2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AnalogIn1AX2.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.AnalogIn1AX2.FormattingEnabled = True
        Me.AnalogIn1AX2.ItemHeight = 19
        Me.AnalogIn1AX2.Location = New System.Drawing.Point(3, 193)
        Me.AnalogIn1AX2.Name = "AnalogIn1AX2"
        Me.AnalogIn1AX2.Size = New System.Drawing.Size(105, 25)
        Me.AnalogIn1AX2.Style = MetroFramework.MetroColorStyle.Red
        Me.AnalogIn1AX2.TabIndex = 5
        Me.AnalogIn1AX2.UseSelectable = True
        '
        'PhotoEye1AX2
        '
        Me.PhotoEye1AX2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PhotoEye1AX2.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.PhotoEye1AX2.FormattingEnabled = True
        Me.PhotoEye1AX2.ItemHeight = 19
        Me.PhotoEye1AX2.Location = New System.Drawing.Point(3, 3)
        Me.PhotoEye1AX2.Name = "PhotoEye1AX2"
        Me.PhotoEye1AX2.Size = New System.Drawing.Size(105, 25)
        Me.PhotoEye1AX2.Style = MetroFramework.MetroColorStyle.Red
        Me.PhotoEye1AX2.TabIndex = 7
        Me.PhotoEye1AX2.UseSelectable = True
        '
        'PhotoEye2AX2
        '
        Me.PhotoEye2AX2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PhotoEye2AX2.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.PhotoEye2AX2.FormattingEnabled = True
        Me.PhotoEye2AX2.ItemHeight = 19
        Me.PhotoEye2AX2.Location = New System.Drawing.Point(3, 30)
        Me.PhotoEye2AX2.Name = "PhotoEye2AX2"
        Me.PhotoEye2AX2.Size = New System.Drawing.Size(105, 25)
        Me.PhotoEye2AX2.Style = MetroFramework.MetroColorStyle.Red
        Me.PhotoEye2AX2.TabIndex = 9
        Me.PhotoEye2AX2.UseSelectable = True
        '
        'PhotoEye3AX2
        '
        Me.PhotoEye3AX2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PhotoEye3AX2.Enabled = False
        Me.PhotoEye3AX2.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.PhotoEye3AX2.FormattingEnabled = True
        Me.PhotoEye3AX2.ItemHeight = 19
        Me.PhotoEye3AX2.Location = New System.Drawing.Point(3, 57)
        Me.PhotoEye3AX2.Name = "PhotoEye3AX2"
        Me.PhotoEye3AX2.Size = New System.Drawing.Size(105, 25)
        Me.PhotoEye3AX2.Style = MetroFramework.MetroColorStyle.Red
        Me.PhotoEye3AX2.TabIndex = 29
        Me.PhotoEye3AX2.UseSelectable = True
        '
        'ErrorAX2
        '
        Me.ErrorAX2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ErrorAX2.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.ErrorAX2.FormattingEnabled = True
        Me.ErrorAX2.ItemHeight = 19
        Me.ErrorAX2.Location = New System.Drawing.Point(3, 84)
        Me.ErrorAX2.Name = "ErrorAX2"
        Me.ErrorAX2.Size = New System.Drawing.Size(105, 25)
        Me.ErrorAX2.Style = MetroFramework.MetroColorStyle.Red
        Me.ErrorAX2.TabIndex = 12
        Me.ErrorAX2.UseSelectable = True
        '
        'DigitalOut1AX2
        '
        Me.DigitalOut1AX2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DigitalOut1AX2.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.DigitalOut1AX2.FormattingEnabled = True
        Me.DigitalOut1AX2.ItemHeight = 19
        Me.DigitalOut1AX2.Location = New System.Drawing.Point(3, 111)
        Me.DigitalOut1AX2.Name = "DigitalOut1AX2"
        Me.DigitalOut1AX2.Size = New System.Drawing.Size(105, 25)
        Me.DigitalOut1AX2.Style = MetroFramework.MetroColorStyle.Red
        Me.DigitalOut1AX2.TabIndex = 13
        Me.DigitalOut1AX2.UseSelectable = True
        '
        'DigitalIn1AX2
        '
        Me.DigitalIn1AX2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DigitalIn1AX2.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.DigitalIn1AX2.FormattingEnabled = True
        Me.DigitalIn1AX2.ItemHeight = 19
        Me.DigitalIn1AX2.Location = New System.Drawing.Point(3, 138)
        Me.DigitalIn1AX2.Name = "DigitalIn1AX2"
        Me.DigitalIn1AX2.Size = New System.Drawing.Size(105, 25)
        Me.DigitalIn1AX2.Style = MetroFramework.MetroColorStyle.Red
        Me.DigitalIn1AX2.TabIndex = 1
        Me.DigitalIn1AX2.UseSelectable = True
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 1
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.LEDDIn2AX2Picture, 0, 6)
        Me.TableLayoutPanel6.Controls.Add(Me.LEDAIn1AX2Picture, 0, 6)
        Me.TableLayoutPanel6.Controls.Add(Me.LEDDIn1AX2Picture, 0, 5)
        Me.TableLayoutPanel6.Controls.Add(Me.LEDOut1AX2Picture, 0, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.LEDErrAX2Picture, 0, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.LEDPhotoEye3AX2Picture, 0, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.LEDPhotoEye2AX2Picture, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.LEDPhotoEye1AX2Picture, 0, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(470, 3)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 7
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(25, 223)
        Me.TableLayoutPanel6.TabIndex = 4
        '
        'LEDDIn2AX2Picture
        '
        Me.LEDDIn2AX2Picture.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LEDDIn2AX2Picture.Image = CType(resources.GetObject("LEDDIn2AX2Picture.Image"), System.Drawing.Image)
        Me.LEDDIn2AX2Picture.Location = New System.Drawing.Point(3, 165)
        Me.LEDDIn2AX2Picture.Name = "LEDDIn2AX2Picture"
        Me.LEDDIn2AX2Picture.Size = New System.Drawing.Size(19, 21)
        Me.LEDDIn2AX2Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LEDDIn2AX2Picture.TabIndex = 10
        Me.LEDDIn2AX2Picture.TabStop = False
        Me.PCInOutToolTip.SetToolTip(Me.LEDDIn2AX2Picture, "Logic State")
        '
        'LEDAIn1AX2Picture
        '
        Me.LEDAIn1AX2Picture.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LEDAIn1AX2Picture.Image = CType(resources.GetObject("LEDAIn1AX2Picture.Image"), System.Drawing.Image)
        Me.LEDAIn1AX2Picture.Location = New System.Drawing.Point(3, 192)
        Me.LEDAIn1AX2Picture.Name = "LEDAIn1AX2Picture"
        Me.LEDAIn1AX2Picture.Size = New System.Drawing.Size(19, 28)
        Me.LEDAIn1AX2Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LEDAIn1AX2Picture.TabIndex = 9
        Me.LEDAIn1AX2Picture.TabStop = False
        Me.PCInOutToolTip.SetToolTip(Me.LEDAIn1AX2Picture, "Logic State")
        '
        'LEDDIn1AX2Picture
        '
        Me.LEDDIn1AX2Picture.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LEDDIn1AX2Picture.Image = CType(resources.GetObject("LEDDIn1AX2Picture.Image"), System.Drawing.Image)
        Me.LEDDIn1AX2Picture.Location = New System.Drawing.Point(3, 138)
        Me.LEDDIn1AX2Picture.Name = "LEDDIn1AX2Picture"
        Me.LEDDIn1AX2Picture.Size = New System.Drawing.Size(19, 21)
        Me.LEDDIn1AX2Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LEDDIn1AX2Picture.TabIndex = 8
        Me.LEDDIn1AX2Picture.TabStop = False
        Me.PCInOutToolTip.SetToolTip(Me.LEDDIn1AX2Picture, "Logic State")
        '
        'LEDOut1AX2Picture
        '
        Me.LEDOut1AX2Picture.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LEDOut1AX2Picture.Image = CType(resources.GetObject("LEDOut1AX2Picture.Image"), System.Drawing.Image)
        Me.LEDOut1AX2Picture.Location = New System.Drawing.Point(3, 111)
        Me.LEDOut1AX2Picture.Name = "LEDOut1AX2Picture"
        Me.LEDOut1AX2Picture.Size = New System.Drawing.Size(19, 21)
        Me.LEDOut1AX2Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LEDOut1AX2Picture.TabIndex = 7
        Me.LEDOut1AX2Picture.TabStop = False
        Me.PCInOutToolTip.SetToolTip(Me.LEDOut1AX2Picture, "Logic State")
        '
        'LEDErrAX2Picture
        '
        Me.LEDErrAX2Picture.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LEDErrAX2Picture.Image = CType(resources.GetObject("LEDErrAX2Picture.Image"), System.Drawing.Image)
        Me.LEDErrAX2Picture.Location = New System.Drawing.Point(3, 84)
        Me.LEDErrAX2Picture.Name = "LEDErrAX2Picture"
        Me.LEDErrAX2Picture.Size = New System.Drawing.Size(19, 21)
        Me.LEDErrAX2Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LEDErrAX2Picture.TabIndex = 6
        Me.LEDErrAX2Picture.TabStop = False
        Me.PCInOutToolTip.SetToolTip(Me.LEDErrAX2Picture, "Logic State")
        '
        'LEDPhotoEye3AX2Picture
        '
        Me.LEDPhotoEye3AX2Picture.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LEDPhotoEye3AX2Picture.Image = CType(resources.GetObject("LEDPhotoEye3AX2Picture.Image"), System.Drawing.Image)
        Me.LEDPhotoEye3AX2Picture.Location = New System.Drawing.Point(3, 57)
        Me.LEDPhotoEye3AX2Picture.Name = "LEDPhotoEye3AX2Picture"
        Me.LEDPhotoEye3AX2Picture.Size = New System.Drawing.Size(19, 21)
        Me.LEDPhotoEye3AX2Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LEDPhotoEye3AX2Picture.TabIndex = 5
        Me.LEDPhotoEye3AX2Picture.TabStop = False
        Me.PCInOutToolTip.SetToolTip(Me.LEDPhotoEye3AX2Picture, "Logic State")
        '
        'LEDPhotoEye2AX2Picture
        '
        Me.LEDPhotoEye2AX2Picture.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LEDPhotoEye2AX2Picture.Image = CType(resources.GetObject("LEDPhotoEye2AX2Picture.Image"), System.Drawing.Image)
        Me.LEDPhotoEye2AX2Picture.Location = New System.Drawing.Point(3, 30)
        Me.LEDPhotoEye2AX2Picture.Name = "LEDPhotoEye2AX2Picture"
        Me.LEDPhotoEye2AX2Picture.Size = New System.Drawing.Size(19, 21)
        Me.LEDPhotoEye2AX2Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LEDPhotoEye2AX2Picture.TabIndex = 4
        Me.LEDPhotoEye2AX2Picture.TabStop = False
        Me.PCInOutToolTip.SetToolTip(Me.LEDPhotoEye2AX2Picture, "Logic State")
        '
        'LEDPhotoEye1AX2Picture
        '
        Me.LEDPhotoEye1AX2Picture.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LEDPhotoEye1AX2Picture.Image = CType(resources.GetObject("LEDPhotoEye1AX2Picture.Image"), System.Drawing.Image)
        Me.LEDPhotoEye1AX2Picture.Location = New System.Drawing.Point(3, 3)
        Me.LEDPhotoEye1AX2Picture.Name = "LEDPhotoEye1AX2Picture"
        Me.LEDPhotoEye1AX2Picture.Size = New System.Drawing.Size(19, 21)
        Me.LEDPhotoEye1AX2Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LEDPhotoEye1AX2Picture.TabIndex = 1
        Me.LEDPhotoEye1AX2Picture.TabStop = False
        Me.PCInOutToolTip.SetToolTip(Me.LEDPhotoEye1AX2Picture, "Logic State")
        '
        'DrivePictureBox
        '
        Me.DrivePictureBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DrivePictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DrivePictureBox.Image = My.Resources.Resources.PC3D
        Me.DrivePictureBox.Location = New System.Drawing.Point(314, 3)
        Me.DrivePictureBox.Name = "DrivePictureBox"
        Me.DrivePictureBox.Size = New System.Drawing.Size(150, 223)
        Me.DrivePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DrivePictureBox.TabIndex = 0
        Me.DrivePictureBox.TabStop = False
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.Label21, 0, 7)
        Me.TableLayoutPanel4.Controls.Add(Me.Label19, 0, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.Label17, 0, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.Label15, 0, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.Label13, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Label11, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label8, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label7, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(244, 3)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 8
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(64, 223)
        Me.TableLayoutPanel4.TabIndex = 2
        '
        'Label21
        '
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label21.Font = New System.Drawing.Font("Segoe UI Light", 8.5!)
        Me.Label21.Location = New System.Drawing.Point(3, 189)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(58, 34)
        Me.Label21.TabIndex = 143
        Me.Label21.Text = "Velocity of the Motor 1"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label19.Font = New System.Drawing.Font("Segoe UI Light", 8.5!)
        Me.Label19.Location = New System.Drawing.Point(3, 162)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(58, 27)
        Me.Label19.TabIndex = 142
        Me.Label19.Text = "Direction of Motor 1"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label17.Font = New System.Drawing.Font("Segoe UI Light", 8.5!)
        Me.Label17.Location = New System.Drawing.Point(3, 135)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(58, 27)
        Me.Label17.TabIndex = 141
        Me.Label17.Text = "Enable the Motor 1"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label15.Font = New System.Drawing.Font("Segoe UI Light", 8.5!)
        Me.Label15.Location = New System.Drawing.Point(3, 108)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(58, 27)
        Me.Label15.TabIndex = 140
        Me.Label15.Text = "Out AX1"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Font = New System.Drawing.Font("Segoe UI Light", 8.5!)
        Me.Label13.Location = New System.Drawing.Point(3, 81)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(58, 27)
        Me.Label13.TabIndex = 139
        Me.Label13.Text = "Error on Motor 1"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("Segoe UI Light", 8.5!)
        Me.Label11.Location = New System.Drawing.Point(3, 54)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(58, 27)
        Me.Label11.TabIndex = 138
        Me.Label11.Text = "Photo Eye 3 AX1"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("Segoe UI Light", 8.5!)
        Me.Label8.Location = New System.Drawing.Point(3, 27)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(58, 27)
        Me.Label8.TabIndex = 137
        Me.Label8.Text = "Photo Eye 2 AX1"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("Segoe UI Light", 8.5!)
        Me.Label7.Location = New System.Drawing.Point(3, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(58, 27)
        Me.Label7.TabIndex = 136
        Me.Label7.Text = "Photo Eye 1 AX1"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.ColumnCount = 1
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel12.Controls.Add(Me.Err1CheckBox, 0, 3)
        Me.TableLayoutPanel12.Controls.Add(Me.Out1AX1CheckBox, 0, 4)
        Me.TableLayoutPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(213, 3)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 8
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(25, 223)
        Me.TableLayoutPanel12.TabIndex = 11
        '
        'Err1CheckBox
        '
        Me.Err1CheckBox.AutoSize = True
        Me.Err1CheckBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Err1CheckBox.Location = New System.Drawing.Point(3, 84)
        Me.Err1CheckBox.Name = "Err1CheckBox"
        Me.Err1CheckBox.Size = New System.Drawing.Size(19, 21)
        Me.Err1CheckBox.TabIndex = 0
        Me.PCInOutToolTip.SetToolTip(Me.Err1CheckBox, "Click to Set Output")
        Me.Err1CheckBox.UseVisualStyleBackColor = True
        '
        'Out1AX1CheckBox
        '
        Me.Out1AX1CheckBox.AutoSize = True
        Me.Out1AX1CheckBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Out1AX1CheckBox.Location = New System.Drawing.Point(3, 111)
        Me.Out1AX1CheckBox.Name = "Out1AX1CheckBox"
        Me.Out1AX1CheckBox.Size = New System.Drawing.Size(19, 21)
        Me.Out1AX1CheckBox.TabIndex = 1
        Me.PCInOutToolTip.SetToolTip(Me.Out1AX1CheckBox, "Click to Set Output")
        Me.Out1AX1CheckBox.UseVisualStyleBackColor = True
        '
        'HelpDriveConnections
        '
        Me.HelpDriveConnections.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.HelpDriveConnections.BackColor = System.Drawing.Color.White
        Me.HelpDriveConnections.BackgroundImage = My.Resources.Resources.icons8_aiuto_96
        Me.HelpDriveConnections.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HelpDriveConnections.Location = New System.Drawing.Point(4, 0)
        Me.HelpDriveConnections.Name = "HelpDriveConnections"
        Me.HelpDriveConnections.Size = New System.Drawing.Size(30, 30)
        Me.HelpDriveConnections.TabIndex = 3
        Me.HelpDriveConnections.UseSelectable = True
        '
        'PCInOutToolTip
        '
        Me.PCInOutToolTip.Style = MetroFramework.MetroColorStyle.Blue
        Me.PCInOutToolTip.StyleManager = Nothing
        Me.PCInOutToolTip.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'Input_OutputPC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 384)
        Me.ControlBox = False
        Me.Controls.Add(Me.PCSplitContainer2)
        Me.Name = "Input_OutputPC"
        Me.PCSplitContainer2.Panel1.ResumeLayout(False)
        Me.PCSplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.PCSplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PCSplitContainer2.ResumeLayout(False)
        Me.PCSplitContainer3.Panel1.ResumeLayout(False)
        Me.PCSplitContainer3.Panel2.ResumeLayout(False)
        CType(Me.PCSplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PCSplitContainer3.ResumeLayout(False)
        Me.AnIN1GroupBox.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.AI1_Filter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AI1_SafeZero.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel13.ResumeLayout(False)
        CType(Me.AI1_Offset.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AnIN2GroupBox.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.AI2_Filter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AI2_SafeZero.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel14.ResumeLayout(False)
        CType(Me.AI2_Offset.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PCSplitContainer1.Panel1.ResumeLayout(False)
        Me.PCSplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.PCSplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PCSplitContainer1.ResumeLayout(False)
        Me.PCInOutableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        CType(Me.LEDDIn2AX1Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LEDAIn1AX1Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LEDDIn1AX1Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LEDOut1AX1Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LEDPhotoEye3AX1Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LEDErrAX1Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LEDPhotoEye2AX1Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LEDPhotoEye1AX1Picture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.TableLayoutPanel11.PerformLayout()
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        CType(Me.LEDDIn2AX2Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LEDAIn1AX2Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LEDDIn1AX2Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LEDOut1AX2Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LEDErrAX2Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LEDPhotoEye3AX2Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LEDPhotoEye2AX2Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LEDPhotoEye1AX2Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrivePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel12.ResumeLayout(False)
        Me.TableLayoutPanel12.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
