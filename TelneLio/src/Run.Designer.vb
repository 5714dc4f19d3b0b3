Partial Class Run
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.ControlModeGroupBox = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.ModeOfOperationsMetroComboBox = New System.Windows.Forms.ComboBox()
        Me.AxisStatusLabel = New System.Windows.Forms.Label()
        Me.MetroLabel2 = New System.Windows.Forms.Label()
        Me.MoOp_Display = New System.Windows.Forms.Label()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.AxStatusPictureBox = New System.Windows.Forms.PictureBox()
        Me.FaultsStatusLabel = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.BeginTile = New DevExpress.XtraEditors.SimpleButton()
        Me.DisableTile = New DevExpress.XtraEditors.SimpleButton()
        Me.FaultResetTile = New DevExpress.XtraEditors.SimpleButton()
        Me.EnableTile = New DevExpress.XtraEditors.SimpleButton()
        Me.HaltTile = New DevExpress.XtraEditors.SimpleButton()
        Me.GaugeControl1 = New DevExpress.XtraGauges.Win.GaugeControl()
        Me.circularGauge1 = New DevExpress.XtraGauges.Win.Gauges.Circular.CircularGauge()
        Me.POSLabelComponent = New DevExpress.XtraGauges.Win.Base.LabelComponent()
        Me.ArcScaleRangeBarComponent1 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleRangeBarComponent()
        Me.POSArcScaleComponent = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent()
        Me.SetPointGroupBox = New System.Windows.Forms.GroupBox()
        Me.SetPointTableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ProfilerCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PositionTargetNumericUpDown = New DevExpress.XtraEditors.TextEdit()
        Me.MaxSpeedNumericUpDown = New DevExpress.XtraEditors.TextEdit()
        Me.SpeedSetPointNumericUpDown = New DevExpress.XtraEditors.TextEdit()
        Me.DecelerationNumericUpDown = New DevExpress.XtraEditors.TextEdit()
        Me.AccelerationNumericUpDown = New DevExpress.XtraEditors.TextEdit()
        Me.CurrentSetPointNumericUpDown = New DevExpress.XtraEditors.TextEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.StopDecelerationNumericUpDown = New DevExpress.XtraEditors.TextEdit()
        Me.AbsRelCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LiveValGroupBox = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.MotorTempNumericUpDown = New System.Windows.Forms.Label()
        Me.HallSignalStatus = New System.Windows.Forms.Label()
        Me.ActualCurrIQNumericUpDown = New System.Windows.Forms.Label()
        Me.ActualSpeedNumericUpDown = New System.Windows.Forms.Label()
        Me.ActualPosNumericUpDown = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.I2TMetroProgressBar = New MetroFramework.Controls.MetroProgressBar()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.JogGroupBox = New System.Windows.Forms.GroupBox()
        Me.JogTableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.MetroLabel1 = New MetroFramework.Controls.MetroLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.JogNumericUpDown = New DevExpress.XtraEditors.TextEdit()
        Me.NegativeJogTile = New DevExpress.XtraEditors.SimpleButton()
        Me.PositiveJogTile = New DevExpress.XtraEditors.SimpleButton()
        Me.EnJogCheckBox = New System.Windows.Forms.CheckBox()
        Me.RunTimer = New System.Windows.Forms.Timer(Me.components)
        Me.cGauge1 = New DevExpress.XtraGauges.Win.Gauges.Circular.CircularGauge()
        Me.ArcScaleComponent1 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent()
        Me.ArcScaleComponent2 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent()
        Me.ArcScaleBackgroundLayerComponent1 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleBackgroundLayerComponent()
        Me.ArcScaleNeedleComponent1 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleNeedleComponent()
        Me.Run_ToolTip = New MetroFramework.Components.MetroToolTip()
        Me.Gauge_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.BehaviorManager1 = New DevExpress.Utils.Behaviors.BehaviorManager(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        Me.ControlModeGroupBox.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        CType(Me.AxStatusPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.circularGauge1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POSLabelComponent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleRangeBarComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POSArcScaleComponent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SetPointGroupBox.SuspendLayout()
        Me.SetPointTableLayoutPanel.SuspendLayout()
        CType(Me.PositionTargetNumericUpDown.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaxSpeedNumericUpDown.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpeedSetPointNumericUpDown.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DecelerationNumericUpDown.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccelerationNumericUpDown.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrentSetPointNumericUpDown.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StopDecelerationNumericUpDown.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LiveValGroupBox.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.JogGroupBox.SuspendLayout()
        Me.JogTableLayoutPanel.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JogNumericUpDown.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cGauge1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleComponent2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleNeedleComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.58673!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 39.41327!))
        Me.TableLayoutPanel1.Controls.Add(Me.ControlModeGroupBox, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.SetPointGroupBox, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LiveValGroupBox, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.JogGroupBox, 1, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 63.80208!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 36.19792!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(784, 384)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'ControlModeGroupBox
        '
        Me.ControlModeGroupBox.Controls.Add(Me.TableLayoutPanel6)
        Me.ControlModeGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ControlModeGroupBox.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.ControlModeGroupBox.Location = New System.Drawing.Point(2, 2)
        Me.ControlModeGroupBox.Margin = New System.Windows.Forms.Padding(2)
        Me.ControlModeGroupBox.Name = "ControlModeGroupBox"
        Me.ControlModeGroupBox.Padding = New System.Windows.Forms.Padding(2)
        Me.ControlModeGroupBox.Size = New System.Drawing.Size(470, 240)
        Me.ControlModeGroupBox.TabIndex = 0
        Me.ControlModeGroupBox.TabStop = False
        Me.ControlModeGroupBox.Text = "Control Mode"
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 1
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.TableLayoutPanel3, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.SplitContainer1, 0, 1)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(2, 20)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 2
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 41.09589!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 58.90411!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(466, 218)
        Me.TableLayoutPanel6.TabIndex = 10
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 45.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Label15, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.StatusLabel, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.ModeOfOperationsMetroComboBox, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.AxisStatusLabel, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.MetroLabel2, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.MoOp_Display, 1, 2)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 3
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(460, 83)
        Me.TableLayoutPanel3.TabIndex = 2
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Segoe UI Light", 9.25!)
        Me.Label15.Location = New System.Drawing.Point(85, 8)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(120, 17)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "Mode Of Operation:"
        '
        'StatusLabel
        '
        Me.StatusLabel.AutoSize = True
        Me.StatusLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatusLabel.Location = New System.Drawing.Point(210, 33)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(178, 24)
        Me.StatusLabel.TabIndex = 9
        Me.StatusLabel.Text = "Servo is running"
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ModeOfOperationsMetroComboBox
        '
        Me.ModeOfOperationsMetroComboBox.Dock = System.Windows.Forms.DockStyle.Right
        Me.ModeOfOperationsMetroComboBox.FormattingEnabled = True
        Me.ModeOfOperationsMetroComboBox.Location = New System.Drawing.Point(267, 3)
        Me.ModeOfOperationsMetroComboBox.Name = "ModeOfOperationsMetroComboBox"
        Me.ModeOfOperationsMetroComboBox.Size = New System.Drawing.Size(121, 25)
        Me.ModeOfOperationsMetroComboBox.TabIndex = 10
        '
        'AxisStatusLabel
        '
        Me.AxisStatusLabel.AutoSize = True
        Me.AxisStatusLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AxisStatusLabel.Location = New System.Drawing.Point(3, 33)
        Me.AxisStatusLabel.Name = "AxisStatusLabel"
        Me.AxisStatusLabel.Size = New System.Drawing.Size(201, 24)
        Me.AxisStatusLabel.TabIndex = 11
        Me.AxisStatusLabel.Text = "Status:"
        Me.AxisStatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MetroLabel2
        '
        Me.MetroLabel2.AutoSize = True
        Me.MetroLabel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MetroLabel2.Location = New System.Drawing.Point(3, 57)
        Me.MetroLabel2.Name = "MetroLabel2"
        Me.MetroLabel2.Size = New System.Drawing.Size(201, 26)
        Me.MetroLabel2.TabIndex = 12
        Me.MetroLabel2.Text = "Mode of Operation Display:"
        Me.MetroLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MoOp_Display
        '
        Me.MoOp_Display.AutoSize = True
        Me.MoOp_Display.Dock = System.Windows.Forms.DockStyle.Right
        Me.MoOp_Display.Location = New System.Drawing.Point(373, 57)
        Me.MoOp_Display.Name = "MoOp_Display"
        Me.MoOp_Display.Size = New System.Drawing.Size(15, 26)
        Me.MoOp_Display.TabIndex = 2
        Me.MoOp_Display.Text = "-"
        Me.MoOp_Display.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 92)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.TableLayoutPanel4)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.GaugeControl1)
        Me.SplitContainer1.Size = New System.Drawing.Size(460, 123)
        Me.SplitContainer1.SplitterDistance = 317
        Me.SplitContainer1.TabIndex = 3
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.GroupBox1, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.GroupBox2, 0, 1)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 2
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 45.37815!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 54.62185!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(317, 123)
        Me.TableLayoutPanel4.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel7)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(311, 49)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Fault Register:"
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 2
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.AxStatusPictureBox, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.FaultsStatusLabel, 1, 0)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(3, 21)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 1
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(305, 25)
        Me.TableLayoutPanel7.TabIndex = 0
        '
        'AxStatusPictureBox
        '
        Me.AxStatusPictureBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AxStatusPictureBox.Image = My.Resources.Resources.icons8_riproduci
        Me.AxStatusPictureBox.Location = New System.Drawing.Point(31, 3)
        Me.AxStatusPictureBox.Name = "AxStatusPictureBox"
        Me.AxStatusPictureBox.Size = New System.Drawing.Size(28, 19)
        Me.AxStatusPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.AxStatusPictureBox.TabIndex = 6
        Me.AxStatusPictureBox.TabStop = False
        '
        'FaultsStatusLabel
        '
        Me.FaultsStatusLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FaultsStatusLabel.AutoSize = True
        Me.FaultsStatusLabel.Location = New System.Drawing.Point(190, 3)
        Me.FaultsStatusLabel.Name = "FaultsStatusLabel"
        Me.FaultsStatusLabel.Size = New System.Drawing.Size(15, 19)
        Me.FaultsStatusLabel.TabIndex = 7
        Me.FaultsStatusLabel.Text = "-"
        Me.FaultsStatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.AutoSize = True
        Me.GroupBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox2.Controls.Add(Me.TableLayoutPanel2)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 58)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(311, 62)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Motion Controls"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 5
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.BeginTile, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.DisableTile, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.FaultResetTile, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.EnableTile, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.HaltTile, 4, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 21)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 38.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(305, 38)
        Me.TableLayoutPanel2.TabIndex = 2
        '
        'BeginTile
        '
        Me.BeginTile.Appearance.BackColor = System.Drawing.Color.Brown
        Me.BeginTile.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BeginTile.Appearance.Options.UseBackColor = True
        Me.BeginTile.Appearance.Options.UseFont = True
        Me.BeginTile.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BeginTile.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.BottomCenter
        Me.BeginTile.Location = New System.Drawing.Point(64, 3)
        Me.BeginTile.Name = "BeginTile"
        Me.BeginTile.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.BeginTile.Size = New System.Drawing.Size(55, 32)
        Me.BeginTile.TabIndex = 7
        Me.BeginTile.Text = "Begin"
        Me.Run_ToolTip.SetToolTip(Me.BeginTile, "Begin")
        '
        'DisableTile
        '
        Me.DisableTile.Appearance.BackColor = System.Drawing.Color.Brown
        Me.DisableTile.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisableTile.Appearance.Options.UseBackColor = True
        Me.DisableTile.Appearance.Options.UseFont = True
        Me.DisableTile.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DisableTile.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.DisableTile.Location = New System.Drawing.Point(125, 3)
        Me.DisableTile.Name = "DisableTile"
        Me.DisableTile.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.DisableTile.Size = New System.Drawing.Size(55, 32)
        Me.DisableTile.TabIndex = 8
        Me.DisableTile.Text = "Disable"
        Me.Run_ToolTip.SetToolTip(Me.DisableTile, "Disable")
        '
        'FaultResetTile
        '
        Me.FaultResetTile.Appearance.BackColor = System.Drawing.Color.Brown
        Me.FaultResetTile.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaultResetTile.Appearance.Options.UseBackColor = True
        Me.FaultResetTile.Appearance.Options.UseFont = True
        Me.FaultResetTile.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FaultResetTile.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.FaultResetTile.Location = New System.Drawing.Point(186, 3)
        Me.FaultResetTile.Name = "FaultResetTile"
        Me.FaultResetTile.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.FaultResetTile.Size = New System.Drawing.Size(55, 32)
        Me.FaultResetTile.TabIndex = 9
        Me.FaultResetTile.Text = "Fault Reset"
        Me.Run_ToolTip.SetToolTip(Me.FaultResetTile, "Fault Reset")
        '
        'EnableTile
        '
        Me.EnableTile.Appearance.BackColor = System.Drawing.Color.Brown
        Me.EnableTile.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnableTile.Appearance.ForeColor = System.Drawing.Color.Black
        Me.EnableTile.Appearance.Options.UseBackColor = True
        Me.EnableTile.Appearance.Options.UseFont = True
        Me.EnableTile.Appearance.Options.UseForeColor = True
        Me.EnableTile.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EnableTile.AppearanceHovered.ForeColor = System.Drawing.Color.Black
        Me.EnableTile.AppearanceHovered.Options.UseBackColor = True
        Me.EnableTile.AppearanceHovered.Options.UseForeColor = True
        Me.EnableTile.AppearancePressed.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EnableTile.AppearancePressed.Options.UseBackColor = True
        Me.EnableTile.AutoSize = True
        Me.EnableTile.AutoWidthInLayoutControl = True
        Me.EnableTile.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EnableTile.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.BottomCenter
        Me.EnableTile.Location = New System.Drawing.Point(3, 3)
        Me.EnableTile.Name = "EnableTile"
        Me.EnableTile.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.EnableTile.Size = New System.Drawing.Size(55, 32)
        Me.EnableTile.TabIndex = 10
        Me.EnableTile.Text = "Enable"
        Me.Run_ToolTip.SetToolTip(Me.EnableTile, "Enable")
        '
        'HaltTile
        '
        Me.HaltTile.Appearance.BackColor = System.Drawing.Color.Brown
        Me.HaltTile.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HaltTile.Appearance.Options.UseBackColor = True
        Me.HaltTile.Appearance.Options.UseFont = True
        Me.HaltTile.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HaltTile.Location = New System.Drawing.Point(247, 3)
        Me.HaltTile.Name = "HaltTile"
        Me.HaltTile.Size = New System.Drawing.Size(55, 32)
        Me.HaltTile.TabIndex = 11
        Me.HaltTile.Text = "Halt"
        Me.Run_ToolTip.SetToolTip(Me.HaltTile, "Halt")
        '
        'GaugeControl1
        '
        Me.GaugeControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GaugeControl1.ColorScheme.TargetElements = DevExpress.XtraGauges.Core.Base.TargetElement.Scale
        Me.GaugeControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GaugeControl1.Gauges.AddRange(New DevExpress.XtraGauges.Base.IGauge() {Me.circularGauge1})
        Me.GaugeControl1.Location = New System.Drawing.Point(0, 0)
        Me.GaugeControl1.Name = "GaugeControl1"
        Me.GaugeControl1.Size = New System.Drawing.Size(139, 123)
        Me.GaugeControl1.TabIndex = 0
        Me.Run_ToolTip.SetToolTip(Me.GaugeControl1, "Motor Mechanical Position")
        '
        'circularGauge1
        '
        Me.circularGauge1.Bounds = New System.Drawing.Rectangle(6, 6, 127, 111)
        Me.circularGauge1.Labels.AddRange(New DevExpress.XtraGauges.Win.Base.LabelComponent() {Me.POSLabelComponent})
        Me.circularGauge1.Name = "circularGauge1"
        Me.circularGauge1.RangeBars.AddRange(New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleRangeBarComponent() {Me.ArcScaleRangeBarComponent1})
        Me.circularGauge1.Scales.AddRange(New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent() {Me.POSArcScaleComponent})
        '
        'POSLabelComponent
        '
        Me.POSLabelComponent.AppearanceText.DXFont = New DevExpress.Drawing.DXFont("Segoe UI Light", 27.75!, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        Me.POSLabelComponent.Name = "circularGauge1_Label1"
        Me.POSLabelComponent.Shader = New DevExpress.XtraGauges.Core.Drawing.StyleShader("Colors[Style1:#C00000;Style2:Maroon]")
        Me.POSLabelComponent.Size = New System.Drawing.SizeF(140.0!, 60.0!)
        Me.POSLabelComponent.Text = "0"
        Me.POSLabelComponent.ZOrder = -1001
        '
        'ArcScaleRangeBarComponent1
        '
        Me.ArcScaleRangeBarComponent1.ArcScale = Me.POSArcScaleComponent
        Me.ArcScaleRangeBarComponent1.Name = "circularGauge1_RangeBar2"
        Me.ArcScaleRangeBarComponent1.RoundedCaps = True
        Me.ArcScaleRangeBarComponent1.Shader = New DevExpress.XtraGauges.Core.Drawing.StyleShader("Colors[Style1:#C00000;Style2:Maroon]")
        Me.ArcScaleRangeBarComponent1.ShowBackground = True
        Me.ArcScaleRangeBarComponent1.StartOffset = 80.0!
        Me.ArcScaleRangeBarComponent1.ZOrder = -10
        '
        'POSArcScaleComponent
        '
        Me.POSArcScaleComponent.AppearanceMajorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.POSArcScaleComponent.AppearanceMajorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.POSArcScaleComponent.AppearanceMinorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.POSArcScaleComponent.AppearanceMinorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.POSArcScaleComponent.AppearanceTickmarkText.DXFont = New DevExpress.Drawing.DXFont("Tahoma", 8.5!)
        Me.POSArcScaleComponent.AppearanceTickmarkText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#484E5A")
        Me.POSArcScaleComponent.Center = New DevExpress.XtraGauges.Core.Base.PointF2D(125.0!, 125.0!)
        Me.POSArcScaleComponent.EndAngle = 100.0!
        Me.POSArcScaleComponent.MajorTickCount = 0
        Me.POSArcScaleComponent.MajorTickmark.FormatString = "{0:F0}"
        Me.POSArcScaleComponent.MajorTickmark.ShapeOffset = -14.0!
        Me.POSArcScaleComponent.MajorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.Style8
        Me.POSArcScaleComponent.MajorTickmark.TextOrientation = DevExpress.XtraGauges.Core.Model.LabelOrientation.TopInside
        Me.POSArcScaleComponent.MaxValue = 100.0!
        Me.POSArcScaleComponent.MinorTickCount = 0
        Me.POSArcScaleComponent.MinorTickmark.ShapeOffset = -7.0!
        Me.POSArcScaleComponent.MinorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.Style9
        Me.POSArcScaleComponent.Name = "scale1"
        Me.POSArcScaleComponent.StartAngle = -270.0!
        '
        'SetPointGroupBox
        '
        Me.SetPointGroupBox.Controls.Add(Me.SetPointTableLayoutPanel)
        Me.SetPointGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SetPointGroupBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SetPointGroupBox.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.SetPointGroupBox.Location = New System.Drawing.Point(476, 2)
        Me.SetPointGroupBox.Margin = New System.Windows.Forms.Padding(2)
        Me.SetPointGroupBox.Name = "SetPointGroupBox"
        Me.SetPointGroupBox.Padding = New System.Windows.Forms.Padding(2)
        Me.SetPointGroupBox.Size = New System.Drawing.Size(306, 240)
        Me.SetPointGroupBox.TabIndex = 1
        Me.SetPointGroupBox.TabStop = False
        Me.SetPointGroupBox.Text = "Set Point"
        '
        'SetPointTableLayoutPanel
        '
        Me.SetPointTableLayoutPanel.ColumnCount = 3
        Me.SetPointTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 45.0!))
        Me.SetPointTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.SetPointTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.SetPointTableLayoutPanel.Controls.Add(Me.Label1, 0, 0)
        Me.SetPointTableLayoutPanel.Controls.Add(Me.ProfilerCheckBox, 1, 8)
        Me.SetPointTableLayoutPanel.Controls.Add(Me.Label9, 0, 8)
        Me.SetPointTableLayoutPanel.Controls.Add(Me.Label3, 0, 2)
        Me.SetPointTableLayoutPanel.Controls.Add(Me.Label2, 0, 1)
        Me.SetPointTableLayoutPanel.Controls.Add(Me.PositionTargetNumericUpDown, 1, 5)
        Me.SetPointTableLayoutPanel.Controls.Add(Me.MaxSpeedNumericUpDown, 1, 4)
        Me.SetPointTableLayoutPanel.Controls.Add(Me.SpeedSetPointNumericUpDown, 1, 3)
        Me.SetPointTableLayoutPanel.Controls.Add(Me.DecelerationNumericUpDown, 1, 2)
        Me.SetPointTableLayoutPanel.Controls.Add(Me.AccelerationNumericUpDown, 1, 1)
        Me.SetPointTableLayoutPanel.Controls.Add(Me.CurrentSetPointNumericUpDown, 1, 0)
        Me.SetPointTableLayoutPanel.Controls.Add(Me.Label4, 0, 3)
        Me.SetPointTableLayoutPanel.Controls.Add(Me.Label6, 0, 5)
        Me.SetPointTableLayoutPanel.Controls.Add(Me.Label5, 0, 4)
        Me.SetPointTableLayoutPanel.Controls.Add(Me.Label21, 2, 1)
        Me.SetPointTableLayoutPanel.Controls.Add(Me.Label22, 2, 2)
        Me.SetPointTableLayoutPanel.Controls.Add(Me.Label23, 2, 3)
        Me.SetPointTableLayoutPanel.Controls.Add(Me.Label24, 2, 4)
        Me.SetPointTableLayoutPanel.Controls.Add(Me.Label25, 2, 5)
        Me.SetPointTableLayoutPanel.Controls.Add(Me.Label27, 2, 0)
        Me.SetPointTableLayoutPanel.Controls.Add(Me.StopDecelerationNumericUpDown, 1, 6)
        Me.SetPointTableLayoutPanel.Controls.Add(Me.AbsRelCheckBox, 1, 7)
        Me.SetPointTableLayoutPanel.Controls.Add(Me.Label26, 2, 6)
        Me.SetPointTableLayoutPanel.Controls.Add(Me.Label8, 0, 6)
        Me.SetPointTableLayoutPanel.Controls.Add(Me.Label7, 0, 7)
        Me.SetPointTableLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SetPointTableLayoutPanel.Location = New System.Drawing.Point(2, 20)
        Me.SetPointTableLayoutPanel.Name = "SetPointTableLayoutPanel"
        Me.SetPointTableLayoutPanel.RowCount = 9
        Me.SetPointTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.SetPointTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.SetPointTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.SetPointTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.SetPointTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.SetPointTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.SetPointTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.SetPointTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.SetPointTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.SetPointTableLayoutPanel.Size = New System.Drawing.Size(302, 218)
        Me.SetPointTableLayoutPanel.TabIndex = 33
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1.Location = New System.Drawing.Point(25, 2)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(108, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Current Setpoint:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ProfilerCheckBox
        '
        Me.ProfilerCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ProfilerCheckBox.AutoSize = True
        Me.ProfilerCheckBox.Font = New System.Drawing.Font("Segoe UI Light", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProfilerCheckBox.Location = New System.Drawing.Point(172, 198)
        Me.ProfilerCheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.ProfilerCheckBox.Name = "ProfilerCheckBox"
        Me.ProfilerCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.ProfilerCheckBox.TabIndex = 25
        Me.ProfilerCheckBox.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label9.Location = New System.Drawing.Point(77, 195)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 19)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "Profiler:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label3.Location = New System.Drawing.Point(48, 50)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 19)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Deceleration:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2.Location = New System.Drawing.Point(49, 26)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(84, 19)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Acceleration:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PositionTargetNumericUpDown
        '
        Me.PositionTargetNumericUpDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PositionTargetNumericUpDown.EditValue = "0"
        Me.PositionTargetNumericUpDown.Location = New System.Drawing.Point(138, 123)
        Me.PositionTargetNumericUpDown.Name = "PositionTargetNumericUpDown"
        Me.PositionTargetNumericUpDown.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.PositionTargetNumericUpDown.Properties.Appearance.Options.UseFont = True
        Me.PositionTargetNumericUpDown.Properties.Appearance.Options.UseTextOptions = True
        Me.PositionTargetNumericUpDown.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PositionTargetNumericUpDown.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PositionTargetNumericUpDown.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.PositionTargetNumericUpDown.Properties.MaskSettings.Set("mask", "d")
        Me.PositionTargetNumericUpDown.Properties.MaskSettings.Set("valueType", GetType(Integer))
        Me.PositionTargetNumericUpDown.Size = New System.Drawing.Size(84, 24)
        Me.PositionTargetNumericUpDown.TabIndex = 15
        '
        'MaxSpeedNumericUpDown
        '
        Me.MaxSpeedNumericUpDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MaxSpeedNumericUpDown.EditValue = "0"
        Me.MaxSpeedNumericUpDown.Location = New System.Drawing.Point(138, 99)
        Me.MaxSpeedNumericUpDown.Name = "MaxSpeedNumericUpDown"
        Me.MaxSpeedNumericUpDown.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.MaxSpeedNumericUpDown.Properties.Appearance.Options.UseFont = True
        Me.MaxSpeedNumericUpDown.Properties.Appearance.Options.UseTextOptions = True
        Me.MaxSpeedNumericUpDown.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.MaxSpeedNumericUpDown.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.MaxSpeedNumericUpDown.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.MaxSpeedNumericUpDown.Properties.MaskSettings.Set("mask", "d")
        Me.MaxSpeedNumericUpDown.Properties.MaskSettings.Set("valueType", GetType(Integer))
        Me.MaxSpeedNumericUpDown.Size = New System.Drawing.Size(84, 24)
        Me.MaxSpeedNumericUpDown.TabIndex = 32
        '
        'SpeedSetPointNumericUpDown
        '
        Me.SpeedSetPointNumericUpDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SpeedSetPointNumericUpDown.EditValue = "0"
        Me.SpeedSetPointNumericUpDown.Location = New System.Drawing.Point(138, 75)
        Me.SpeedSetPointNumericUpDown.Name = "SpeedSetPointNumericUpDown"
        Me.SpeedSetPointNumericUpDown.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.SpeedSetPointNumericUpDown.Properties.Appearance.Options.UseFont = True
        Me.SpeedSetPointNumericUpDown.Properties.Appearance.Options.UseTextOptions = True
        Me.SpeedSetPointNumericUpDown.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.SpeedSetPointNumericUpDown.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SpeedSetPointNumericUpDown.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.SpeedSetPointNumericUpDown.Properties.MaskSettings.Set("mask", "d")
        Me.SpeedSetPointNumericUpDown.Properties.MaskSettings.Set("valueType", GetType(Integer))
        Me.SpeedSetPointNumericUpDown.Size = New System.Drawing.Size(84, 24)
        Me.SpeedSetPointNumericUpDown.TabIndex = 13
        '
        'DecelerationNumericUpDown
        '
        Me.DecelerationNumericUpDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DecelerationNumericUpDown.EditValue = "0"
        Me.DecelerationNumericUpDown.Location = New System.Drawing.Point(138, 51)
        Me.DecelerationNumericUpDown.Name = "DecelerationNumericUpDown"
        Me.DecelerationNumericUpDown.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.DecelerationNumericUpDown.Properties.Appearance.Options.UseFont = True
        Me.DecelerationNumericUpDown.Properties.Appearance.Options.UseTextOptions = True
        Me.DecelerationNumericUpDown.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DecelerationNumericUpDown.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.DecelerationNumericUpDown.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.DecelerationNumericUpDown.Properties.MaskSettings.Set("mask", "d")
        Me.DecelerationNumericUpDown.Properties.MaskSettings.Set("valueType", GetType(Integer))
        Me.DecelerationNumericUpDown.Size = New System.Drawing.Size(84, 24)
        Me.DecelerationNumericUpDown.TabIndex = 28
        '
        'AccelerationNumericUpDown
        '
        Me.AccelerationNumericUpDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AccelerationNumericUpDown.EditValue = "0"
        Me.AccelerationNumericUpDown.Location = New System.Drawing.Point(138, 27)
        Me.AccelerationNumericUpDown.Name = "AccelerationNumericUpDown"
        Me.AccelerationNumericUpDown.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.AccelerationNumericUpDown.Properties.Appearance.Options.UseFont = True
        Me.AccelerationNumericUpDown.Properties.Appearance.Options.UseTextOptions = True
        Me.AccelerationNumericUpDown.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.AccelerationNumericUpDown.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.AccelerationNumericUpDown.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.AccelerationNumericUpDown.Properties.MaskSettings.Set("mask", "d")
        Me.AccelerationNumericUpDown.Properties.MaskSettings.Set("valueType", GetType(Integer))
        Me.AccelerationNumericUpDown.Size = New System.Drawing.Size(84, 24)
        Me.AccelerationNumericUpDown.TabIndex = 26
        '
        'CurrentSetPointNumericUpDown
        '
        Me.CurrentSetPointNumericUpDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CurrentSetPointNumericUpDown.EditValue = "0,000"
        Me.CurrentSetPointNumericUpDown.Location = New System.Drawing.Point(138, 3)
        Me.CurrentSetPointNumericUpDown.Name = "CurrentSetPointNumericUpDown"
        Me.CurrentSetPointNumericUpDown.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.CurrentSetPointNumericUpDown.Properties.Appearance.Options.UseFont = True
        Me.CurrentSetPointNumericUpDown.Properties.Appearance.Options.UseTextOptions = True
        Me.CurrentSetPointNumericUpDown.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.CurrentSetPointNumericUpDown.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CurrentSetPointNumericUpDown.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.CurrentSetPointNumericUpDown.Properties.MaskSettings.Set("mask", "f3")
        Me.CurrentSetPointNumericUpDown.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.CurrentSetPointNumericUpDown.Size = New System.Drawing.Size(84, 24)
        Me.CurrentSetPointNumericUpDown.TabIndex = 12
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(32, 74)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(101, 19)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Speed Setpoint:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label6.Location = New System.Drawing.Point(36, 122)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(97, 19)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Position Target:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label5.Location = New System.Drawing.Point(42, 98)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(91, 19)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Profile Speed:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.Label21.Location = New System.Drawing.Point(228, 26)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(62, 19)
        Me.Label21.TabIndex = 54
        Me.Label21.Text = "User Unit"
        Me.Run_ToolTip.SetToolTip(Me.Label21, "Go to Conversion Factor Tab to change the unit")
        '
        'Label22
        '
        Me.Label22.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.Label22.Location = New System.Drawing.Point(228, 50)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(62, 19)
        Me.Label22.TabIndex = 55
        Me.Label22.Text = "User Unit"
        Me.Run_ToolTip.SetToolTip(Me.Label22, "Go to Conversion Factor Tab to change the unit")
        '
        'Label23
        '
        Me.Label23.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.Label23.Location = New System.Drawing.Point(228, 74)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(62, 19)
        Me.Label23.TabIndex = 56
        Me.Label23.Text = "User Unit"
        Me.Run_ToolTip.SetToolTip(Me.Label23, "Go to Conversion Factor Tab to change the unit")
        '
        'Label24
        '
        Me.Label24.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.Label24.Location = New System.Drawing.Point(228, 98)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(62, 19)
        Me.Label24.TabIndex = 57
        Me.Label24.Text = "User Unit"
        Me.Run_ToolTip.SetToolTip(Me.Label24, "Go to Conversion Factor Tab to change the unit")
        '
        'Label25
        '
        Me.Label25.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.Label25.Location = New System.Drawing.Point(228, 122)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(62, 19)
        Me.Label25.TabIndex = 58
        Me.Label25.Text = "User Unit"
        Me.Run_ToolTip.SetToolTip(Me.Label25, "Go to Conversion Factor Tab to change the unit")
        '
        'Label27
        '
        Me.Label27.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.Label27.Location = New System.Drawing.Point(228, 2)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(18, 19)
        Me.Label27.TabIndex = 60
        Me.Label27.Text = "A"
        '
        'StopDecelerationNumericUpDown
        '
        Me.StopDecelerationNumericUpDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StopDecelerationNumericUpDown.EditValue = "0"
        Me.StopDecelerationNumericUpDown.Location = New System.Drawing.Point(138, 147)
        Me.StopDecelerationNumericUpDown.Name = "StopDecelerationNumericUpDown"
        Me.StopDecelerationNumericUpDown.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.StopDecelerationNumericUpDown.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.StopDecelerationNumericUpDown.Properties.Appearance.Options.UseBackColor = True
        Me.StopDecelerationNumericUpDown.Properties.Appearance.Options.UseFont = True
        Me.StopDecelerationNumericUpDown.Properties.Appearance.Options.UseTextOptions = True
        Me.StopDecelerationNumericUpDown.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.StopDecelerationNumericUpDown.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.StopDecelerationNumericUpDown.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.StopDecelerationNumericUpDown.Properties.MaskSettings.Set("mask", "d")
        Me.StopDecelerationNumericUpDown.Properties.MaskSettings.Set("valueType", GetType(Integer))
        Me.StopDecelerationNumericUpDown.Size = New System.Drawing.Size(84, 24)
        Me.StopDecelerationNumericUpDown.TabIndex = 30
        '
        'AbsRelCheckBox
        '
        Me.AbsRelCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AbsRelCheckBox.AutoSize = True
        Me.AbsRelCheckBox.Font = New System.Drawing.Font("Segoe UI Light", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AbsRelCheckBox.Location = New System.Drawing.Point(172, 173)
        Me.AbsRelCheckBox.Margin = New System.Windows.Forms.Padding(2)
        Me.AbsRelCheckBox.Name = "AbsRelCheckBox"
        Me.AbsRelCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.AbsRelCheckBox.TabIndex = 11
        Me.Run_ToolTip.SetToolTip(Me.AbsRelCheckBox, "Check to enable absolute position")
        Me.AbsRelCheckBox.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.Label26.Location = New System.Drawing.Point(228, 146)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(62, 19)
        Me.Label26.TabIndex = 59
        Me.Label26.Text = "User Unit"
        Me.Run_ToolTip.SetToolTip(Me.Label26, "Go to Conversion Factor Tab to change the unit")
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label8.Location = New System.Drawing.Point(17, 146)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(116, 19)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Stop Deceleration:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label7.Location = New System.Drawing.Point(20, 170)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(113, 19)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Absolute/Relative:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Run_ToolTip.SetToolTip(Me.Label7, "Absolute or Relative Position")
        '
        'LiveValGroupBox
        '
        Me.LiveValGroupBox.Controls.Add(Me.TableLayoutPanel8)
        Me.LiveValGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LiveValGroupBox.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.LiveValGroupBox.Location = New System.Drawing.Point(2, 246)
        Me.LiveValGroupBox.Margin = New System.Windows.Forms.Padding(2)
        Me.LiveValGroupBox.Name = "LiveValGroupBox"
        Me.LiveValGroupBox.Padding = New System.Windows.Forms.Padding(2)
        Me.LiveValGroupBox.Size = New System.Drawing.Size(470, 136)
        Me.LiveValGroupBox.TabIndex = 2
        Me.LiveValGroupBox.TabStop = False
        Me.LiveValGroupBox.Text = "Live Values"
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.AutoScroll = True
        Me.TableLayoutPanel8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel8.ColumnCount = 3
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.MotorTempNumericUpDown, 1, 4)
        Me.TableLayoutPanel8.Controls.Add(Me.HallSignalStatus, 1, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.ActualCurrIQNumericUpDown, 1, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.ActualSpeedNumericUpDown, 1, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.ActualPosNumericUpDown, 1, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Label18, 2, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.Label17, 2, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.Label10, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Label11, 0, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.Label12, 0, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.Label16, 2, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Label14, 0, 5)
        Me.TableLayoutPanel8.Controls.Add(Me.I2TMetroProgressBar, 1, 5)
        Me.TableLayoutPanel8.Controls.Add(Me.Label20, 2, 5)
        Me.TableLayoutPanel8.Controls.Add(Me.Label13, 0, 4)
        Me.TableLayoutPanel8.Controls.Add(Me.Label19, 2, 4)
        Me.TableLayoutPanel8.Controls.Add(Me.Label28, 0, 3)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(2, 20)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 6
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(466, 114)
        Me.TableLayoutPanel8.TabIndex = 1
        '
        'MotorTempNumericUpDown
        '
        Me.MotorTempNumericUpDown.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MotorTempNumericUpDown.AutoSize = True
        Me.MotorTempNumericUpDown.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.MotorTempNumericUpDown.Location = New System.Drawing.Point(284, 72)
        Me.MotorTempNumericUpDown.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MotorTempNumericUpDown.Name = "MotorTempNumericUpDown"
        Me.MotorTempNumericUpDown.Size = New System.Drawing.Size(16, 18)
        Me.MotorTempNumericUpDown.TabIndex = 52
        Me.MotorTempNumericUpDown.Text = "0"
        Me.MotorTempNumericUpDown.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HallSignalStatus
        '
        Me.HallSignalStatus.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.HallSignalStatus.AutoSize = True
        Me.HallSignalStatus.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.HallSignalStatus.Location = New System.Drawing.Point(284, 54)
        Me.HallSignalStatus.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.HallSignalStatus.Name = "HallSignalStatus"
        Me.HallSignalStatus.Size = New System.Drawing.Size(16, 18)
        Me.HallSignalStatus.TabIndex = 4
        Me.HallSignalStatus.Text = "0"
        Me.HallSignalStatus.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ActualCurrIQNumericUpDown
        '
        Me.ActualCurrIQNumericUpDown.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.ActualCurrIQNumericUpDown.AutoSize = True
        Me.ActualCurrIQNumericUpDown.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.ActualCurrIQNumericUpDown.Location = New System.Drawing.Point(260, 36)
        Me.ActualCurrIQNumericUpDown.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ActualCurrIQNumericUpDown.Name = "ActualCurrIQNumericUpDown"
        Me.ActualCurrIQNumericUpDown.Size = New System.Drawing.Size(40, 18)
        Me.ActualCurrIQNumericUpDown.TabIndex = 6
        Me.ActualCurrIQNumericUpDown.Text = "0,000"
        Me.ActualCurrIQNumericUpDown.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ActualSpeedNumericUpDown
        '
        Me.ActualSpeedNumericUpDown.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.ActualSpeedNumericUpDown.AutoSize = True
        Me.ActualSpeedNumericUpDown.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.ActualSpeedNumericUpDown.Location = New System.Drawing.Point(284, 18)
        Me.ActualSpeedNumericUpDown.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ActualSpeedNumericUpDown.Name = "ActualSpeedNumericUpDown"
        Me.ActualSpeedNumericUpDown.Size = New System.Drawing.Size(16, 18)
        Me.ActualSpeedNumericUpDown.TabIndex = 51
        Me.ActualSpeedNumericUpDown.Text = "0"
        Me.ActualSpeedNumericUpDown.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ActualPosNumericUpDown
        '
        Me.ActualPosNumericUpDown.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.ActualPosNumericUpDown.AutoSize = True
        Me.ActualPosNumericUpDown.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.ActualPosNumericUpDown.Location = New System.Drawing.Point(284, 0)
        Me.ActualPosNumericUpDown.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ActualPosNumericUpDown.Name = "ActualPosNumericUpDown"
        Me.ActualPosNumericUpDown.Size = New System.Drawing.Size(16, 18)
        Me.ActualPosNumericUpDown.TabIndex = 49
        Me.ActualPosNumericUpDown.Text = "0"
        Me.ActualPosNumericUpDown.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.Label18.Location = New System.Drawing.Point(305, 36)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(18, 18)
        Me.Label18.TabIndex = 55
        Me.Label18.Text = "A"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.Label17.Location = New System.Drawing.Point(305, 18)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(62, 18)
        Me.Label17.TabIndex = 54
        Me.Label17.Text = "User Unit"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Run_ToolTip.SetToolTip(Me.Label17, "Go to Conversion Factor Tab to change the unit")
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.Label10.Location = New System.Drawing.Point(2, 0)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(182, 18)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Actual Position:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.Label11.Location = New System.Drawing.Point(95, 18)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(89, 18)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "Actual Speed:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.Label12.Location = New System.Drawing.Point(70, 36)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(114, 18)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "Actual Current IQ:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.Label16.Location = New System.Drawing.Point(305, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(62, 18)
        Me.Label16.TabIndex = 53
        Me.Label16.Text = "User Unit"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Run_ToolTip.SetToolTip(Me.Label16, "Go to Conversion Factor Tab to change the unit")
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.Label14.Location = New System.Drawing.Point(155, 92)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(29, 19)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "I2T:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'I2TMetroProgressBar
        '
        Me.I2TMetroProgressBar.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.I2TMetroProgressBar.Location = New System.Drawing.Point(188, 94)
        Me.I2TMetroProgressBar.Margin = New System.Windows.Forms.Padding(2)
        Me.I2TMetroProgressBar.Name = "I2TMetroProgressBar"
        Me.I2TMetroProgressBar.Size = New System.Drawing.Size(112, 15)
        Me.I2TMetroProgressBar.Style = MetroFramework.MetroColorStyle.Red
        Me.I2TMetroProgressBar.TabIndex = 10
        Me.Run_ToolTip.SetToolTip(Me.I2TMetroProgressBar, "I2T State")
        '
        'Label20
        '
        Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.Label20.Location = New System.Drawing.Point(305, 92)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(20, 19)
        Me.Label20.TabIndex = 57
        Me.Label20.Text = "%"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.Label13.Location = New System.Drawing.Point(57, 72)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(127, 18)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "Motor Temperature:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.Label19.Location = New System.Drawing.Point(305, 72)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(23, 18)
        Me.Label19.TabIndex = 56
        Me.Label19.Text = "°C"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(105, 54)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(78, 18)
        Me.Label28.TabIndex = 58
        Me.Label28.Text = "Hall Signals:"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'JogGroupBox
        '
        Me.JogGroupBox.Controls.Add(Me.JogTableLayoutPanel)
        Me.JogGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.JogGroupBox.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.JogGroupBox.Location = New System.Drawing.Point(476, 246)
        Me.JogGroupBox.Margin = New System.Windows.Forms.Padding(2)
        Me.JogGroupBox.Name = "JogGroupBox"
        Me.JogGroupBox.Padding = New System.Windows.Forms.Padding(2)
        Me.JogGroupBox.Size = New System.Drawing.Size(306, 136)
        Me.JogGroupBox.TabIndex = 3
        Me.JogGroupBox.TabStop = False
        Me.JogGroupBox.Text = "Jog"
        '
        'JogTableLayoutPanel
        '
        Me.JogTableLayoutPanel.ColumnCount = 4
        Me.JogTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.79218!))
        Me.JogTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 28.93518!))
        Me.JogTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.79218!))
        Me.JogTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 39.48045!))
        Me.JogTableLayoutPanel.Controls.Add(Me.MetroLabel1, 3, 0)
        Me.JogTableLayoutPanel.Controls.Add(Me.PictureBox1, 0, 2)
        Me.JogTableLayoutPanel.Controls.Add(Me.PictureBox2, 2, 2)
        Me.JogTableLayoutPanel.Controls.Add(Me.JogNumericUpDown, 3, 1)
        Me.JogTableLayoutPanel.Controls.Add(Me.NegativeJogTile, 1, 2)
        Me.JogTableLayoutPanel.Controls.Add(Me.PositiveJogTile, 3, 2)
        Me.JogTableLayoutPanel.Controls.Add(Me.EnJogCheckBox, 1, 0)
        Me.JogTableLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.JogTableLayoutPanel.Location = New System.Drawing.Point(2, 20)
        Me.JogTableLayoutPanel.Name = "JogTableLayoutPanel"
        Me.JogTableLayoutPanel.RowCount = 3
        Me.JogTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.JogTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.JogTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.JogTableLayoutPanel.Size = New System.Drawing.Size(302, 114)
        Me.JogTableLayoutPanel.TabIndex = 14
        '
        'MetroLabel1
        '
        Me.MetroLabel1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.MetroLabel1.AutoSize = True
        Me.MetroLabel1.Location = New System.Drawing.Point(184, 4)
        Me.MetroLabel1.Name = "MetroLabel1"
        Me.MetroLabel1.Size = New System.Drawing.Size(85, 19)
        Me.MetroLabel1.TabIndex = 3
        Me.MetroLabel1.Text = "Jog Setpoint:"
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.PictureBox1.Image = My.Resources.Resources.icons8_jog_indietro_96
        Me.PictureBox1.Location = New System.Drawing.Point(14, 70)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 14
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.PictureBox2.Image = My.Resources.Resources.icons8_jog_avanti_96
        Me.PictureBox2.Location = New System.Drawing.Point(149, 70)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(29, 30)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 15
        Me.PictureBox2.TabStop = False
        '
        'JogNumericUpDown
        '
        Me.JogNumericUpDown.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.JogNumericUpDown.EditValue = "0"
        Me.JogNumericUpDown.Location = New System.Drawing.Point(184, 31)
        Me.JogNumericUpDown.Name = "JogNumericUpDown"
        Me.JogNumericUpDown.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.JogNumericUpDown.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.JogNumericUpDown.Properties.Appearance.Options.UseBackColor = True
        Me.JogNumericUpDown.Properties.Appearance.Options.UseFont = True
        Me.JogNumericUpDown.Properties.Appearance.Options.UseTextOptions = True
        Me.JogNumericUpDown.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.JogNumericUpDown.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.JogNumericUpDown.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.JogNumericUpDown.Properties.MaskSettings.Set("mask", "d")
        Me.JogNumericUpDown.Properties.MaskSettings.Set("valueType", GetType(Integer))
        Me.JogNumericUpDown.Size = New System.Drawing.Size(95, 24)
        Me.JogNumericUpDown.TabIndex = 13
        '
        'NegativeJogTile
        '
        Me.NegativeJogTile.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.NegativeJogTile.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NegativeJogTile.Appearance.ForeColor = System.Drawing.Color.White
        Me.NegativeJogTile.Appearance.Options.UseBackColor = True
        Me.NegativeJogTile.Appearance.Options.UseFont = True
        Me.NegativeJogTile.Appearance.Options.UseForeColor = True
        Me.NegativeJogTile.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.BottomCenter
        Me.NegativeJogTile.Location = New System.Drawing.Point(50, 59)
        Me.NegativeJogTile.Name = "NegativeJogTile"
        Me.NegativeJogTile.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.NegativeJogTile.Size = New System.Drawing.Size(64, 52)
        Me.NegativeJogTile.TabIndex = 0
        Me.NegativeJogTile.Text = "Jog-"
        Me.Run_ToolTip.SetToolTip(Me.NegativeJogTile, "Begin")
        '
        'PositiveJogTile
        '
        Me.PositiveJogTile.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.PositiveJogTile.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PositiveJogTile.Appearance.ForeColor = System.Drawing.Color.White
        Me.PositiveJogTile.Appearance.Options.UseBackColor = True
        Me.PositiveJogTile.Appearance.Options.UseFont = True
        Me.PositiveJogTile.Appearance.Options.UseForeColor = True
        Me.PositiveJogTile.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.BottomCenter
        Me.PositiveJogTile.Location = New System.Drawing.Point(184, 59)
        Me.PositiveJogTile.Name = "PositiveJogTile"
        Me.PositiveJogTile.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.PositiveJogTile.Size = New System.Drawing.Size(64, 52)
        Me.PositiveJogTile.TabIndex = 1
        Me.PositiveJogTile.Text = "Jog+"
        Me.Run_ToolTip.SetToolTip(Me.PositiveJogTile, "Begin")
        '
        'EnJogCheckBox
        '
        Me.EnJogCheckBox.AutoSize = True
        Me.EnJogCheckBox.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.EnJogCheckBox.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EnJogCheckBox.Location = New System.Drawing.Point(50, 3)
        Me.EnJogCheckBox.Name = "EnJogCheckBox"
        Me.EnJogCheckBox.Size = New System.Drawing.Size(81, 22)
        Me.EnJogCheckBox.TabIndex = 16
        Me.EnJogCheckBox.Text = "Enable Jog"
        Me.EnJogCheckBox.UseVisualStyleBackColor = True
        '
        'RunTimer
        '
        Me.RunTimer.Interval = 250
        '
        'cGauge1
        '
        Me.cGauge1.Bounds = New System.Drawing.Rectangle(6, 6, 248, 248)
        Me.cGauge1.Name = "cGauge1"
        '
        'ArcScaleComponent1
        '
        Me.ArcScaleComponent1.AppearanceMajorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent1.AppearanceMajorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent1.AppearanceMinorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent1.AppearanceMinorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent1.AppearanceTickmarkText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#C00000")
        Me.ArcScaleComponent1.Center = New DevExpress.XtraGauges.Core.Base.PointF2D(125.0!, 125.0!)
        Me.ArcScaleComponent1.EndAngle = 60.0!
        Me.ArcScaleComponent1.MajorTickmark.FormatString = "{0:F0}"
        Me.ArcScaleComponent1.MajorTickmark.ShapeOffset = -15.0!
        Me.ArcScaleComponent1.MajorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.Style17
        Me.ArcScaleComponent1.MajorTickmark.TextOffset = 9.0!
        Me.ArcScaleComponent1.MajorTickmark.TextOrientation = DevExpress.XtraGauges.Core.Model.LabelOrientation.TopInside
        Me.ArcScaleComponent1.MaxValue = 100.0!
        Me.ArcScaleComponent1.MinorTickCount = 4
        Me.ArcScaleComponent1.MinorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.Style18
        Me.ArcScaleComponent1.Name = "scale1"
        Me.ArcScaleComponent1.RadiusX = 105.0!
        Me.ArcScaleComponent1.RadiusY = 105.0!
        Me.ArcScaleComponent1.StartAngle = -240.0!
        Me.ArcScaleComponent1.Value = 80.0!
        '
        'ArcScaleComponent2
        '
        Me.ArcScaleComponent2.AppearanceMajorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent2.AppearanceMajorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent2.AppearanceMinorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent2.AppearanceMinorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.ArcScaleComponent2.AppearanceTickmarkText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:Black")
        Me.ArcScaleComponent2.Center = New DevExpress.XtraGauges.Core.Base.PointF2D(125.0!, 125.0!)
        Me.ArcScaleComponent2.EndAngle = 60.0!
        Me.ArcScaleComponent2.MajorTickmark.FormatString = "{0:F0}"
        Me.ArcScaleComponent2.MajorTickmark.ShapeOffset = -4.0!
        Me.ArcScaleComponent2.MajorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.Style19
        Me.ArcScaleComponent2.MajorTickmark.TextOffset = -15.0!
        Me.ArcScaleComponent2.MajorTickmark.TextOrientation = DevExpress.XtraGauges.Core.Model.LabelOrientation.TopInside
        Me.ArcScaleComponent2.MaxValue = 1000.0!
        Me.ArcScaleComponent2.MinorTickCount = 4
        Me.ArcScaleComponent2.MinorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.Style20
        Me.ArcScaleComponent2.Name = "scale2"
        Me.ArcScaleComponent2.RadiusX = 65.0!
        Me.ArcScaleComponent2.RadiusY = 65.0!
        Me.ArcScaleComponent2.StartAngle = -240.0!
        Me.ArcScaleComponent2.Value = 300.0!
        Me.ArcScaleComponent2.ZOrder = -1
        '
        'ArcScaleBackgroundLayerComponent1
        '
        Me.ArcScaleBackgroundLayerComponent1.Name = "bg"
        Me.ArcScaleBackgroundLayerComponent1.ShapeType = DevExpress.XtraGauges.Core.Model.BackgroundLayerShapeType.Style8
        Me.ArcScaleBackgroundLayerComponent1.ZOrder = 1000
        '
        'ArcScaleNeedleComponent1
        '
        Me.ArcScaleNeedleComponent1.EndOffset = -7.5!
        Me.ArcScaleNeedleComponent1.Name = "needle"
        Me.ArcScaleNeedleComponent1.ShapeType = DevExpress.XtraGauges.Core.Model.NeedleShapeType.Style11
        Me.ArcScaleNeedleComponent1.StartOffset = -5.0!
        Me.ArcScaleNeedleComponent1.ZOrder = -50
        '
        'Run_ToolTip
        '
        Me.Run_ToolTip.Style = MetroFramework.MetroColorStyle.Blue
        Me.Run_ToolTip.StyleManager = Nothing
        Me.Run_ToolTip.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'Run
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(784, 384)
        Me.ControlBox = False
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "Run"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ControlModeGroupBox.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel7.PerformLayout()
        CType(Me.AxStatusPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.circularGauge1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POSLabelComponent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleRangeBarComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POSArcScaleComponent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SetPointGroupBox.ResumeLayout(False)
        Me.SetPointTableLayoutPanel.ResumeLayout(False)
        Me.SetPointTableLayoutPanel.PerformLayout()
        CType(Me.PositionTargetNumericUpDown.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaxSpeedNumericUpDown.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpeedSetPointNumericUpDown.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DecelerationNumericUpDown.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccelerationNumericUpDown.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrentSetPointNumericUpDown.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StopDecelerationNumericUpDown.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LiveValGroupBox.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel8.PerformLayout()
        Me.JogGroupBox.ResumeLayout(False)
        Me.JogTableLayoutPanel.ResumeLayout(False)
        Me.JogTableLayoutPanel.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JogNumericUpDown.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cGauge1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleComponent2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleBackgroundLayerComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleNeedleComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
