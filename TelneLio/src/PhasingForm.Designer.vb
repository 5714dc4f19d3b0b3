<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PhasingForm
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
        Dim ArcScaleRange1 As DevExpress.XtraGauges.Core.Model.ArcScaleRange = New DevExpress.XtraGauges.Core.Model.ArcScaleRange()
        Dim ArcScaleRange2 As DevExpress.XtraGauges.Core.Model.ArcScaleRange = New DevExpress.XtraGauges.Core.Model.ArcScaleRange()
        Dim ArcScaleRange4 As DevExpress.XtraGauges.Core.Model.ArcScaleRange = New DevExpress.XtraGauges.Core.Model.ArcScaleRange()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PhasingForm))
        Me.GaugeControl1 = New DevExpress.XtraGauges.Win.GaugeControl()
        Me.circularGauge10 = New DevExpress.XtraGauges.Win.Gauges.Circular.CircularGauge()
        Me.Phasing_ArcScaleBackgroundLayerComponent = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleBackgroundLayerComponent()
        Me.Phasing_ArcScaleComponent = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent()
        Me.ArcScaleNeedleComponent1 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleNeedleComponent()
        Me.ArcScaleSpindleCapComponent1 = New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleSpindleCapComponent()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Phasing_TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.PosFeedbackPhase = New DevExpress.XtraEditors.TextEdit()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.EnableUP = New MetroFramework.Controls.MetroComboBox()
        Me.UPType = New MetroFramework.Controls.MetroComboBox()
        Me.UPAxisSel = New MetroFramework.Controls.MetroComboBox()
        Me.RefreshButton = New DevExpress.XtraEditors.SimpleButton()
        Me.Phasing_TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Actual_PosPhase = New System.Windows.Forms.Label()
        Me.Phasing_Timer = New System.Windows.Forms.Timer(Me.components)
        CType(Me.circularGauge10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Phasing_ArcScaleBackgroundLayerComponent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Phasing_ArcScaleComponent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleNeedleComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArcScaleSpindleCapComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.Phasing_TableLayoutPanel1.SuspendLayout()
        CType(Me.PosFeedbackPhase.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Phasing_TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GaugeControl1
        '
        Me.GaugeControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GaugeControl1.Gauges.AddRange(New DevExpress.XtraGauges.Base.IGauge() {Me.circularGauge10})
        Me.GaugeControl1.Location = New System.Drawing.Point(3, 3)
        Me.GaugeControl1.Name = "GaugeControl1"
        Me.GaugeControl1.Size = New System.Drawing.Size(302, 215)
        Me.GaugeControl1.TabIndex = 0
        '
        'circularGauge10
        '
        Me.circularGauge10.BackgroundLayers.AddRange(New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleBackgroundLayerComponent() {Me.Phasing_ArcScaleBackgroundLayerComponent})
        Me.circularGauge10.Bounds = New System.Drawing.Rectangle(6, 6, 290, 203)
        Me.circularGauge10.Name = "circularGauge10"
        Me.circularGauge10.Needles.AddRange(New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleNeedleComponent() {Me.ArcScaleNeedleComponent1})
        Me.circularGauge10.Scales.AddRange(New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent() {Me.Phasing_ArcScaleComponent})
        Me.circularGauge10.SpindleCaps.AddRange(New DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleSpindleCapComponent() {Me.ArcScaleSpindleCapComponent1})
        '
        'Phasing_ArcScaleBackgroundLayerComponent
        '
        Me.Phasing_ArcScaleBackgroundLayerComponent.ArcScale = Me.Phasing_ArcScaleComponent
        Me.Phasing_ArcScaleBackgroundLayerComponent.Name = "bg"
        Me.Phasing_ArcScaleBackgroundLayerComponent.ScaleCenterPos = New DevExpress.XtraGauges.Core.Base.PointF2D(0.5!, 0.512!)
        Me.Phasing_ArcScaleBackgroundLayerComponent.ShapeType = DevExpress.XtraGauges.Core.Model.BackgroundLayerShapeType.CircularFull
        Me.Phasing_ArcScaleBackgroundLayerComponent.ZOrder = 1000
        '
        'Phasing_ArcScaleComponent
        '
        Me.Phasing_ArcScaleComponent.AppearanceMajorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.Phasing_ArcScaleComponent.AppearanceMajorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.Phasing_ArcScaleComponent.AppearanceMinorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.Phasing_ArcScaleComponent.AppearanceMinorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        Me.Phasing_ArcScaleComponent.AppearanceTickmarkText.DXFont = New DevExpress.Drawing.DXFont("Tahoma", 9.0!)
        Me.Phasing_ArcScaleComponent.AppearanceTickmarkText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#484E5A")
        Me.Phasing_ArcScaleComponent.Center = New DevExpress.XtraGauges.Core.Base.PointF2D(125.0!, 125.0!)
        Me.Phasing_ArcScaleComponent.EndAngle = 450.0!
        Me.Phasing_ArcScaleComponent.MajorTickmark.FormatString = "{0:F0}"
        Me.Phasing_ArcScaleComponent.MajorTickmark.ShapeOffset = -14.0!
        Me.Phasing_ArcScaleComponent.MajorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.Rectangular_9
        Me.Phasing_ArcScaleComponent.MajorTickmark.TextOrientation = DevExpress.XtraGauges.Core.Model.LabelOrientation.ParallelInverted
        Me.Phasing_ArcScaleComponent.MaxValue = 360.0!
        Me.Phasing_ArcScaleComponent.MinorTickCount = 4
        Me.Phasing_ArcScaleComponent.MinorTickmark.ShapeOffset = -8.0!
        Me.Phasing_ArcScaleComponent.MinorTickmark.ShapeType = DevExpress.XtraGauges.Core.Model.TickmarkShapeType.Rectangular_10
        Me.Phasing_ArcScaleComponent.Name = "scale1"
        Me.Phasing_ArcScaleComponent.RadiusX = 101.0!
        Me.Phasing_ArcScaleComponent.RadiusY = 99.0!
        ArcScaleRange1.AppearanceRange.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#9EC968")
        ArcScaleRange1.EndThickness = 14.0!
        ArcScaleRange1.EndValue = 120.0!
        ArcScaleRange1.Name = "Range0"
        ArcScaleRange1.ShapeOffset = 0.0!
        ArcScaleRange1.StartThickness = 14.0!
        ArcScaleRange2.AppearanceRange.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#FED96D")
        ArcScaleRange2.EndThickness = 14.0!
        ArcScaleRange2.EndValue = 240.0!
        ArcScaleRange2.Name = "Range1"
        ArcScaleRange2.ShapeOffset = 0.0!
        ArcScaleRange2.StartThickness = 14.0!
        ArcScaleRange2.StartValue = 120.0!
        ArcScaleRange4.AppearanceRange.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#EF8C75")
        ArcScaleRange4.EndThickness = 14.0!
        ArcScaleRange4.EndValue = 360.0!
        ArcScaleRange4.Name = "Range2"
        ArcScaleRange4.ShapeOffset = 0.0!
        ArcScaleRange4.StartThickness = 14.0!
        ArcScaleRange4.StartValue = 240.0!
        Me.Phasing_ArcScaleComponent.Ranges.AddRange(New DevExpress.XtraGauges.Core.Model.IRange() {ArcScaleRange1, ArcScaleRange2, ArcScaleRange4})
        Me.Phasing_ArcScaleComponent.StartAngle = 90.0!
        Me.Phasing_ArcScaleComponent.Value = 80.0!
        '
        'ArcScaleNeedleComponent1
        '
        Me.ArcScaleNeedleComponent1.ArcScale = Me.Phasing_ArcScaleComponent
        Me.ArcScaleNeedleComponent1.EndOffset = 25.0!
        Me.ArcScaleNeedleComponent1.Name = "needle"
        Me.ArcScaleNeedleComponent1.ShapeType = DevExpress.XtraGauges.Core.Model.NeedleShapeType.CircularFull_6
        Me.ArcScaleNeedleComponent1.ZOrder = -50
        '
        'ArcScaleSpindleCapComponent1
        '
        Me.ArcScaleSpindleCapComponent1.ArcScale = Me.Phasing_ArcScaleComponent
        Me.ArcScaleSpindleCapComponent1.Name = "cGauge1_SpindleCap1"
        Me.ArcScaleSpindleCapComponent1.ShapeType = DevExpress.XtraGauges.Core.Model.SpindleCapShapeType.CircularFull_3
        Me.ArcScaleSpindleCapComponent1.Size = New System.Drawing.SizeF(25.0!, 25.0!)
        Me.ArcScaleSpindleCapComponent1.ZOrder = -100
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(20, 60)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Phasing_TableLayoutPanel1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Phasing_TableLayoutPanel2)
        Me.SplitContainer1.Size = New System.Drawing.Size(677, 261)
        Me.SplitContainer1.SplitterDistance = 365
        Me.SplitContainer1.TabIndex = 1
        '
        'Phasing_TableLayoutPanel1
        '
        Me.Phasing_TableLayoutPanel1.ColumnCount = 3
        Me.Phasing_TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 45.0!))
        Me.Phasing_TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.Phasing_TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.Phasing_TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.Phasing_TableLayoutPanel1.Controls.Add(Me.Label24, 0, 3)
        Me.Phasing_TableLayoutPanel1.Controls.Add(Me.PosFeedbackPhase, 1, 3)
        Me.Phasing_TableLayoutPanel1.Controls.Add(Me.Label11, 2, 3)
        Me.Phasing_TableLayoutPanel1.Controls.Add(Me.Label22, 0, 2)
        Me.Phasing_TableLayoutPanel1.Controls.Add(Me.Label23, 0, 1)
        Me.Phasing_TableLayoutPanel1.Controls.Add(Me.EnableUP, 1, 0)
        Me.Phasing_TableLayoutPanel1.Controls.Add(Me.UPType, 1, 2)
        Me.Phasing_TableLayoutPanel1.Controls.Add(Me.UPAxisSel, 1, 1)
        Me.Phasing_TableLayoutPanel1.Controls.Add(Me.RefreshButton, 0, 4)
        Me.Phasing_TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Phasing_TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.Phasing_TableLayoutPanel1.Name = "Phasing_TableLayoutPanel1"
        Me.Phasing_TableLayoutPanel1.RowCount = 5
        Me.Phasing_TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 22.22222!))
        Me.Phasing_TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 22.22222!))
        Me.Phasing_TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 22.22222!))
        Me.Phasing_TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 22.22222!))
        Me.Phasing_TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.Phasing_TableLayoutPanel1.Size = New System.Drawing.Size(365, 261)
        Me.Phasing_TableLayoutPanel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1.Location = New System.Drawing.Point(3, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(158, 21)
        Me.Label1.TabIndex = 154
        Me.Label1.Text = "Enable User Program:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label24.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.Label24.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label24.Location = New System.Drawing.Point(3, 192)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(158, 21)
        Me.Label24.TabIndex = 152
        Me.Label24.Text = "Position Feedback Phase:"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PosFeedbackPhase
        '
        Me.PosFeedbackPhase.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PosFeedbackPhase.EditValue = "300"
        Me.PosFeedbackPhase.Location = New System.Drawing.Point(167, 192)
        Me.PosFeedbackPhase.Name = "PosFeedbackPhase"
        Me.PosFeedbackPhase.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PosFeedbackPhase.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.PosFeedbackPhase.Properties.Appearance.Options.UseBackColor = True
        Me.PosFeedbackPhase.Properties.Appearance.Options.UseFont = True
        Me.PosFeedbackPhase.Properties.Appearance.Options.UseTextOptions = True
        Me.PosFeedbackPhase.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PosFeedbackPhase.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PosFeedbackPhase.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.PosFeedbackPhase.Properties.MaskSettings.Set("MaskManagerSignature", "allowNull=False")
        Me.PosFeedbackPhase.Properties.MaskSettings.Set("mask", "d")
        Me.PosFeedbackPhase.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.ToZeroConstant)
        Me.PosFeedbackPhase.Properties.MaskSettings.Set("valueType", GetType(Integer))
        Me.PosFeedbackPhase.Size = New System.Drawing.Size(140, 22)
        Me.PosFeedbackPhase.TabIndex = 101
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.Label11.Location = New System.Drawing.Point(313, 193)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(32, 19)
        Me.Label11.TabIndex = 153
        Me.Label11.Text = "deg"
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.Label22.Location = New System.Drawing.Point(3, 134)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(158, 21)
        Me.Label22.TabIndex = 150
        Me.Label22.Text = "User Program Type:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label23.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.Label23.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label23.Location = New System.Drawing.Point(3, 76)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(158, 21)
        Me.Label23.TabIndex = 151
        Me.Label23.Text = "Axis Selection:"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EnableUP
        '
        Me.EnableUP.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EnableUP.FormattingEnabled = True
        Me.EnableUP.ItemHeight = 23
        Me.EnableUP.Items.AddRange(New Object() {"FALSE", "TRUE"})
        Me.EnableUP.Location = New System.Drawing.Point(167, 14)
        Me.EnableUP.Name = "EnableUP"
        Me.EnableUP.Size = New System.Drawing.Size(140, 29)
        Me.EnableUP.Style = MetroFramework.MetroColorStyle.Red
        Me.EnableUP.TabIndex = 14
        Me.EnableUP.UseSelectable = True
        '
        'UPType
        '
        Me.UPType.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UPType.FormattingEnabled = True
        Me.UPType.ItemHeight = 23
        Me.UPType.Items.AddRange(New Object() {"Phase Finding Raw", "Phase Finding Stationary", "Phase Finding Hall", "Phase Finding ABS Encoder TMG", "Enable and Phase Finding Raw", "Enable and Phase Finding Stationary", "Test Encoder", "IO Test", "Position Gearing Homing", "Test Gantry", "Direct Robot", "SYRAFEN"})
        Me.UPType.Location = New System.Drawing.Point(167, 130)
        Me.UPType.Name = "UPType"
        Me.UPType.Size = New System.Drawing.Size(140, 29)
        Me.UPType.Style = MetroFramework.MetroColorStyle.Red
        Me.UPType.TabIndex = 15
        Me.UPType.UseSelectable = True
        '
        'UPAxisSel
        '
        Me.UPAxisSel.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UPAxisSel.FormattingEnabled = True
        Me.UPAxisSel.ItemHeight = 23
        Me.UPAxisSel.Items.AddRange(New Object() {"AX1", "AX2", "ALL"})
        Me.UPAxisSel.Location = New System.Drawing.Point(167, 72)
        Me.UPAxisSel.Name = "UPAxisSel"
        Me.UPAxisSel.Size = New System.Drawing.Size(140, 29)
        Me.UPAxisSel.Style = MetroFramework.MetroColorStyle.Red
        Me.UPAxisSel.TabIndex = 16
        Me.UPAxisSel.UseSelectable = True
        '
        'RefreshButton
        '
        Me.RefreshButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RefreshButton.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.RefreshButton.Appearance.Options.UseFont = True
        Me.RefreshButton.ImageOptions.Image = CType(resources.GetObject("RefreshButton.ImageOptions.Image"), System.Drawing.Image)
        Me.RefreshButton.Location = New System.Drawing.Point(3, 235)
        Me.RefreshButton.Name = "RefreshButton"
        Me.RefreshButton.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.RefreshButton.Size = New System.Drawing.Size(75, 23)
        Me.RefreshButton.TabIndex = 155
        Me.RefreshButton.Text = "Refresh"
        Me.RefreshButton.ToolTip = "Refresh Parameters"
        '
        'Phasing_TableLayoutPanel2
        '
        Me.Phasing_TableLayoutPanel2.ColumnCount = 1
        Me.Phasing_TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Phasing_TableLayoutPanel2.Controls.Add(Me.GaugeControl1, 0, 0)
        Me.Phasing_TableLayoutPanel2.Controls.Add(Me.Actual_PosPhase, 0, 1)
        Me.Phasing_TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Phasing_TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.Phasing_TableLayoutPanel2.Name = "Phasing_TableLayoutPanel2"
        Me.Phasing_TableLayoutPanel2.RowCount = 2
        Me.Phasing_TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 85.0!))
        Me.Phasing_TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.Phasing_TableLayoutPanel2.Size = New System.Drawing.Size(308, 261)
        Me.Phasing_TableLayoutPanel2.TabIndex = 0
        '
        'Actual_PosPhase
        '
        Me.Actual_PosPhase.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Actual_PosPhase.AutoSize = True
        Me.Actual_PosPhase.Font = New System.Drawing.Font("Segoe UI Light", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Actual_PosPhase.Location = New System.Drawing.Point(57, 231)
        Me.Actual_PosPhase.Name = "Actual_PosPhase"
        Me.Actual_PosPhase.Size = New System.Drawing.Size(193, 19)
        Me.Actual_PosPhase.TabIndex = 1
        Me.Actual_PosPhase.Text = "Actual position feedback phase:"
        '
        'Phasing_Timer
        '
        Me.Phasing_Timer.Interval = 2000
        '
        'PhasingForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(717, 341)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "PhasingForm"
        Me.Style = MetroFramework.MetroColorStyle.Red
        Me.Text = "Phasing"
        CType(Me.circularGauge10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Phasing_ArcScaleBackgroundLayerComponent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Phasing_ArcScaleComponent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleNeedleComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArcScaleSpindleCapComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.Phasing_TableLayoutPanel1.ResumeLayout(False)
        Me.Phasing_TableLayoutPanel1.PerformLayout()
        CType(Me.PosFeedbackPhase.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Phasing_TableLayoutPanel2.ResumeLayout(False)
        Me.Phasing_TableLayoutPanel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GaugeControl1 As DevExpress.XtraGauges.Win.GaugeControl
    Friend WithEvents circularGauge10 As DevExpress.XtraGauges.Win.Gauges.Circular.CircularGauge
    Private WithEvents Phasing_ArcScaleBackgroundLayerComponent As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleBackgroundLayerComponent
    Private WithEvents Phasing_ArcScaleComponent As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleComponent
    Private WithEvents ArcScaleNeedleComponent1 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleNeedleComponent
    Private WithEvents ArcScaleSpindleCapComponent1 As DevExpress.XtraGauges.Win.Gauges.Circular.ArcScaleSpindleCapComponent
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Phasing_TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Phasing_TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Actual_PosPhase As System.Windows.Forms.Label
    Friend WithEvents PosFeedbackPhase As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents EnableUP As MetroFramework.Controls.MetroComboBox
    Friend WithEvents UPAxisSel As MetroFramework.Controls.MetroComboBox
    Friend WithEvents UPType As MetroFramework.Controls.MetroComboBox
    Friend WithEvents RefreshButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Phasing_Timer As Timer
End Class
