Partial Class Input_OutputWELVINIA
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Input_OutputWELVINIA))
        Me.InOutSplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.InOutSplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.AnIN1GroupBox = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.AI1_Filter = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.AI1_SafeZero = New DevExpress.XtraEditors.TextEdit()
        Me.AnalogInEnableAx1CheckBox = New MetroFramework.Controls.MetroCheckBox()
        Me.AI1_Val = New MetroFramework.Controls.MetroLabel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.TableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel()
        Me.AI1_Offset = New DevExpress.XtraEditors.TextEdit()
        Me.A_OffsetButton1 = New MetroFramework.Controls.MetroButton()
        Me.AnIN2GroupBox = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.AI2_Filter = New DevExpress.XtraEditors.TextEdit()
        Me.AI2_SafeZero = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.AI2_Val = New MetroFramework.Controls.MetroLabel()
        Me.AnalogInEnableAX2CheckBox = New MetroFramework.Controls.MetroCheckBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.TableLayoutPanel14 = New System.Windows.Forms.TableLayoutPanel()
        Me.A_OffsetButton2 = New MetroFramework.Controls.MetroButton()
        Me.AI2_Offset = New DevExpress.XtraEditors.TextEdit()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.InOut2AXTableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.PolarityOut2AX1 = New MetroFramework.Controls.MetroComboBox()
        Me.PolarityOut1AX1 = New MetroFramework.Controls.MetroComboBox()
        Me.PolarityIn3AX1 = New MetroFramework.Controls.MetroComboBox()
        Me.PolarityIn2AX1 = New MetroFramework.Controls.MetroComboBox()
        Me.PolarityIn1AX1 = New MetroFramework.Controls.MetroComboBox()
        Me.PolarityPhotoEye1AX1 = New MetroFramework.Controls.MetroComboBox()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.DigitalIn1AX1 = New MetroFramework.Controls.MetroComboBox()
        Me.DigitalIn2AX1 = New MetroFramework.Controls.MetroComboBox()
        Me.AnalogIn1AX1 = New MetroFramework.Controls.MetroComboBox()
        Me.DigitalOut1AX1 = New MetroFramework.Controls.MetroComboBox()
        Me.DigitalOut2AX1 = New MetroFramework.Controls.MetroComboBox()
        Me.PhotoEyeAX1 = New MetroFramework.Controls.MetroComboBox()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.LEDOut2AX1Picture = New System.Windows.Forms.PictureBox()
        Me.LEDOut1AX1Picture = New System.Windows.Forms.PictureBox()
        Me.LEDIn3AX1Picture = New System.Windows.Forms.PictureBox()
        Me.LEDIn2AX1Picture = New System.Windows.Forms.PictureBox()
        Me.LEDIn1AX1Picture = New System.Windows.Forms.PictureBox()
        Me.LEDPhotoEyeAX1Picture = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel()
        Me.MetroLabel12 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel11 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel10 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel8 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel2 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel9 = New MetroFramework.Controls.MetroLabel()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.DOut1AX2CheckBox = New System.Windows.Forms.CheckBox()
        Me.DOut2AX2CheckBox = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.PolarityOut1AX2 = New MetroFramework.Controls.MetroComboBox()
        Me.PolarityIn3AX2 = New MetroFramework.Controls.MetroComboBox()
        Me.PolarityIn2AX2 = New MetroFramework.Controls.MetroComboBox()
        Me.PolarityOut2AX2 = New MetroFramework.Controls.MetroComboBox()
        Me.PolarityPhotoEye1AX2 = New MetroFramework.Controls.MetroComboBox()
        Me.PolarityIn1AX2 = New MetroFramework.Controls.MetroComboBox()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.PhotoEyeAX2 = New MetroFramework.Controls.MetroComboBox()
        Me.DigitalIn1AX2 = New MetroFramework.Controls.MetroComboBox()
        Me.DigitalIn2AX2 = New MetroFramework.Controls.MetroComboBox()
        Me.AnalogIn1AX2 = New MetroFramework.Controls.MetroComboBox()
        Me.DigitalOut1AX2 = New MetroFramework.Controls.MetroComboBox()
        Me.DigitalOut2AX2 = New MetroFramework.Controls.MetroComboBox()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.LEDOut2AX2Picture = New System.Windows.Forms.PictureBox()
        Me.LEDOut1AX2Picture = New System.Windows.Forms.PictureBox()
        Me.LEDIn3AX2Picture = New System.Windows.Forms.PictureBox()
        Me.LEDIn2AX2Picture = New System.Windows.Forms.PictureBox()
        Me.LEDIn1AX2Picture = New System.Windows.Forms.PictureBox()
        Me.LEDPhotoEyeAX2Picture = New System.Windows.Forms.PictureBox()
        Me.DrivePictureBox = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.MetroLabel7 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel6 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel5 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel4 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel3 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel1 = New MetroFramework.Controls.MetroLabel()
        Me.TableLayoutPanel12 = New System.Windows.Forms.TableLayoutPanel()
        Me.DOut1AX1CheckBox = New System.Windows.Forms.CheckBox()
        Me.DOut2AX1CheckBox = New System.Windows.Forms.CheckBox()
        Me.HelpDriveConnections = New MetroFramework.Controls.MetroButton()
        Me.InOutApplyButton = New MetroFramework.Controls.MetroButton()
        Me.InOutToolTip = New MetroFramework.Components.MetroToolTip()
        Me.InOutTimer = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        CType(Me.InOutSplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InOutSplitContainer1.Panel1.SuspendLayout()
        Me.InOutSplitContainer1.Panel2.SuspendLayout()
        Me.InOutSplitContainer1.SuspendLayout()
        CType(Me.InOutSplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InOutSplitContainer2.Panel1.SuspendLayout()
        Me.InOutSplitContainer2.Panel2.SuspendLayout()
        Me.InOutSplitContainer2.SuspendLayout()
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
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.InOut2AXTableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.LEDOut2AX1Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LEDOut1AX1Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LEDIn3AX1Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LEDIn2AX1Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LEDIn1AX1Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LEDPhotoEyeAX1Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        CType(Me.LEDOut2AX2Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LEDOut1AX2Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LEDIn3AX2Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LEDIn2AX2Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LEDIn1AX2Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LEDPhotoEyeAX2Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrivePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel12.SuspendLayout()
        Me.SuspendLayout()
        '
        'InOutSplitContainer1
        '
        Me.InOutSplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InOutSplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.InOutSplitContainer1.Name = "InOutSplitContainer1"
        Me.InOutSplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'InOutSplitContainer1.Panel1
        '
        Me.InOutSplitContainer1.Panel1.Controls.Add(Me.InOutSplitContainer2)
        '
        'InOutSplitContainer1.Panel2
        '
        Me.InOutSplitContainer1.Panel2.Controls.Add(Me.SplitContainer1)
        Me.InOutSplitContainer1.Size = New System.Drawing.Size(784, 384)
        Me.InOutSplitContainer1.SplitterDistance = 140
        Me.InOutSplitContainer1.TabIndex = 0
        '
        'InOutSplitContainer2
        '
        Me.InOutSplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InOutSplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.InOutSplitContainer2.Name = "InOutSplitContainer2"
        '
        'InOutSplitContainer2.Panel1
        '
        Me.InOutSplitContainer2.Panel1.Controls.Add(Me.AnIN1GroupBox)
        '
        'InOutSplitContainer2.Panel2
        '
        Me.InOutSplitContainer2.Panel2.Controls.Add(Me.AnIN2GroupBox)
        Me.InOutSplitContainer2.Size = New System.Drawing.Size(784, 140)
        Me.InOutSplitContainer2.SplitterDistance = 392
        Me.InOutSplitContainer2.SplitterWidth = 8
        Me.InOutSplitContainer2.TabIndex = 0
        '
        'AnIN1GroupBox
        '
        Me.AnIN1GroupBox.Controls.Add(Me.TableLayoutPanel1)
        Me.AnIN1GroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AnIN1GroupBox.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.AnIN1GroupBox.Location = New System.Drawing.Point(0, 0)
        Me.AnIN1GroupBox.Name = "AnIN1GroupBox"
        Me.AnIN1GroupBox.Size = New System.Drawing.Size(392, 140)
        Me.AnIN1GroupBox.TabIndex = 0
        Me.AnIN1GroupBox.TabStop = False
        Me.AnIN1GroupBox.Text = "Analog Input Axis #1"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.79208!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.79208!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.79208!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 37.62376!))
        Me.TableLayoutPanel1.Controls.Add(Me.AI1_Filter, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelControl3, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelControl2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.AI1_SafeZero, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.AnalogInEnableAx1CheckBox, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.AI1_Val, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelControl1, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel13, 3, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 25)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(386, 112)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'AI1_Filter
        '
        Me.AI1_Filter.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AI1_Filter.EditValue = "0"
        Me.AI1_Filter.Location = New System.Drawing.Point(243, 72)
        Me.AI1_Filter.Name = "AI1_Filter"
        Me.AI1_Filter.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.AI1_Filter.Properties.Appearance.Options.UseFont = True
        Me.AI1_Filter.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.AI1_Filter.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.AI1_Filter.Properties.MaskSettings.Set("mask", "d")
        Me.AI1_Filter.Size = New System.Drawing.Size(140, 24)
        Me.AI1_Filter.TabIndex = 133
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(163, 75)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(99, 17)
        Me.LabelControl3.TabIndex = 136
        Me.LabelControl3.Text = "Analog Filter [Hz]:"
        '
        'LabelControl2
        '
        Me.LabelControl2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(3, 74)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(92, 19)
        Me.LabelControl2.TabIndex = 135
        Me.LabelControl2.Text = "Safe Zero [mV]:"
        '
        'AI1_SafeZero
        '
        Me.AI1_SafeZero.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AI1_SafeZero.EditValue = "0"
        Me.AI1_SafeZero.Location = New System.Drawing.Point(83, 72)
        Me.AI1_SafeZero.Name = "AI1_SafeZero"
        Me.AI1_SafeZero.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.AI1_SafeZero.Properties.Appearance.Options.UseFont = True
        Me.AI1_SafeZero.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.AI1_SafeZero.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.AI1_SafeZero.Properties.MaskSettings.Set("mask", "d")
        Me.AI1_SafeZero.Size = New System.Drawing.Size(74, 24)
        Me.AI1_SafeZero.TabIndex = 131
        '
        'AnalogInEnableAx1CheckBox
        '
        Me.AnalogInEnableAx1CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AnalogInEnableAx1CheckBox.AutoSize = True
        Me.AnalogInEnableAx1CheckBox.FontSize = MetroFramework.MetroCheckBoxSize.Medium
        Me.AnalogInEnableAx1CheckBox.FontWeight = MetroFramework.MetroCheckBoxWeight.Light
        Me.AnalogInEnableAx1CheckBox.Location = New System.Drawing.Point(8, 18)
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
        Me.AI1_Val.Location = New System.Drawing.Point(83, 0)
        Me.AI1_Val.Name = "AI1_Val"
        Me.AI1_Val.Size = New System.Drawing.Size(74, 56)
        Me.AI1_Val.TabIndex = 7
        Me.AI1_Val.Text = "0,00"
        Me.AI1_Val.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(167, 18)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(70, 19)
        Me.LabelControl1.TabIndex = 134
        Me.LabelControl1.Text = "Offset [mV]:"
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.ColumnCount = 2
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 45.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TableLayoutPanel13.Controls.Add(Me.AI1_Offset, 0, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.A_OffsetButton1, 1, 0)
        Me.TableLayoutPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(243, 3)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 1
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(140, 50)
        Me.TableLayoutPanel13.TabIndex = 137
        '
        'AI1_Offset
        '
        Me.AI1_Offset.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AI1_Offset.EditValue = "0"
        Me.AI1_Offset.Location = New System.Drawing.Point(3, 13)
        Me.AI1_Offset.Name = "AI1_Offset"
        Me.AI1_Offset.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.AI1_Offset.Properties.Appearance.Options.UseFont = True
        Me.AI1_Offset.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.AI1_Offset.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.AI1_Offset.Properties.MaskSettings.Set("mask", "f3")
        Me.AI1_Offset.Size = New System.Drawing.Size(57, 24)
        Me.AI1_Offset.TabIndex = 132
        '
        'A_OffsetButton1
        '
        Me.A_OffsetButton1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.A_OffsetButton1.FontWeight = MetroFramework.MetroButtonWeight.Light
        Me.A_OffsetButton1.Location = New System.Drawing.Point(66, 13)
        Me.A_OffsetButton1.Name = "A_OffsetButton1"
        Me.A_OffsetButton1.Size = New System.Drawing.Size(71, 24)
        Me.A_OffsetButton1.TabIndex = 139
        Me.A_OffsetButton1.Text = "Analog Offset"
        Me.A_OffsetButton1.UseSelectable = True
        '
        'AnIN2GroupBox
        '
        Me.AnIN2GroupBox.Controls.Add(Me.TableLayoutPanel2)
        Me.AnIN2GroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AnIN2GroupBox.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.AnIN2GroupBox.Location = New System.Drawing.Point(0, 0)
        Me.AnIN2GroupBox.Name = "AnIN2GroupBox"
        Me.AnIN2GroupBox.Size = New System.Drawing.Size(384, 140)
        Me.AnIN2GroupBox.TabIndex = 0
        Me.AnIN2GroupBox.TabStop = False
        Me.AnIN2GroupBox.Text = "Analog Input Axis #2"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 4
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.71336!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.71336!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.71336!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 37.85992!))
        Me.TableLayoutPanel2.Controls.Add(Me.AI2_Filter, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.AI2_SafeZero, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelControl5, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.AI2_Val, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.AnalogInEnableAX2CheckBox, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelControl4, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelControl6, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel14, 3, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 25)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(378, 112)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'AI2_Filter
        '
        Me.AI2_Filter.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AI2_Filter.EditValue = "0"
        Me.AI2_Filter.Location = New System.Drawing.Point(237, 72)
        Me.AI2_Filter.Name = "AI2_Filter"
        Me.AI2_Filter.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.AI2_Filter.Properties.Appearance.Options.UseFont = True
        Me.AI2_Filter.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.AI2_Filter.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.AI2_Filter.Properties.MaskSettings.Set("mask", "d")
        Me.AI2_Filter.Size = New System.Drawing.Size(138, 24)
        Me.AI2_Filter.TabIndex = 325
        '
        'AI2_SafeZero
        '
        Me.AI2_SafeZero.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AI2_SafeZero.EditValue = "0"
        Me.AI2_SafeZero.Location = New System.Drawing.Point(81, 72)
        Me.AI2_SafeZero.Name = "AI2_SafeZero"
        Me.AI2_SafeZero.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.AI2_SafeZero.Properties.Appearance.Options.UseFont = True
        Me.AI2_SafeZero.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.AI2_SafeZero.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.AI2_SafeZero.Properties.MaskSettings.Set("mask", "d")
        Me.AI2_SafeZero.Size = New System.Drawing.Size(72, 24)
        Me.AI2_SafeZero.TabIndex = 323
        '
        'LabelControl5
        '
        Me.LabelControl5.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(3, 74)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(92, 19)
        Me.LabelControl5.TabIndex = 327
        Me.LabelControl5.Text = "Safe Zero [mV]:"
        '
        'AI2_Val
        '
        Me.AI2_Val.AutoSize = True
        Me.AI2_Val.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AI2_Val.Location = New System.Drawing.Point(81, 0)
        Me.AI2_Val.Name = "AI2_Val"
        Me.AI2_Val.Size = New System.Drawing.Size(72, 56)
        Me.AI2_Val.TabIndex = 9
        Me.AI2_Val.Text = "0,00"
        Me.AI2_Val.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AnalogInEnableAX2CheckBox
        '
        Me.AnalogInEnableAX2CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AnalogInEnableAX2CheckBox.AutoSize = True
        Me.AnalogInEnableAX2CheckBox.FontSize = MetroFramework.MetroCheckBoxSize.Medium
        Me.AnalogInEnableAX2CheckBox.FontWeight = MetroFramework.MetroCheckBoxWeight.Light
        Me.AnalogInEnableAX2CheckBox.Location = New System.Drawing.Point(7, 18)
        Me.AnalogInEnableAX2CheckBox.Name = "AnalogInEnableAX2CheckBox"
        Me.AnalogInEnableAX2CheckBox.Size = New System.Drawing.Size(64, 19)
        Me.AnalogInEnableAX2CheckBox.Style = MetroFramework.MetroColorStyle.Red
        Me.AnalogInEnableAX2CheckBox.TabIndex = 321
        Me.AnalogInEnableAX2CheckBox.Text = "Enable"
        Me.AnalogInEnableAX2CheckBox.UseSelectable = True
        '
        'LabelControl4
        '
        Me.LabelControl4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(161, 18)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(70, 19)
        Me.LabelControl4.TabIndex = 326
        Me.LabelControl4.Text = "Offset [mV]:"
        '
        'LabelControl6
        '
        Me.LabelControl6.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(159, 75)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(99, 17)
        Me.LabelControl6.TabIndex = 328
        Me.LabelControl6.Text = "Analog Filter [Hz]:"
        '
        'TableLayoutPanel14
        '
        Me.TableLayoutPanel14.ColumnCount = 2
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 45.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TableLayoutPanel14.Controls.Add(Me.A_OffsetButton2, 1, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.AI2_Offset, 0, 0)
        Me.TableLayoutPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel14.Location = New System.Drawing.Point(237, 3)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel14.RowCount = 1
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel14.Size = New System.Drawing.Size(138, 50)
        Me.TableLayoutPanel14.TabIndex = 329
        '
        'A_OffsetButton2
        '
        Me.A_OffsetButton2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.A_OffsetButton2.FontWeight = MetroFramework.MetroButtonWeight.Light
        Me.A_OffsetButton2.Location = New System.Drawing.Point(65, 14)
        Me.A_OffsetButton2.Name = "A_OffsetButton2"
        Me.A_OffsetButton2.Size = New System.Drawing.Size(70, 21)
        Me.A_OffsetButton2.TabIndex = 325
        Me.A_OffsetButton2.Text = "Analog Offset"
        Me.A_OffsetButton2.UseSelectable = True
        '
        'AI2_Offset
        '
        Me.AI2_Offset.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AI2_Offset.EditValue = "0"
        Me.AI2_Offset.Location = New System.Drawing.Point(3, 13)
        Me.AI2_Offset.Name = "AI2_Offset"
        Me.AI2_Offset.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.AI2_Offset.Properties.Appearance.Options.UseFont = True
        Me.AI2_Offset.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.AI2_Offset.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.AI2_Offset.Properties.MaskSettings.Set("mask", "f3")
        Me.AI2_Offset.Size = New System.Drawing.Size(56, 24)
        Me.AI2_Offset.TabIndex = 324
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.InOut2AXTableLayoutPanel1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.HelpDriveConnections)
        Me.SplitContainer1.Panel2.Controls.Add(Me.InOutApplyButton)
        Me.SplitContainer1.Size = New System.Drawing.Size(784, 240)
        Me.SplitContainer1.SplitterDistance = 205
        Me.SplitContainer1.TabIndex = 0
        '
        'InOut2AXTableLayoutPanel1
        '
        Me.InOut2AXTableLayoutPanel1.ColumnCount = 11
        Me.InOut2AXTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.0!))
        Me.InOut2AXTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.InOut2AXTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.0!))
        Me.InOut2AXTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.0!))
        Me.InOut2AXTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.0!))
        Me.InOut2AXTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.InOut2AXTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.0!))
        Me.InOut2AXTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.InOut2AXTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.0!))
        Me.InOut2AXTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.0!))
        Me.InOut2AXTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.0!))
        Me.InOut2AXTableLayoutPanel1.Controls.Add(Me.TableLayoutPanel9, 0, 0)
        Me.InOut2AXTableLayoutPanel1.Controls.Add(Me.TableLayoutPanel5, 0, 0)
        Me.InOut2AXTableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 0, 0)
        Me.InOut2AXTableLayoutPanel1.Controls.Add(Me.TableLayoutPanel10, 10, 0)
        Me.InOut2AXTableLayoutPanel1.Controls.Add(Me.TableLayoutPanel11, 9, 0)
        Me.InOut2AXTableLayoutPanel1.Controls.Add(Me.TableLayoutPanel8, 8, 0)
        Me.InOut2AXTableLayoutPanel1.Controls.Add(Me.TableLayoutPanel7, 7, 0)
        Me.InOut2AXTableLayoutPanel1.Controls.Add(Me.TableLayoutPanel6, 6, 0)
        Me.InOut2AXTableLayoutPanel1.Controls.Add(Me.DrivePictureBox, 5, 0)
        Me.InOut2AXTableLayoutPanel1.Controls.Add(Me.TableLayoutPanel4, 4, 0)
        Me.InOut2AXTableLayoutPanel1.Controls.Add(Me.TableLayoutPanel12, 3, 0)
        Me.InOut2AXTableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InOut2AXTableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.InOut2AXTableLayoutPanel1.Name = "InOut2AXTableLayoutPanel1"
        Me.InOut2AXTableLayoutPanel1.RowCount = 1
        Me.InOut2AXTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.InOut2AXTableLayoutPanel1.Size = New System.Drawing.Size(784, 205)
        Me.InOut2AXTableLayoutPanel1.TabIndex = 0
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.ColumnCount = 1
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.PolarityOut2AX1, 0, 5)
        Me.TableLayoutPanel9.Controls.Add(Me.PolarityOut1AX1, 0, 4)
        Me.TableLayoutPanel9.Controls.Add(Me.PolarityIn3AX1, 0, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.PolarityIn2AX1, 0, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.PolarityIn1AX1, 0, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.PolarityPhotoEye1AX1, 0, 0)
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(151, 3)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 6
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(56, 199)
        Me.TableLayoutPanel9.TabIndex = 8
        '
        'PolarityOut2AX1
        '
        Me.PolarityOut2AX1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PolarityOut2AX1.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.PolarityOut2AX1.FormattingEnabled = True
        Me.PolarityOut2AX1.ItemHeight = 19
        Me.PolarityOut2AX1.Items.AddRange(New Object() {"High", "Low"})
        Me.PolarityOut2AX1.Location = New System.Drawing.Point(3, 169)
        Me.PolarityOut2AX1.Name = "PolarityOut2AX1"
        Me.PolarityOut2AX1.Size = New System.Drawing.Size(50, 25)
        Me.PolarityOut2AX1.Style = MetroFramework.MetroColorStyle.Red
        Me.PolarityOut2AX1.TabIndex = 25
        Me.InOutToolTip.SetToolTip(Me.PolarityOut2AX1, "Signal Polarity")
        Me.PolarityOut2AX1.UseSelectable = True
        '
        'PolarityOut1AX1
        '
        Me.PolarityOut1AX1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PolarityOut1AX1.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.PolarityOut1AX1.FormattingEnabled = True
        Me.PolarityOut1AX1.ItemHeight = 19
        Me.PolarityOut1AX1.Items.AddRange(New Object() {"High", "Low"})
        Me.PolarityOut1AX1.Location = New System.Drawing.Point(3, 136)
        Me.PolarityOut1AX1.Name = "PolarityOut1AX1"
        Me.PolarityOut1AX1.Size = New System.Drawing.Size(50, 25)
        Me.PolarityOut1AX1.Style = MetroFramework.MetroColorStyle.Red
        Me.PolarityOut1AX1.TabIndex = 24
        Me.InOutToolTip.SetToolTip(Me.PolarityOut1AX1, "Signal Polarity")
        Me.PolarityOut1AX1.UseSelectable = True
        '
        'PolarityIn3AX1
        '
        Me.PolarityIn3AX1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PolarityIn3AX1.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.PolarityIn3AX1.FormattingEnabled = True
        Me.PolarityIn3AX1.ItemHeight = 19
        Me.PolarityIn3AX1.Items.AddRange(New Object() {"High", "Low"})
        Me.PolarityIn3AX1.Location = New System.Drawing.Point(3, 103)
        Me.PolarityIn3AX1.Name = "PolarityIn3AX1"
        Me.PolarityIn3AX1.Size = New System.Drawing.Size(50, 25)
        Me.PolarityIn3AX1.Style = MetroFramework.MetroColorStyle.Red
        Me.PolarityIn3AX1.TabIndex = 16
        Me.InOutToolTip.SetToolTip(Me.PolarityIn3AX1, "Signal Polarity")
        Me.PolarityIn3AX1.UseSelectable = True
        '
        'PolarityIn2AX1
        '
        Me.PolarityIn2AX1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PolarityIn2AX1.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.PolarityIn2AX1.FormattingEnabled = True
        Me.PolarityIn2AX1.ItemHeight = 19
        Me.PolarityIn2AX1.Items.AddRange(New Object() {"High", "Low"})
        Me.PolarityIn2AX1.Location = New System.Drawing.Point(3, 70)
        Me.PolarityIn2AX1.Name = "PolarityIn2AX1"
        Me.PolarityIn2AX1.Size = New System.Drawing.Size(50, 25)
        Me.PolarityIn2AX1.Style = MetroFramework.MetroColorStyle.Red
        Me.PolarityIn2AX1.TabIndex = 15
        Me.InOutToolTip.SetToolTip(Me.PolarityIn2AX1, "Signal Polarity")
        Me.PolarityIn2AX1.UseSelectable = True
        '
        'PolarityIn1AX1
        '
        Me.PolarityIn1AX1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PolarityIn1AX1.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.PolarityIn1AX1.FormattingEnabled = True
        Me.PolarityIn1AX1.ItemHeight = 19
        Me.PolarityIn1AX1.Items.AddRange(New Object() {"High", "Low"})
        Me.PolarityIn1AX1.Location = New System.Drawing.Point(3, 37)
        Me.PolarityIn1AX1.Name = "PolarityIn1AX1"
        Me.PolarityIn1AX1.Size = New System.Drawing.Size(50, 25)
        Me.PolarityIn1AX1.Style = MetroFramework.MetroColorStyle.Red
        Me.PolarityIn1AX1.TabIndex = 14
        Me.InOutToolTip.SetToolTip(Me.PolarityIn1AX1, "Signal Polarity")
        Me.PolarityIn1AX1.UseSelectable = True
        '
        'PolarityPhotoEye1AX1
        '
        Me.PolarityPhotoEye1AX1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PolarityPhotoEye1AX1.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.PolarityPhotoEye1AX1.FormattingEnabled = True
        Me.PolarityPhotoEye1AX1.ItemHeight = 19
        Me.PolarityPhotoEye1AX1.Items.AddRange(New Object() {"High", "Low"})
        Me.PolarityPhotoEye1AX1.Location = New System.Drawing.Point(3, 4)
        Me.PolarityPhotoEye1AX1.Name = "PolarityPhotoEye1AX1"
        Me.PolarityPhotoEye1AX1.Size = New System.Drawing.Size(50, 25)
        Me.PolarityPhotoEye1AX1.Style = MetroFramework.MetroColorStyle.Red
        Me.PolarityPhotoEye1AX1.TabIndex = 20
        Me.InOutToolTip.SetToolTip(Me.PolarityPhotoEye1AX1, "Signal Polarity")
        Me.PolarityPhotoEye1AX1.UseSelectable = True
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 1
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.DigitalIn1AX1, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.DigitalIn2AX1, 0, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.AnalogIn1AX1, 0, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.DigitalOut1AX1, 0, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.DigitalOut2AX1, 0, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.PhotoEyeAX1, 0, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(34, 3)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 6
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(111, 199)
        Me.TableLayoutPanel5.TabIndex = 7
        '
        'DigitalIn1AX1
        '
        Me.DigitalIn1AX1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DigitalIn1AX1.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.DigitalIn1AX1.FormattingEnabled = True
        Me.DigitalIn1AX1.ItemHeight = 19
        Me.DigitalIn1AX1.Location = New System.Drawing.Point(3, 37)
        Me.DigitalIn1AX1.Name = "DigitalIn1AX1"
        Me.DigitalIn1AX1.Size = New System.Drawing.Size(105, 25)
        Me.DigitalIn1AX1.Style = MetroFramework.MetroColorStyle.Red
        Me.DigitalIn1AX1.TabIndex = 0
        Me.DigitalIn1AX1.UseSelectable = True
        '
        'DigitalIn2AX1
        '
        Me.DigitalIn2AX1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DigitalIn2AX1.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.DigitalIn2AX1.FormattingEnabled = True
        Me.DigitalIn2AX1.ItemHeight = 19
        Me.DigitalIn2AX1.Location = New System.Drawing.Point(3, 70)
        Me.DigitalIn2AX1.Name = "DigitalIn2AX1"
        Me.DigitalIn2AX1.Size = New System.Drawing.Size(105, 25)
        Me.DigitalIn2AX1.Style = MetroFramework.MetroColorStyle.Red
        Me.DigitalIn2AX1.TabIndex = 1
        Me.DigitalIn2AX1.UseSelectable = True
        '
        'AnalogIn1AX1
        '
        Me.AnalogIn1AX1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AnalogIn1AX1.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.AnalogIn1AX1.FormattingEnabled = True
        Me.AnalogIn1AX1.ItemHeight = 19
        Me.AnalogIn1AX1.Location = New System.Drawing.Point(3, 103)
        Me.AnalogIn1AX1.Name = "AnalogIn1AX1"
        Me.AnalogIn1AX1.Size = New System.Drawing.Size(105, 25)
        Me.AnalogIn1AX1.Style = MetroFramework.MetroColorStyle.Red
        Me.AnalogIn1AX1.TabIndex = 2
        Me.AnalogIn1AX1.UseSelectable = True
        '
        'DigitalOut1AX1
        '
        Me.DigitalOut1AX1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DigitalOut1AX1.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.DigitalOut1AX1.FormattingEnabled = True
        Me.DigitalOut1AX1.ItemHeight = 19
        Me.DigitalOut1AX1.Location = New System.Drawing.Point(3, 136)
        Me.DigitalOut1AX1.Name = "DigitalOut1AX1"
        Me.DigitalOut1AX1.Size = New System.Drawing.Size(105, 25)
        Me.DigitalOut1AX1.Style = MetroFramework.MetroColorStyle.Red
        Me.DigitalOut1AX1.TabIndex = 10
        Me.DigitalOut1AX1.UseSelectable = True
        '
        'DigitalOut2AX1
        '
        Me.DigitalOut2AX1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DigitalOut2AX1.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.DigitalOut2AX1.FormattingEnabled = True
        Me.DigitalOut2AX1.ItemHeight = 19
        Me.DigitalOut2AX1.Location = New System.Drawing.Point(3, 169)
        Me.DigitalOut2AX1.Name = "DigitalOut2AX1"
        Me.DigitalOut2AX1.Size = New System.Drawing.Size(105, 25)
        Me.DigitalOut2AX1.Style = MetroFramework.MetroColorStyle.Red
        Me.DigitalOut2AX1.TabIndex = 11
        Me.DigitalOut2AX1.UseSelectable = True
        '
        'PhotoEyeAX1
        '
        Me.PhotoEyeAX1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PhotoEyeAX1.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.PhotoEyeAX1.FormattingEnabled = True
        Me.PhotoEyeAX1.ItemHeight = 19
        Me.PhotoEyeAX1.Location = New System.Drawing.Point(3, 4)
        Me.PhotoEyeAX1.Name = "PhotoEyeAX1"
        Me.PhotoEyeAX1.Size = New System.Drawing.Size(105, 25)
        Me.PhotoEyeAX1.Style = MetroFramework.MetroColorStyle.Red
        Me.PhotoEyeAX1.TabIndex = 6
        Me.PhotoEyeAX1.UseSelectable = True
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.LEDOut2AX1Picture, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.LEDOut1AX1Picture, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.LEDIn3AX1Picture, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.LEDIn2AX1Picture, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.LEDIn1AX1Picture, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.LEDPhotoEyeAX1Picture, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 5
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(25, 199)
        Me.TableLayoutPanel3.TabIndex = 1
        '
        'LEDOut2AX1Picture
        '
        Me.LEDOut2AX1Picture.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LEDOut2AX1Picture.Image = CType(resources.GetObject("LEDOut2AX1Picture.Image"), System.Drawing.Image)
        Me.LEDOut2AX1Picture.Location = New System.Drawing.Point(3, 168)
        Me.LEDOut2AX1Picture.Name = "LEDOut2AX1Picture"
        Me.LEDOut2AX1Picture.Size = New System.Drawing.Size(19, 28)
        Me.LEDOut2AX1Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LEDOut2AX1Picture.TabIndex = 7
        Me.LEDOut2AX1Picture.TabStop = False
        Me.InOutToolTip.SetToolTip(Me.LEDOut2AX1Picture, "Logic State")
        '
        'LEDOut1AX1Picture
        '
        Me.LEDOut1AX1Picture.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LEDOut1AX1Picture.Image = CType(resources.GetObject("LEDOut1AX1Picture.Image"), System.Drawing.Image)
        Me.LEDOut1AX1Picture.Location = New System.Drawing.Point(3, 135)
        Me.LEDOut1AX1Picture.Name = "LEDOut1AX1Picture"
        Me.LEDOut1AX1Picture.Size = New System.Drawing.Size(19, 27)
        Me.LEDOut1AX1Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LEDOut1AX1Picture.TabIndex = 6
        Me.LEDOut1AX1Picture.TabStop = False
        Me.InOutToolTip.SetToolTip(Me.LEDOut1AX1Picture, "Logic State")
        '
        'LEDIn3AX1Picture
        '
        Me.LEDIn3AX1Picture.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LEDIn3AX1Picture.Image = CType(resources.GetObject("LEDIn3AX1Picture.Image"), System.Drawing.Image)
        Me.LEDIn3AX1Picture.Location = New System.Drawing.Point(3, 102)
        Me.LEDIn3AX1Picture.Name = "LEDIn3AX1Picture"
        Me.LEDIn3AX1Picture.Size = New System.Drawing.Size(19, 27)
        Me.LEDIn3AX1Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LEDIn3AX1Picture.TabIndex = 5
        Me.LEDIn3AX1Picture.TabStop = False
        Me.InOutToolTip.SetToolTip(Me.LEDIn3AX1Picture, "Logic State")
        '
        'LEDIn2AX1Picture
        '
        Me.LEDIn2AX1Picture.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LEDIn2AX1Picture.Image = CType(resources.GetObject("LEDIn2AX1Picture.Image"), System.Drawing.Image)
        Me.LEDIn2AX1Picture.Location = New System.Drawing.Point(3, 69)
        Me.LEDIn2AX1Picture.Name = "LEDIn2AX1Picture"
        Me.LEDIn2AX1Picture.Size = New System.Drawing.Size(19, 27)
        Me.LEDIn2AX1Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LEDIn2AX1Picture.TabIndex = 4
        Me.LEDIn2AX1Picture.TabStop = False
        Me.InOutToolTip.SetToolTip(Me.LEDIn2AX1Picture, "Logic State")
        '
        'LEDIn1AX1Picture
        '
        Me.LEDIn1AX1Picture.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LEDIn1AX1Picture.Image = CType(resources.GetObject("LEDIn1AX1Picture.Image"), System.Drawing.Image)
        Me.LEDIn1AX1Picture.Location = New System.Drawing.Point(3, 36)
        Me.LEDIn1AX1Picture.Name = "LEDIn1AX1Picture"
        Me.LEDIn1AX1Picture.Size = New System.Drawing.Size(19, 27)
        Me.LEDIn1AX1Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LEDIn1AX1Picture.TabIndex = 3
        Me.LEDIn1AX1Picture.TabStop = False
        Me.InOutToolTip.SetToolTip(Me.LEDIn1AX1Picture, "Logic State")
        '
        'LEDPhotoEyeAX1Picture
        '
        Me.LEDPhotoEyeAX1Picture.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LEDPhotoEyeAX1Picture.Image = CType(resources.GetObject("LEDPhotoEyeAX1Picture.Image"), System.Drawing.Image)
        Me.LEDPhotoEyeAX1Picture.Location = New System.Drawing.Point(3, 3)
        Me.LEDPhotoEyeAX1Picture.Name = "LEDPhotoEyeAX1Picture"
        Me.LEDPhotoEyeAX1Picture.Size = New System.Drawing.Size(19, 27)
        Me.LEDPhotoEyeAX1Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LEDPhotoEyeAX1Picture.TabIndex = 0
        Me.LEDPhotoEyeAX1Picture.TabStop = False
        Me.InOutToolTip.SetToolTip(Me.LEDPhotoEyeAX1Picture, "Logic State")
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.ColumnCount = 1
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.MetroLabel12, 0, 4)
        Me.TableLayoutPanel10.Controls.Add(Me.MetroLabel11, 0, 3)
        Me.TableLayoutPanel10.Controls.Add(Me.MetroLabel10, 0, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.MetroLabel8, 0, 5)
        Me.TableLayoutPanel10.Controls.Add(Me.MetroLabel2, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.MetroLabel9, 0, 1)
        Me.TableLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(711, 3)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 6
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(70, 199)
        Me.TableLayoutPanel10.TabIndex = 9
        '
        'MetroLabel12
        '
        Me.MetroLabel12.AutoSize = True
        Me.MetroLabel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MetroLabel12.Location = New System.Drawing.Point(3, 132)
        Me.MetroLabel12.Name = "MetroLabel12"
        Me.MetroLabel12.Size = New System.Drawing.Size(64, 33)
        Me.MetroLabel12.TabIndex = 10
        Me.MetroLabel12.Text = "Digital Output"
        Me.MetroLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MetroLabel11
        '
        Me.MetroLabel11.AutoSize = True
        Me.MetroLabel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MetroLabel11.Location = New System.Drawing.Point(3, 99)
        Me.MetroLabel11.Name = "MetroLabel11"
        Me.MetroLabel11.Size = New System.Drawing.Size(64, 33)
        Me.MetroLabel11.TabIndex = 9
        Me.MetroLabel11.Text = "Analog Input"
        Me.MetroLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MetroLabel10
        '
        Me.MetroLabel10.AutoSize = True
        Me.MetroLabel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MetroLabel10.Location = New System.Drawing.Point(3, 66)
        Me.MetroLabel10.Name = "MetroLabel10"
        Me.MetroLabel10.Size = New System.Drawing.Size(64, 33)
        Me.MetroLabel10.TabIndex = 8
        Me.MetroLabel10.Text = "Digital Input 2"
        Me.MetroLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MetroLabel8
        '
        Me.MetroLabel8.AutoSize = True
        Me.MetroLabel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MetroLabel8.Location = New System.Drawing.Point(3, 165)
        Me.MetroLabel8.Name = "MetroLabel8"
        Me.MetroLabel8.Size = New System.Drawing.Size(64, 34)
        Me.MetroLabel8.TabIndex = 6
        Me.MetroLabel8.Text = "Digital Output 2"
        Me.MetroLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MetroLabel2
        '
        Me.MetroLabel2.AutoSize = True
        Me.MetroLabel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MetroLabel2.Location = New System.Drawing.Point(3, 0)
        Me.MetroLabel2.Name = "MetroLabel2"
        Me.MetroLabel2.Size = New System.Drawing.Size(64, 33)
        Me.MetroLabel2.TabIndex = 1
        Me.MetroLabel2.Text = "Photo Eye P2"
        Me.MetroLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MetroLabel9
        '
        Me.MetroLabel9.AutoSize = True
        Me.MetroLabel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MetroLabel9.Location = New System.Drawing.Point(3, 33)
        Me.MetroLabel9.Name = "MetroLabel9"
        Me.MetroLabel9.Size = New System.Drawing.Size(64, 33)
        Me.MetroLabel9.TabIndex = 7
        Me.MetroLabel9.Text = "Digital Input 1"
        Me.MetroLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.ColumnCount = 1
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.DOut1AX2CheckBox, 0, 4)
        Me.TableLayoutPanel11.Controls.Add(Me.DOut2AX2CheckBox, 0, 5)
        Me.TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(680, 3)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 6
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(25, 199)
        Me.TableLayoutPanel11.TabIndex = 10
        '
        'DOut1AX2CheckBox
        '
        Me.DOut1AX2CheckBox.AutoSize = True
        Me.DOut1AX2CheckBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DOut1AX2CheckBox.Location = New System.Drawing.Point(3, 135)
        Me.DOut1AX2CheckBox.Name = "DOut1AX2CheckBox"
        Me.DOut1AX2CheckBox.Size = New System.Drawing.Size(19, 27)
        Me.DOut1AX2CheckBox.TabIndex = 0
        Me.InOutToolTip.SetToolTip(Me.DOut1AX2CheckBox, "Click to Set Output")
        Me.DOut1AX2CheckBox.UseVisualStyleBackColor = True
        '
        'DOut2AX2CheckBox
        '
        Me.DOut2AX2CheckBox.AutoSize = True
        Me.DOut2AX2CheckBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DOut2AX2CheckBox.Location = New System.Drawing.Point(3, 168)
        Me.DOut2AX2CheckBox.Name = "DOut2AX2CheckBox"
        Me.DOut2AX2CheckBox.Size = New System.Drawing.Size(19, 28)
        Me.DOut2AX2CheckBox.TabIndex = 1
        Me.InOutToolTip.SetToolTip(Me.DOut2AX2CheckBox, "Click to Set Output")
        Me.DOut2AX2CheckBox.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 1
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.PolarityOut1AX2, 0, 4)
        Me.TableLayoutPanel8.Controls.Add(Me.PolarityIn3AX2, 0, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.PolarityIn2AX2, 0, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.PolarityOut2AX2, 0, 5)
        Me.TableLayoutPanel8.Controls.Add(Me.PolarityPhotoEye1AX2, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.PolarityIn1AX2, 0, 1)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(618, 3)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 6
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(56, 199)
        Me.TableLayoutPanel8.TabIndex = 6
        '
        'PolarityOut1AX2
        '
        Me.PolarityOut1AX2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PolarityOut1AX2.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.PolarityOut1AX2.FormattingEnabled = True
        Me.PolarityOut1AX2.ItemHeight = 19
        Me.PolarityOut1AX2.Items.AddRange(New Object() {"High", "Low"})
        Me.PolarityOut1AX2.Location = New System.Drawing.Point(3, 136)
        Me.PolarityOut1AX2.Name = "PolarityOut1AX2"
        Me.PolarityOut1AX2.Size = New System.Drawing.Size(50, 25)
        Me.PolarityOut1AX2.Style = MetroFramework.MetroColorStyle.Red
        Me.PolarityOut1AX2.TabIndex = 26
        Me.InOutToolTip.SetToolTip(Me.PolarityOut1AX2, "Signal Polarity")
        Me.PolarityOut1AX2.UseSelectable = True
        '
        'PolarityIn3AX2
        '
        Me.PolarityIn3AX2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PolarityIn3AX2.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.PolarityIn3AX2.FormattingEnabled = True
        Me.PolarityIn3AX2.ItemHeight = 19
        Me.PolarityIn3AX2.Items.AddRange(New Object() {"High", "Low"})
        Me.PolarityIn3AX2.Location = New System.Drawing.Point(3, 103)
        Me.PolarityIn3AX2.Name = "PolarityIn3AX2"
        Me.PolarityIn3AX2.Size = New System.Drawing.Size(50, 25)
        Me.PolarityIn3AX2.Style = MetroFramework.MetroColorStyle.Red
        Me.PolarityIn3AX2.TabIndex = 19
        Me.InOutToolTip.SetToolTip(Me.PolarityIn3AX2, "Signal Polarity")
        Me.PolarityIn3AX2.UseSelectable = True
        '
        'PolarityIn2AX2
        '
        Me.PolarityIn2AX2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PolarityIn2AX2.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.PolarityIn2AX2.FormattingEnabled = True
        Me.PolarityIn2AX2.ItemHeight = 19
        Me.PolarityIn2AX2.Items.AddRange(New Object() {"High", "Low"})
        Me.PolarityIn2AX2.Location = New System.Drawing.Point(3, 70)
        Me.PolarityIn2AX2.Name = "PolarityIn2AX2"
        Me.PolarityIn2AX2.Size = New System.Drawing.Size(50, 25)
        Me.PolarityIn2AX2.Style = MetroFramework.MetroColorStyle.Red
        Me.PolarityIn2AX2.TabIndex = 18
        Me.InOutToolTip.SetToolTip(Me.PolarityIn2AX2, "Signal Polarity")
        Me.PolarityIn2AX2.UseSelectable = True
        '
        'PolarityOut2AX2
        '
        Me.PolarityOut2AX2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PolarityOut2AX2.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.PolarityOut2AX2.FormattingEnabled = True
        Me.PolarityOut2AX2.ItemHeight = 19
        Me.PolarityOut2AX2.Items.AddRange(New Object() {"High", "Low"})
        Me.PolarityOut2AX2.Location = New System.Drawing.Point(3, 169)
        Me.PolarityOut2AX2.Name = "PolarityOut2AX2"
        Me.PolarityOut2AX2.Size = New System.Drawing.Size(50, 25)
        Me.PolarityOut2AX2.Style = MetroFramework.MetroColorStyle.Red
        Me.PolarityOut2AX2.TabIndex = 27
        Me.InOutToolTip.SetToolTip(Me.PolarityOut2AX2, "Signal Polarity")
        Me.PolarityOut2AX2.UseSelectable = True
        '
        'PolarityPhotoEye1AX2
        '
        Me.PolarityPhotoEye1AX2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PolarityPhotoEye1AX2.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.PolarityPhotoEye1AX2.FormattingEnabled = True
        Me.PolarityPhotoEye1AX2.ItemHeight = 19
        Me.PolarityPhotoEye1AX2.Items.AddRange(New Object() {"High", "Low"})
        Me.PolarityPhotoEye1AX2.Location = New System.Drawing.Point(3, 4)
        Me.PolarityPhotoEye1AX2.Name = "PolarityPhotoEye1AX2"
        Me.PolarityPhotoEye1AX2.Size = New System.Drawing.Size(50, 25)
        Me.PolarityPhotoEye1AX2.Style = MetroFramework.MetroColorStyle.Red
        Me.PolarityPhotoEye1AX2.TabIndex = 21
        Me.InOutToolTip.SetToolTip(Me.PolarityPhotoEye1AX2, "Signal Polarity")
        Me.PolarityPhotoEye1AX2.UseSelectable = True
        '
        'PolarityIn1AX2
        '
        Me.PolarityIn1AX2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PolarityIn1AX2.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.PolarityIn1AX2.FormattingEnabled = True
        Me.PolarityIn1AX2.ItemHeight = 19
        Me.PolarityIn1AX2.Items.AddRange(New Object() {"High", "Low"})
        Me.PolarityIn1AX2.Location = New System.Drawing.Point(3, 37)
        Me.PolarityIn1AX2.Name = "PolarityIn1AX2"
        Me.PolarityIn1AX2.Size = New System.Drawing.Size(50, 25)
        Me.PolarityIn1AX2.Style = MetroFramework.MetroColorStyle.Red
        Me.PolarityIn1AX2.TabIndex = 17
        Me.InOutToolTip.SetToolTip(Me.PolarityIn1AX2, "Signal Polarity")
        Me.PolarityIn1AX2.UseSelectable = True
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 1
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.PhotoEyeAX2, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.DigitalIn1AX2, 0, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.DigitalIn2AX2, 0, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.AnalogIn1AX2, 0, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.DigitalOut1AX2, 0, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.DigitalOut2AX2, 0, 5)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(501, 3)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 6
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(111, 199)
        Me.TableLayoutPanel7.TabIndex = 5
        '
        'PhotoEyeAX2
        '
        Me.PhotoEyeAX2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PhotoEyeAX2.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.PhotoEyeAX2.FormattingEnabled = True
        Me.PhotoEyeAX2.ItemHeight = 19
        Me.PhotoEyeAX2.Location = New System.Drawing.Point(3, 4)
        Me.PhotoEyeAX2.Name = "PhotoEyeAX2"
        Me.PhotoEyeAX2.Size = New System.Drawing.Size(105, 25)
        Me.PhotoEyeAX2.Style = MetroFramework.MetroColorStyle.Red
        Me.PhotoEyeAX2.TabIndex = 7
        Me.PhotoEyeAX2.UseSelectable = True
        '
        'DigitalIn1AX2
        '
        Me.DigitalIn1AX2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DigitalIn1AX2.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.DigitalIn1AX2.FormattingEnabled = True
        Me.DigitalIn1AX2.ItemHeight = 19
        Me.DigitalIn1AX2.Location = New System.Drawing.Point(3, 37)
        Me.DigitalIn1AX2.Name = "DigitalIn1AX2"
        Me.DigitalIn1AX2.Size = New System.Drawing.Size(105, 25)
        Me.DigitalIn1AX2.Style = MetroFramework.MetroColorStyle.Red
        Me.DigitalIn1AX2.TabIndex = 3
        Me.DigitalIn1AX2.UseSelectable = True
        '
        'DigitalIn2AX2
        '
        Me.DigitalIn2AX2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DigitalIn2AX2.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.DigitalIn2AX2.FormattingEnabled = True
        Me.DigitalIn2AX2.ItemHeight = 19
        Me.DigitalIn2AX2.Location = New System.Drawing.Point(3, 70)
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
        Me.AnalogIn1AX2.Location = New System.Drawing.Point(3, 103)
        Me.AnalogIn1AX2.Name = "AnalogIn1AX2"
        Me.AnalogIn1AX2.Size = New System.Drawing.Size(105, 25)
        Me.AnalogIn1AX2.Style = MetroFramework.MetroColorStyle.Red
        Me.AnalogIn1AX2.TabIndex = 5
        Me.AnalogIn1AX2.UseSelectable = True
        '
        'DigitalOut1AX2
        '
        Me.DigitalOut1AX2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DigitalOut1AX2.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.DigitalOut1AX2.FormattingEnabled = True
        Me.DigitalOut1AX2.ItemHeight = 19
        Me.DigitalOut1AX2.Location = New System.Drawing.Point(3, 136)
        Me.DigitalOut1AX2.Name = "DigitalOut1AX2"
        Me.DigitalOut1AX2.Size = New System.Drawing.Size(105, 25)
        Me.DigitalOut1AX2.Style = MetroFramework.MetroColorStyle.Red
        Me.DigitalOut1AX2.TabIndex = 12
        Me.DigitalOut1AX2.UseSelectable = True
        '
        'DigitalOut2AX2
        '
        Me.DigitalOut2AX2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DigitalOut2AX2.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.DigitalOut2AX2.FormattingEnabled = True
        Me.DigitalOut2AX2.ItemHeight = 19
        Me.DigitalOut2AX2.Location = New System.Drawing.Point(3, 169)
        Me.DigitalOut2AX2.Name = "DigitalOut2AX2"
        Me.DigitalOut2AX2.Size = New System.Drawing.Size(105, 25)
        Me.DigitalOut2AX2.Style = MetroFramework.MetroColorStyle.Red
        Me.DigitalOut2AX2.TabIndex = 13
        Me.DigitalOut2AX2.UseSelectable = True
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 1
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.LEDOut2AX2Picture, 0, 5)
        Me.TableLayoutPanel6.Controls.Add(Me.LEDOut1AX2Picture, 0, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.LEDIn3AX2Picture, 0, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.LEDIn2AX2Picture, 0, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.LEDIn1AX2Picture, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.LEDPhotoEyeAX2Picture, 0, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(470, 3)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 6
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(25, 199)
        Me.TableLayoutPanel6.TabIndex = 4
        '
        'LEDOut2AX2Picture
        '
        Me.LEDOut2AX2Picture.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LEDOut2AX2Picture.Image = CType(resources.GetObject("LEDOut2AX2Picture.Image"), System.Drawing.Image)
        Me.LEDOut2AX2Picture.Location = New System.Drawing.Point(3, 168)
        Me.LEDOut2AX2Picture.Name = "LEDOut2AX2Picture"
        Me.LEDOut2AX2Picture.Size = New System.Drawing.Size(19, 28)
        Me.LEDOut2AX2Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LEDOut2AX2Picture.TabIndex = 8
        Me.LEDOut2AX2Picture.TabStop = False
        Me.InOutToolTip.SetToolTip(Me.LEDOut2AX2Picture, "Logic State")
        '
        'LEDOut1AX2Picture
        '
        Me.LEDOut1AX2Picture.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LEDOut1AX2Picture.Image = CType(resources.GetObject("LEDOut1AX2Picture.Image"), System.Drawing.Image)
        Me.LEDOut1AX2Picture.Location = New System.Drawing.Point(3, 135)
        Me.LEDOut1AX2Picture.Name = "LEDOut1AX2Picture"
        Me.LEDOut1AX2Picture.Size = New System.Drawing.Size(19, 27)
        Me.LEDOut1AX2Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LEDOut1AX2Picture.TabIndex = 7
        Me.LEDOut1AX2Picture.TabStop = False
        Me.InOutToolTip.SetToolTip(Me.LEDOut1AX2Picture, "Logic State")
        '
        'LEDIn3AX2Picture
        '
        Me.LEDIn3AX2Picture.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LEDIn3AX2Picture.Image = CType(resources.GetObject("LEDIn3AX2Picture.Image"), System.Drawing.Image)
        Me.LEDIn3AX2Picture.Location = New System.Drawing.Point(3, 102)
        Me.LEDIn3AX2Picture.Name = "LEDIn3AX2Picture"
        Me.LEDIn3AX2Picture.Size = New System.Drawing.Size(19, 27)
        Me.LEDIn3AX2Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LEDIn3AX2Picture.TabIndex = 6
        Me.LEDIn3AX2Picture.TabStop = False
        Me.InOutToolTip.SetToolTip(Me.LEDIn3AX2Picture, "Logic State")
        '
        'LEDIn2AX2Picture
        '
        Me.LEDIn2AX2Picture.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LEDIn2AX2Picture.Image = CType(resources.GetObject("LEDIn2AX2Picture.Image"), System.Drawing.Image)
        Me.LEDIn2AX2Picture.Location = New System.Drawing.Point(3, 69)
        Me.LEDIn2AX2Picture.Name = "LEDIn2AX2Picture"
        Me.LEDIn2AX2Picture.Size = New System.Drawing.Size(19, 27)
        Me.LEDIn2AX2Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LEDIn2AX2Picture.TabIndex = 5
        Me.LEDIn2AX2Picture.TabStop = False
        Me.InOutToolTip.SetToolTip(Me.LEDIn2AX2Picture, "Logic State")
        '
        'LEDIn1AX2Picture
        '
        Me.LEDIn1AX2Picture.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LEDIn1AX2Picture.Image = CType(resources.GetObject("LEDIn1AX2Picture.Image"), System.Drawing.Image)
        Me.LEDIn1AX2Picture.Location = New System.Drawing.Point(3, 36)
        Me.LEDIn1AX2Picture.Name = "LEDIn1AX2Picture"
        Me.LEDIn1AX2Picture.Size = New System.Drawing.Size(19, 27)
        Me.LEDIn1AX2Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LEDIn1AX2Picture.TabIndex = 4
        Me.LEDIn1AX2Picture.TabStop = False
        Me.InOutToolTip.SetToolTip(Me.LEDIn1AX2Picture, "Logic State")
        '
        'LEDPhotoEyeAX2Picture
        '
        Me.LEDPhotoEyeAX2Picture.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LEDPhotoEyeAX2Picture.Image = CType(resources.GetObject("LEDPhotoEyeAX2Picture.Image"), System.Drawing.Image)
        Me.LEDPhotoEyeAX2Picture.Location = New System.Drawing.Point(3, 3)
        Me.LEDPhotoEyeAX2Picture.Name = "LEDPhotoEyeAX2Picture"
        Me.LEDPhotoEyeAX2Picture.Size = New System.Drawing.Size(19, 27)
        Me.LEDPhotoEyeAX2Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LEDPhotoEyeAX2Picture.TabIndex = 1
        Me.LEDPhotoEyeAX2Picture.TabStop = False
        Me.InOutToolTip.SetToolTip(Me.LEDPhotoEyeAX2Picture, "Logic State")
        '
        'DrivePictureBox
        '
        Me.DrivePictureBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DrivePictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DrivePictureBox.Image = My.Resources.Resources.WELVINIA
        Me.DrivePictureBox.Location = New System.Drawing.Point(314, 3)
        Me.DrivePictureBox.Name = "DrivePictureBox"
        Me.DrivePictureBox.Size = New System.Drawing.Size(150, 199)
        Me.DrivePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DrivePictureBox.TabIndex = 0
        Me.DrivePictureBox.TabStop = False
        Me.InOutToolTip.SetToolTip(Me.DrivePictureBox, "Click help for drive's connections")
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.MetroLabel7, 0, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.MetroLabel6, 0, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.MetroLabel5, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.MetroLabel4, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.MetroLabel3, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.MetroLabel1, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(244, 3)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 6
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(64, 199)
        Me.TableLayoutPanel4.TabIndex = 2
        '
        'MetroLabel7
        '
        Me.MetroLabel7.AutoSize = True
        Me.MetroLabel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MetroLabel7.Location = New System.Drawing.Point(3, 165)
        Me.MetroLabel7.Name = "MetroLabel7"
        Me.MetroLabel7.Size = New System.Drawing.Size(58, 34)
        Me.MetroLabel7.TabIndex = 5
        Me.MetroLabel7.Text = "Digital Output 2"
        Me.MetroLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MetroLabel6
        '
        Me.MetroLabel6.AutoSize = True
        Me.MetroLabel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MetroLabel6.Location = New System.Drawing.Point(3, 132)
        Me.MetroLabel6.Name = "MetroLabel6"
        Me.MetroLabel6.Size = New System.Drawing.Size(58, 33)
        Me.MetroLabel6.TabIndex = 4
        Me.MetroLabel6.Text = "Digital Output 1"
        Me.MetroLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MetroLabel5
        '
        Me.MetroLabel5.AutoSize = True
        Me.MetroLabel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MetroLabel5.Location = New System.Drawing.Point(3, 99)
        Me.MetroLabel5.Name = "MetroLabel5"
        Me.MetroLabel5.Size = New System.Drawing.Size(58, 33)
        Me.MetroLabel5.TabIndex = 3
        Me.MetroLabel5.Text = "Analog Input"
        Me.MetroLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MetroLabel4
        '
        Me.MetroLabel4.AutoSize = True
        Me.MetroLabel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MetroLabel4.Location = New System.Drawing.Point(3, 66)
        Me.MetroLabel4.Name = "MetroLabel4"
        Me.MetroLabel4.Size = New System.Drawing.Size(58, 33)
        Me.MetroLabel4.TabIndex = 2
        Me.MetroLabel4.Text = "Digital Input 2"
        Me.MetroLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MetroLabel3
        '
        Me.MetroLabel3.AutoSize = True
        Me.MetroLabel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MetroLabel3.Location = New System.Drawing.Point(3, 33)
        Me.MetroLabel3.Name = "MetroLabel3"
        Me.MetroLabel3.Size = New System.Drawing.Size(58, 33)
        Me.MetroLabel3.TabIndex = 1
        Me.MetroLabel3.Text = "Digital Input 1"
        Me.MetroLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MetroLabel1
        '
        Me.MetroLabel1.AutoSize = True
        Me.MetroLabel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MetroLabel1.Location = New System.Drawing.Point(3, 0)
        Me.MetroLabel1.Name = "MetroLabel1"
        Me.MetroLabel1.Size = New System.Drawing.Size(58, 33)
        Me.MetroLabel1.TabIndex = 0
        Me.MetroLabel1.Text = "Photo Eye P1"
        Me.MetroLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.ColumnCount = 1
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.Controls.Add(Me.DOut1AX1CheckBox, 0, 4)
        Me.TableLayoutPanel12.Controls.Add(Me.DOut2AX1CheckBox, 0, 5)
        Me.TableLayoutPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(213, 3)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 6
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(25, 199)
        Me.TableLayoutPanel12.TabIndex = 11
        '
        'DOut1AX1CheckBox
        '
        Me.DOut1AX1CheckBox.AutoSize = True
        Me.DOut1AX1CheckBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DOut1AX1CheckBox.Location = New System.Drawing.Point(3, 135)
        Me.DOut1AX1CheckBox.Name = "DOut1AX1CheckBox"
        Me.DOut1AX1CheckBox.Size = New System.Drawing.Size(19, 27)
        Me.DOut1AX1CheckBox.TabIndex = 0
        Me.InOutToolTip.SetToolTip(Me.DOut1AX1CheckBox, "Click to Set Output")
        Me.DOut1AX1CheckBox.UseVisualStyleBackColor = True
        '
        'DOut2AX1CheckBox
        '
        Me.DOut2AX1CheckBox.AutoSize = True
        Me.DOut2AX1CheckBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DOut2AX1CheckBox.Location = New System.Drawing.Point(3, 168)
        Me.DOut2AX1CheckBox.Name = "DOut2AX1CheckBox"
        Me.DOut2AX1CheckBox.Size = New System.Drawing.Size(19, 28)
        Me.DOut2AX1CheckBox.TabIndex = 1
        Me.InOutToolTip.SetToolTip(Me.DOut2AX1CheckBox, "Click to Set Output")
        Me.DOut2AX1CheckBox.UseVisualStyleBackColor = True
        '
        'HelpDriveConnections
        '
        Me.HelpDriveConnections.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.HelpDriveConnections.BackColor = System.Drawing.Color.White
        Me.HelpDriveConnections.BackgroundImage = My.Resources.Resources.icons8_aiuto_96
        Me.HelpDriveConnections.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HelpDriveConnections.Location = New System.Drawing.Point(4, -2)
        Me.HelpDriveConnections.Name = "HelpDriveConnections"
        Me.HelpDriveConnections.Size = New System.Drawing.Size(30, 30)
        Me.HelpDriveConnections.TabIndex = 3
        Me.InOutToolTip.SetToolTip(Me.HelpDriveConnections, "Drive Connection Help")
        Me.HelpDriveConnections.UseSelectable = True
        '
        'InOutApplyButton
        '
        Me.InOutApplyButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InOutApplyButton.Location = New System.Drawing.Point(698, 2)
        Me.InOutApplyButton.Name = "InOutApplyButton"
        Me.InOutApplyButton.Size = New System.Drawing.Size(75, 23)
        Me.InOutApplyButton.Style = MetroFramework.MetroColorStyle.Red
        Me.InOutApplyButton.TabIndex = 0
        Me.InOutApplyButton.Text = "Apply"
        Me.InOutApplyButton.UseSelectable = True
        '
        'InOutToolTip
        '
        Me.InOutToolTip.Style = MetroFramework.MetroColorStyle.Blue
        Me.InOutToolTip.StyleManager = Nothing
        Me.InOutToolTip.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'InOutTimer
        '
        Me.InOutTimer.Interval = 300
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(401, 390)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 100)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'Input_OutputWELVINIA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 384)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.InOutSplitContainer1)
        Me.Name = "Input_OutputWELVINIA"
        Me.InOutSplitContainer1.Panel1.ResumeLayout(False)
        Me.InOutSplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.InOutSplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InOutSplitContainer1.ResumeLayout(False)
        Me.InOutSplitContainer2.Panel1.ResumeLayout(False)
        Me.InOutSplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.InOutSplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InOutSplitContainer2.ResumeLayout(False)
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
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.InOut2AXTableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        CType(Me.LEDOut2AX1Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LEDOut1AX1Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LEDIn3AX1Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LEDIn2AX1Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LEDIn1AX1Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LEDPhotoEyeAX1Picture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.TableLayoutPanel10.PerformLayout()
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.TableLayoutPanel11.PerformLayout()
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        CType(Me.LEDOut2AX2Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LEDOut1AX2Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LEDIn3AX2Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LEDIn2AX2Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LEDIn1AX2Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LEDPhotoEyeAX2Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrivePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.TableLayoutPanel12.ResumeLayout(False)
        Me.TableLayoutPanel12.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
