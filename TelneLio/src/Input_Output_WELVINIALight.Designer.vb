<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Input_Output_WELVINIALight
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Input_Output_WELVINIALight))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.AnIN1GroupBox = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.AnalogInEnableAxCheckBox = New MetroFramework.Controls.MetroCheckBox()
        Me.AI_SafeZero = New DevExpress.XtraEditors.TextEdit()
        Me.AI_Offset = New DevExpress.XtraEditors.TextEdit()
        Me.AI_Filter = New DevExpress.XtraEditors.TextEdit()
        Me.AI_Val = New DevExpress.XtraEditors.TextEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.A_OffsetButton = New DevExpress.XtraEditors.SimpleButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.IN0 = New MetroFramework.Controls.MetroComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LEDIn0Picture = New System.Windows.Forms.PictureBox()
        Me.LEDIn1Picture = New System.Windows.Forms.PictureBox()
        Me.LEDOut1Picture = New System.Windows.Forms.PictureBox()
        Me.IN0Polarity = New MetroFramework.Controls.MetroComboBox()
        Me.IN1 = New MetroFramework.Controls.MetroComboBox()
        Me.IN1Polarity = New MetroFramework.Controls.MetroComboBox()
        Me.OUT1 = New MetroFramework.Controls.MetroComboBox()
        Me.OUT1CheckBox = New System.Windows.Forms.CheckBox()
        Me.OUT1Polarity = New MetroFramework.Controls.MetroComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.InOutApplyButton = New DevExpress.XtraEditors.SimpleButton()
        Me.HelpDriveConnections = New MetroFramework.Controls.MetroButton()
        Me.InOutWELVINIALightToolTip = New MetroFramework.Components.MetroToolTip()
        Me.InOutTimer = New System.Windows.Forms.Timer(Me.components)
        Me.WELVINIALightInputFunctionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.AnIN1GroupBox.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.AI_SafeZero.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AI_Offset.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AI_Filter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AI_Val.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.LEDIn0Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LEDIn1Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LEDOut1Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WELVINIALightInputFunctionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.AnIN1GroupBox)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(784, 361)
        Me.SplitContainer1.SplitterDistance = 110
        Me.SplitContainer1.TabIndex = 0
        '
        'AnIN1GroupBox
        '
        Me.AnIN1GroupBox.Controls.Add(Me.TableLayoutPanel1)
        Me.AnIN1GroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AnIN1GroupBox.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.AnIN1GroupBox.Location = New System.Drawing.Point(0, 0)
        Me.AnIN1GroupBox.Name = "AnIN1GroupBox"
        Me.AnIN1GroupBox.Size = New System.Drawing.Size(784, 110)
        Me.AnIN1GroupBox.TabIndex = 1
        Me.AnIN1GroupBox.TabStop = False
        Me.AnIN1GroupBox.Text = "Analog Input Axis #1"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel1.ColumnCount = 6
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.38916!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.76689!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.83279!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.38916!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.76689!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.8551!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.AnalogInEnableAxCheckBox, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.AI_SafeZero, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.AI_Offset, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.AI_Filter, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.AI_Val, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 5, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 25)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(778, 82)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(237, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(20, 21)
        Me.Label7.TabIndex = 145
        Me.Label7.Text = "V"
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(237, 51)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(33, 21)
        Me.Label6.TabIndex = 144
        Me.Label6.Text = "mV"
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label5.Location = New System.Drawing.Point(617, 51)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(28, 21)
        Me.Label5.TabIndex = 37
        Me.Label5.Text = "Hz"
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(406, 51)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(98, 21)
        Me.Label3.TabIndex = 142
        Me.Label3.Text = "Analog Filter:"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(47, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 21)
        Me.Label2.TabIndex = 141
        Me.Label2.Text = "Safe Zero:"
        '
        'AnalogInEnableAxCheckBox
        '
        Me.AnalogInEnableAxCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AnalogInEnableAxCheckBox.AutoSize = True
        Me.AnalogInEnableAxCheckBox.FontSize = MetroFramework.MetroCheckBoxSize.Medium
        Me.AnalogInEnableAxCheckBox.FontWeight = MetroFramework.MetroCheckBoxWeight.Light
        Me.AnalogInEnableAxCheckBox.Location = New System.Drawing.Point(31, 11)
        Me.AnalogInEnableAxCheckBox.Name = "AnalogInEnableAxCheckBox"
        Me.AnalogInEnableAxCheckBox.Size = New System.Drawing.Size(64, 19)
        Me.AnalogInEnableAxCheckBox.Style = MetroFramework.MetroColorStyle.Red
        Me.AnalogInEnableAxCheckBox.TabIndex = 129
        Me.AnalogInEnableAxCheckBox.Text = "Enable"
        Me.AnalogInEnableAxCheckBox.UseSelectable = True
        '
        'AI_SafeZero
        '
        Me.AI_SafeZero.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.AI_SafeZero.EditValue = "0"
        Me.AI_SafeZero.Location = New System.Drawing.Point(131, 49)
        Me.AI_SafeZero.Name = "AI_SafeZero"
        Me.AI_SafeZero.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.AI_SafeZero.Properties.Appearance.Options.UseFont = True
        Me.AI_SafeZero.Properties.Appearance.Options.UseTextOptions = True
        Me.AI_SafeZero.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.AI_SafeZero.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.AI_SafeZero.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.AI_SafeZero.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.AI_SafeZero.Properties.MaskSettings.Set("mask", "f")
        Me.AI_SafeZero.Size = New System.Drawing.Size(100, 24)
        Me.AI_SafeZero.TabIndex = 131
        '
        'AI_Offset
        '
        Me.AI_Offset.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.AI_Offset.EditValue = "0"
        Me.AI_Offset.Location = New System.Drawing.Point(511, 8)
        Me.AI_Offset.Name = "AI_Offset"
        Me.AI_Offset.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.AI_Offset.Properties.Appearance.Options.UseFont = True
        Me.AI_Offset.Properties.Appearance.Options.UseTextOptions = True
        Me.AI_Offset.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.AI_Offset.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.AI_Offset.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.AI_Offset.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.AI_Offset.Properties.MaskSettings.Set("mask", "f")
        Me.AI_Offset.Size = New System.Drawing.Size(100, 24)
        Me.AI_Offset.TabIndex = 132
        '
        'AI_Filter
        '
        Me.AI_Filter.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.AI_Filter.EditValue = "0"
        Me.AI_Filter.Location = New System.Drawing.Point(511, 49)
        Me.AI_Filter.Name = "AI_Filter"
        Me.AI_Filter.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.AI_Filter.Properties.Appearance.Options.UseFont = True
        Me.AI_Filter.Properties.Appearance.Options.UseTextOptions = True
        Me.AI_Filter.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.AI_Filter.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.AI_Filter.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.AI_Filter.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.AI_Filter.Properties.MaskSettings.Set("mask", "f")
        Me.AI_Filter.Size = New System.Drawing.Size(100, 24)
        Me.AI_Filter.TabIndex = 133
        '
        'AI_Val
        '
        Me.AI_Val.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.AI_Val.EditValue = "0,00"
        Me.AI_Val.Location = New System.Drawing.Point(131, 8)
        Me.AI_Val.Name = "AI_Val"
        Me.AI_Val.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.AI_Val.Properties.Appearance.Options.UseFont = True
        Me.AI_Val.Properties.Appearance.Options.UseTextOptions = True
        Me.AI_Val.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.AI_Val.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.AI_Val.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.AI_Val.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.AI_Val.Properties.MaskSettings.Set("mask", "f")
        Me.AI_Val.Size = New System.Drawing.Size(100, 24)
        Me.AI_Val.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(451, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 21)
        Me.Label1.TabIndex = 140
        Me.Label1.Text = "Offset:"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 65.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.A_OffsetButton, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label4, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(617, 3)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(158, 35)
        Me.TableLayoutPanel3.TabIndex = 143
        '
        'A_OffsetButton
        '
        Me.A_OffsetButton.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.A_OffsetButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.A_OffsetButton.AppearanceHovered.Options.UseBorderColor = True
        Me.A_OffsetButton.AppearanceHovered.Options.UseForeColor = True
        Me.A_OffsetButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.A_OffsetButton.Location = New System.Drawing.Point(58, 3)
        Me.A_OffsetButton.Name = "A_OffsetButton"
        Me.A_OffsetButton.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.A_OffsetButton.Size = New System.Drawing.Size(97, 29)
        Me.A_OffsetButton.TabIndex = 138
        Me.A_OffsetButton.Text = "Analog Offset"
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(3, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(33, 21)
        Me.Label4.TabIndex = 36
        Me.Label4.Text = "mV"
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
        Me.SplitContainer2.Panel1.Controls.Add(Me.SplitContainer3)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.BackColor = System.Drawing.Color.White
        Me.SplitContainer2.Panel2.Controls.Add(Me.InOutApplyButton)
        Me.SplitContainer2.Panel2.Controls.Add(Me.HelpDriveConnections)
        Me.SplitContainer2.Size = New System.Drawing.Size(784, 247)
        Me.SplitContainer2.SplitterDistance = 214
        Me.SplitContainer2.TabIndex = 0
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.PictureBox1)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.TableLayoutPanel2)
        Me.SplitContainer3.Size = New System.Drawing.Size(784, 214)
        Me.SplitContainer3.SplitterDistance = 261
        Me.SplitContainer3.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = Global.TelneLio.My.Resources.Resources.WELVINIA_LIGHT___faston
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(261, 214)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel2.ColumnCount = 5
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.IN0, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label8, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.LEDIn0Picture, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.LEDIn1Picture, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.LEDOut1Picture, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.IN0Polarity, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.IN1, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.IN1Polarity, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.OUT1, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.OUT1CheckBox, 4, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.OUT1Polarity, 3, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label9, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label10, 1, 2)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(519, 214)
        Me.TableLayoutPanel2.TabIndex = 1
        '
        'IN0
        '
        Me.IN0.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.IN0.FormattingEnabled = True
        Me.IN0.ItemHeight = 23
        Me.IN0.Location = New System.Drawing.Point(186, 21)
        Me.IN0.Name = "IN0"
        Me.IN0.Size = New System.Drawing.Size(143, 29)
        Me.IN0.Style = MetroFramework.MetroColorStyle.Red
        Me.IN0.TabIndex = 0
        Me.IN0.UseSelectable = True
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label8.Location = New System.Drawing.Point(99, 25)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(33, 21)
        Me.Label8.TabIndex = 146
        Me.Label8.Text = "IN0"
        '
        'LEDIn0Picture
        '
        Me.LEDIn0Picture.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LEDIn0Picture.Image = CType(resources.GetObject("LEDIn0Picture.Image"), System.Drawing.Image)
        Me.LEDIn0Picture.Location = New System.Drawing.Point(3, 3)
        Me.LEDIn0Picture.Name = "LEDIn0Picture"
        Me.LEDIn0Picture.Size = New System.Drawing.Size(45, 65)
        Me.LEDIn0Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LEDIn0Picture.TabIndex = 6
        Me.LEDIn0Picture.TabStop = False
        '
        'LEDIn1Picture
        '
        Me.LEDIn1Picture.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LEDIn1Picture.Image = CType(resources.GetObject("LEDIn1Picture.Image"), System.Drawing.Image)
        Me.LEDIn1Picture.Location = New System.Drawing.Point(3, 74)
        Me.LEDIn1Picture.Name = "LEDIn1Picture"
        Me.LEDIn1Picture.Size = New System.Drawing.Size(45, 65)
        Me.LEDIn1Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LEDIn1Picture.TabIndex = 7
        Me.LEDIn1Picture.TabStop = False
        '
        'LEDOut1Picture
        '
        Me.LEDOut1Picture.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LEDOut1Picture.Image = CType(resources.GetObject("LEDOut1Picture.Image"), System.Drawing.Image)
        Me.LEDOut1Picture.Location = New System.Drawing.Point(3, 145)
        Me.LEDOut1Picture.Name = "LEDOut1Picture"
        Me.LEDOut1Picture.Size = New System.Drawing.Size(45, 66)
        Me.LEDOut1Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LEDOut1Picture.TabIndex = 10
        Me.LEDOut1Picture.TabStop = False
        '
        'IN0Polarity
        '
        Me.IN0Polarity.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.IN0Polarity.FormattingEnabled = True
        Me.IN0Polarity.ItemHeight = 23
        Me.IN0Polarity.Items.AddRange(New Object() {"High", "Low"})
        Me.IN0Polarity.Location = New System.Drawing.Point(371, 21)
        Me.IN0Polarity.Margin = New System.Windows.Forms.Padding(2)
        Me.IN0Polarity.Name = "IN0Polarity"
        Me.IN0Polarity.Size = New System.Drawing.Size(82, 29)
        Me.IN0Polarity.Style = MetroFramework.MetroColorStyle.Red
        Me.IN0Polarity.TabIndex = 14
        Me.IN0Polarity.UseSelectable = True
        '
        'IN1
        '
        Me.IN1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.IN1.FormattingEnabled = True
        Me.IN1.ItemHeight = 23
        Me.IN1.Location = New System.Drawing.Point(186, 92)
        Me.IN1.Name = "IN1"
        Me.IN1.Size = New System.Drawing.Size(143, 29)
        Me.IN1.Style = MetroFramework.MetroColorStyle.Red
        Me.IN1.TabIndex = 1
        Me.IN1.UseSelectable = True
        '
        'IN1Polarity
        '
        Me.IN1Polarity.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.IN1Polarity.FormattingEnabled = True
        Me.IN1Polarity.ItemHeight = 23
        Me.IN1Polarity.Items.AddRange(New Object() {"High", "Low"})
        Me.IN1Polarity.Location = New System.Drawing.Point(371, 92)
        Me.IN1Polarity.Margin = New System.Windows.Forms.Padding(2)
        Me.IN1Polarity.Name = "IN1Polarity"
        Me.IN1Polarity.Size = New System.Drawing.Size(82, 29)
        Me.IN1Polarity.Style = MetroFramework.MetroColorStyle.Red
        Me.IN1Polarity.TabIndex = 15
        Me.IN1Polarity.UseSelectable = True
        '
        'OUT1
        '
        Me.OUT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OUT1.FormattingEnabled = True
        Me.OUT1.ItemHeight = 23
        Me.OUT1.Location = New System.Drawing.Point(186, 163)
        Me.OUT1.Name = "OUT1"
        Me.OUT1.Size = New System.Drawing.Size(143, 29)
        Me.OUT1.Style = MetroFramework.MetroColorStyle.Red
        Me.OUT1.TabIndex = 10
        Me.OUT1.UseSelectable = True
        '
        'OUT1CheckBox
        '
        Me.OUT1CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OUT1CheckBox.AutoSize = True
        Me.OUT1CheckBox.Location = New System.Drawing.Point(497, 171)
        Me.OUT1CheckBox.Name = "OUT1CheckBox"
        Me.OUT1CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.OUT1CheckBox.TabIndex = 35
        Me.OUT1CheckBox.UseVisualStyleBackColor = True
        '
        'OUT1Polarity
        '
        Me.OUT1Polarity.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OUT1Polarity.FormattingEnabled = True
        Me.OUT1Polarity.ItemHeight = 23
        Me.OUT1Polarity.Items.AddRange(New Object() {"High", "Low"})
        Me.OUT1Polarity.Location = New System.Drawing.Point(371, 163)
        Me.OUT1Polarity.Margin = New System.Windows.Forms.Padding(2)
        Me.OUT1Polarity.Name = "OUT1Polarity"
        Me.OUT1Polarity.Size = New System.Drawing.Size(82, 29)
        Me.OUT1Polarity.Style = MetroFramework.MetroColorStyle.Red
        Me.OUT1Polarity.TabIndex = 24
        Me.OUT1Polarity.UseSelectable = True
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label9.Location = New System.Drawing.Point(100, 96)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(31, 21)
        Me.Label9.TabIndex = 147
        Me.Label9.Text = "IN1"
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label10.Location = New System.Drawing.Point(92, 167)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(46, 21)
        Me.Label10.TabIndex = 148
        Me.Label10.Text = "OUT1"
        '
        'InOutApplyButton
        '
        Me.InOutApplyButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InOutApplyButton.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.InOutApplyButton.Appearance.Options.UseFont = True
        Me.InOutApplyButton.AppearanceHovered.BackColor = System.Drawing.Color.Gray
        Me.InOutApplyButton.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.InOutApplyButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.InOutApplyButton.AppearanceHovered.Options.UseBackColor = True
        Me.InOutApplyButton.AppearanceHovered.Options.UseBorderColor = True
        Me.InOutApplyButton.AppearanceHovered.Options.UseForeColor = True
        Me.InOutApplyButton.ImageOptions.Image = CType(resources.GetObject("InOutApplyButton.ImageOptions.Image"), System.Drawing.Image)
        Me.InOutApplyButton.Location = New System.Drawing.Point(704, 3)
        Me.InOutApplyButton.Name = "InOutApplyButton"
        Me.InOutApplyButton.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.InOutApplyButton.Size = New System.Drawing.Size(77, 26)
        Me.InOutApplyButton.TabIndex = 5
        Me.InOutApplyButton.Text = "Apply"
        Me.InOutApplyButton.ToolTip = "Refresh Parameters"
        '
        'HelpDriveConnections
        '
        Me.HelpDriveConnections.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.HelpDriveConnections.BackColor = System.Drawing.Color.White
        Me.HelpDriveConnections.BackgroundImage = Global.TelneLio.My.Resources.Resources.icons8_aiuto_96
        Me.HelpDriveConnections.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HelpDriveConnections.Location = New System.Drawing.Point(14, 2)
        Me.HelpDriveConnections.Name = "HelpDriveConnections"
        Me.HelpDriveConnections.Size = New System.Drawing.Size(25, 25)
        Me.HelpDriveConnections.TabIndex = 6
        Me.HelpDriveConnections.UseSelectable = True
        '
        'InOutWELVINIALightToolTip
        '
        Me.InOutWELVINIALightToolTip.Style = MetroFramework.MetroColorStyle.Blue
        Me.InOutWELVINIALightToolTip.StyleManager = Nothing
        Me.InOutWELVINIALightToolTip.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'InOutTimer
        '
        '
        'Input_Output_WELVINIALight
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 361)
        Me.ControlBox = False
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "Input_Output_WELVINIALight"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.AnIN1GroupBox.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.AI_SafeZero.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AI_Offset.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AI_Filter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AI_Val.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.LEDIn0Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LEDIn1Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LEDOut1Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WELVINIALightInputFunctionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents SplitContainer2 As SplitContainer
    Friend WithEvents AnIN1GroupBox As GroupBox
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents AnalogInEnableAxCheckBox As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents AI_SafeZero As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AI_Offset As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AI_Filter As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AI_Val As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label1 As Label
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents SplitContainer3 As SplitContainer
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents LEDIn0Picture As PictureBox
    Friend WithEvents LEDIn1Picture As PictureBox
    Friend WithEvents LEDOut1Picture As PictureBox
    Friend WithEvents IN1 As MetroFramework.Controls.MetroComboBox
    Friend WithEvents OUT1 As MetroFramework.Controls.MetroComboBox
    Friend WithEvents IN0Polarity As MetroFramework.Controls.MetroComboBox
    Friend WithEvents IN1Polarity As MetroFramework.Controls.MetroComboBox
    Friend WithEvents OUT1Polarity As MetroFramework.Controls.MetroComboBox
    Friend WithEvents OUT1CheckBox As CheckBox
    Friend WithEvents HelpDriveConnections As MetroFramework.Controls.MetroButton
    Friend WithEvents InOutWELVINIALightToolTip As MetroFramework.Components.MetroToolTip
    Friend WithEvents InOutTimer As Timer
    Friend WithEvents WELVINIALightInputFunctionBindingSource As BindingSource
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents IN0 As MetroFramework.Controls.MetroComboBox
    Friend WithEvents InOutApplyButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents A_OffsetButton As DevExpress.XtraEditors.SimpleButton
End Class
