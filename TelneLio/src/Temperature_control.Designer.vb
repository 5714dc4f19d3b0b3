<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Temperature_control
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
        components = New ComponentModel.Container
        Dim LinearScaleRange1 As DevExpress.XtraGauges.Core.Model.LinearScaleRange = New DevExpress.XtraGauges.Core.Model.LinearScaleRange()
        Dim LinearScaleRange2 As DevExpress.XtraGauges.Core.Model.LinearScaleRange = New DevExpress.XtraGauges.Core.Model.LinearScaleRange()
        Dim LinearScaleRange3 As DevExpress.XtraGauges.Core.Model.LinearScaleRange = New DevExpress.XtraGauges.Core.Model.LinearScaleRange()
        Dim LinearScaleRange4 As DevExpress.XtraGauges.Core.Model.LinearScaleRange = New DevExpress.XtraGauges.Core.Model.LinearScaleRange()
        Dim LinearScaleRange5 As DevExpress.XtraGauges.Core.Model.LinearScaleRange = New DevExpress.XtraGauges.Core.Model.LinearScaleRange()
        Dim LinearScaleRange6 As DevExpress.XtraGauges.Core.Model.LinearScaleRange = New DevExpress.XtraGauges.Core.Model.LinearScaleRange()
        TemperatureSplitContainer = New SplitContainer()
        TableLayoutPanel1 = New TableLayoutPanel()
        Drive_GaugeControl = New DevExpress.XtraGauges.Win.GaugeControl()
        linearGauge7 = New DevExpress.XtraGauges.Win.Gauges.Linear.LinearGauge()
        LinearScaleBackgroundLayerComponent1 = New DevExpress.XtraGauges.Win.Gauges.Linear.LinearScaleBackgroundLayerComponent()
        LinearScaleComponent1 = New DevExpress.XtraGauges.Win.Gauges.Linear.LinearScaleComponent()
        LinearScaleLevelComponent1 = New DevExpress.XtraGauges.Win.Gauges.Linear.LinearScaleLevelComponent()
        MetroLabel1 = New MetroFramework.Controls.MetroLabel()
        TableLayoutPanel3 = New TableLayoutPanel()
        Drive_UnitLabel = New MetroFramework.Controls.MetroLabel()
        DriveTemperature = New DevExpress.XtraEditors.TextEdit()
        MetroLabel6 = New MetroFramework.Controls.MetroLabel()
        TableLayoutPanel2 = New TableLayoutPanel()
        TableLayoutPanel4 = New TableLayoutPanel()
        Motor_UnitLabel = New MetroFramework.Controls.MetroLabel()
        MotorTemperature = New DevExpress.XtraEditors.TextEdit()
        MetroLabel3 = New MetroFramework.Controls.MetroLabel()
        Motor_Label = New MetroFramework.Controls.MetroLabel()
        Motor_GaugeControl = New DevExpress.XtraGauges.Win.GaugeControl()
        LinearGauge1 = New DevExpress.XtraGauges.Win.Gauges.Linear.LinearGauge()
        LinearScaleBackgroundLayerComponent2 = New DevExpress.XtraGauges.Win.Gauges.Linear.LinearScaleBackgroundLayerComponent()
        LinearScaleComponent2 = New DevExpress.XtraGauges.Win.Gauges.Linear.LinearScaleComponent()
        LinearScaleLevelComponent2 = New DevExpress.XtraGauges.Win.Gauges.Linear.LinearScaleLevelComponent()
        Temperature_Timer = New Timer(components)
        Temperature_ToolTip = New MetroFramework.Components.MetroToolTip()
        CType(TemperatureSplitContainer, ComponentModel.ISupportInitialize).BeginInit()
        TemperatureSplitContainer.Panel1.SuspendLayout()
        TemperatureSplitContainer.Panel2.SuspendLayout()
        TemperatureSplitContainer.SuspendLayout()
        TableLayoutPanel1.SuspendLayout()
        CType(linearGauge7, ComponentModel.ISupportInitialize).BeginInit()
        CType(LinearScaleBackgroundLayerComponent1, ComponentModel.ISupportInitialize).BeginInit()
        CType(LinearScaleComponent1, ComponentModel.ISupportInitialize).BeginInit()
        CType(LinearScaleLevelComponent1, ComponentModel.ISupportInitialize).BeginInit()
        TableLayoutPanel3.SuspendLayout()
        CType(DriveTemperature.Properties, ComponentModel.ISupportInitialize).BeginInit()
        TableLayoutPanel2.SuspendLayout()
        TableLayoutPanel4.SuspendLayout()
        CType(MotorTemperature.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(LinearGauge1, ComponentModel.ISupportInitialize).BeginInit()
        CType(LinearScaleBackgroundLayerComponent2, ComponentModel.ISupportInitialize).BeginInit()
        CType(LinearScaleComponent2, ComponentModel.ISupportInitialize).BeginInit()
        CType(LinearScaleLevelComponent2, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' TemperatureSplitContainer
        ' 
        TemperatureSplitContainer.Dock = DockStyle.Fill
        TemperatureSplitContainer.Location = New Point(20, 60)
        TemperatureSplitContainer.Name = "TemperatureSplitContainer"
        ' 
        ' TemperatureSplitContainer.Panel1
        ' 
        TemperatureSplitContainer.Panel1.Controls.Add(TableLayoutPanel1)
        ' 
        ' TemperatureSplitContainer.Panel2
        ' 
        TemperatureSplitContainer.Panel2.Controls.Add(TableLayoutPanel2)
        TemperatureSplitContainer.Size = New Size(532, 408)
        TemperatureSplitContainer.SplitterDistance = 265
        TemperatureSplitContainer.TabIndex = 0
        ' 
        ' TableLayoutPanel1
        ' 
        TableLayoutPanel1.ColumnCount = 1
        TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100F))
        TableLayoutPanel1.Controls.Add(Drive_GaugeControl, 0, 1)
        TableLayoutPanel1.Controls.Add(MetroLabel1, 0, 0)
        TableLayoutPanel1.Controls.Add(TableLayoutPanel3, 0, 2)
        TableLayoutPanel1.Dock = DockStyle.Fill
        TableLayoutPanel1.Location = New Point(0, 0)
        TableLayoutPanel1.Name = "TableLayoutPanel1"
        TableLayoutPanel1.RowCount = 3
        TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Percent, 15F))
        TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Percent, 70F))
        TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Percent, 15F))
        TableLayoutPanel1.Size = New Size(265, 408)
        TableLayoutPanel1.TabIndex = 0
        ' 
        ' Drive_GaugeControl
        ' 
        Drive_GaugeControl.Dock = DockStyle.Fill
        Drive_GaugeControl.Gauges.AddRange(New DevExpress.XtraGauges.Base.IGauge() {linearGauge7})
        Drive_GaugeControl.Location = New Point(3, 64)
        Drive_GaugeControl.Name = "Drive_GaugeControl"
        Drive_GaugeControl.Size = New Size(259, 279)
        Drive_GaugeControl.TabIndex = 0
        Temperature_ToolTip.SetToolTip(Drive_GaugeControl, "Double click to change scale")
        ' 
        ' linearGauge7
        ' 
        linearGauge7.BackgroundLayers.AddRange(New DevExpress.XtraGauges.Win.Gauges.Linear.LinearScaleBackgroundLayerComponent() {LinearScaleBackgroundLayerComponent1})
        linearGauge7.Bounds = New Rectangle(6, 6, 247, 267)
        linearGauge7.Levels.AddRange(New DevExpress.XtraGauges.Win.Gauges.Linear.LinearScaleLevelComponent() {LinearScaleLevelComponent1})
        linearGauge7.Name = "linearGauge7"
        linearGauge7.OptionsToolTip.TooltipTitleFormat = "{0}"
        linearGauge7.Scales.AddRange(New DevExpress.XtraGauges.Win.Gauges.Linear.LinearScaleComponent() {LinearScaleComponent1})
        ' 
        ' LinearScaleBackgroundLayerComponent1
        ' 
        LinearScaleBackgroundLayerComponent1.LinearScale = LinearScaleComponent1
        LinearScaleBackgroundLayerComponent1.Name = "bg1"
        LinearScaleBackgroundLayerComponent1.ScaleEndPos = New DevExpress.XtraGauges.Core.Base.PointF2D(0.5F, 0.15F)
        LinearScaleBackgroundLayerComponent1.ScaleStartPos = New DevExpress.XtraGauges.Core.Base.PointF2D(0.5F, 0.8F)
        LinearScaleBackgroundLayerComponent1.ShapeType = CType(26, DevExpress.XtraGauges.Core.Model.BackgroundLayerShapeType)
        LinearScaleBackgroundLayerComponent1.ZOrder = 1000
        ' 
        ' LinearScaleComponent1
        ' 
        LinearScaleComponent1.AppearanceMajorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        LinearScaleComponent1.AppearanceMajorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        LinearScaleComponent1.AppearanceMinorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        LinearScaleComponent1.AppearanceMinorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        LinearScaleComponent1.AppearanceTickmarkText.DXFont = New DevExpress.Drawing.DXFont("Tahoma", 8F)
        LinearScaleComponent1.AppearanceTickmarkText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#3A3832")
        LinearScaleComponent1.EndPoint = New DevExpress.XtraGauges.Core.Base.PointF2D(62.5F, 38F)
        LinearScaleComponent1.MajorTickCount = 6
        LinearScaleComponent1.MajorTickmark.FormatString = "{0:F0}"
        LinearScaleComponent1.MajorTickmark.ShapeOffset = -23F
        LinearScaleComponent1.MajorTickmark.ShapeType = CType(151, DevExpress.XtraGauges.Core.Model.TickmarkShapeType)
        LinearScaleComponent1.MajorTickmark.TextOffset = -35F
        LinearScaleComponent1.MaxValue = 125F
        LinearScaleComponent1.MinorTickCount = 4
        LinearScaleComponent1.MinorTickmark.ShapeOffset = -18F
        LinearScaleComponent1.MinorTickmark.ShapeType = CType(152, DevExpress.XtraGauges.Core.Model.TickmarkShapeType)
        LinearScaleComponent1.MinValue = -40F
        LinearScaleComponent1.Name = "scale1"
        LinearScaleRange1.AppearanceRange.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#90C05E")
        LinearScaleRange1.EndThickness = 11F
        LinearScaleRange1.EndValue = 33F
        LinearScaleRange1.Name = "Range0"
        LinearScaleRange1.ShapeOffset = -23F
        LinearScaleRange1.StartThickness = 11F
        LinearScaleRange2.AppearanceRange.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#FEDA6F")
        LinearScaleRange2.EndThickness = 11F
        LinearScaleRange2.EndValue = 66F
        LinearScaleRange2.Name = "Range1"
        LinearScaleRange2.ShapeOffset = -23F
        LinearScaleRange2.StartThickness = 11F
        LinearScaleRange2.StartValue = 33F
        LinearScaleRange3.AppearanceRange.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#F4957E")
        LinearScaleRange3.EndThickness = 11F
        LinearScaleRange3.EndValue = 100F
        LinearScaleRange3.Name = "Range2"
        LinearScaleRange3.ShapeOffset = -23F
        LinearScaleRange3.StartThickness = 11F
        LinearScaleRange3.StartValue = 66F
        LinearScaleComponent1.Ranges.AddRange(New DevExpress.XtraGauges.Core.Model.IRange() {LinearScaleRange1, LinearScaleRange2, LinearScaleRange3})
        LinearScaleComponent1.StartPoint = New DevExpress.XtraGauges.Core.Base.PointF2D(62.5F, 200F)
        LinearScaleComponent1.Value = 100F
        ' 
        ' LinearScaleLevelComponent1
        ' 
        LinearScaleLevelComponent1.LinearScale = LinearScaleComponent1
        LinearScaleLevelComponent1.Name = "level1"
        LinearScaleLevelComponent1.ShapeType = CType(26, DevExpress.XtraGauges.Core.Model.LevelShapeSetType)
        LinearScaleLevelComponent1.ZOrder = -50
        ' 
        ' MetroLabel1
        ' 
        MetroLabel1.Anchor = AnchorStyles.Left
        MetroLabel1.AutoSize = True
        MetroLabel1.FontSize = MetroFramework.MetroLabelSize.Tall
        MetroLabel1.Location = New Point(3, 18)
        MetroLabel1.Name = "MetroLabel1"
        MetroLabel1.Size = New Size(150, 25)
        MetroLabel1.TabIndex = 1
        MetroLabel1.Text = "Drive Temperature"
        ' 
        ' TableLayoutPanel3
        ' 
        TableLayoutPanel3.ColumnCount = 3
        TableLayoutPanel3.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50F))
        TableLayoutPanel3.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 35F))
        TableLayoutPanel3.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 15F))
        TableLayoutPanel3.Controls.Add(Drive_UnitLabel, 0, 0)
        TableLayoutPanel3.Controls.Add(DriveTemperature, 0, 0)
        TableLayoutPanel3.Controls.Add(MetroLabel6, 0, 0)
        TableLayoutPanel3.Dock = DockStyle.Fill
        TableLayoutPanel3.Location = New Point(3, 349)
        TableLayoutPanel3.Name = "TableLayoutPanel3"
        TableLayoutPanel3.RowCount = 1
        TableLayoutPanel3.RowStyles.Add(New RowStyle(SizeType.Percent, 100F))
        TableLayoutPanel3.Size = New Size(259, 56)
        TableLayoutPanel3.TabIndex = 2
        ' 
        ' Drive_UnitLabel
        ' 
        Drive_UnitLabel.Anchor = AnchorStyles.Left
        Drive_UnitLabel.AutoSize = True
        Drive_UnitLabel.Location = New Point(222, 18)
        Drive_UnitLabel.Name = "Drive_UnitLabel"
        Drive_UnitLabel.Size = New Size(23, 19)
        Drive_UnitLabel.TabIndex = 11
        Drive_UnitLabel.Text = "°C"
        ' 
        ' DriveTemperature
        ' 
        DriveTemperature.Anchor = AnchorStyles.Left Or AnchorStyles.Right
        DriveTemperature.EditValue = "0"
        DriveTemperature.Location = New Point(132, 17)
        DriveTemperature.Name = "DriveTemperature"
        DriveTemperature.Properties.Appearance.BackColor = Color.Transparent
        DriveTemperature.Properties.Appearance.Font = New Font("Segoe UI Light", 10F)
        DriveTemperature.Properties.Appearance.Options.UseBackColor = True
        DriveTemperature.Properties.Appearance.Options.UseFont = True
        DriveTemperature.Properties.Appearance.Options.UseTextOptions = True
        DriveTemperature.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        DriveTemperature.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        DriveTemperature.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        DriveTemperature.Properties.MaskSettings.Set("mask", "d")
        DriveTemperature.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        DriveTemperature.Properties.MaskSettings.Set("valueType", GetType(Integer))
        DriveTemperature.Properties.ReadOnly = True
        DriveTemperature.Size = New Size(84, 22)
        DriveTemperature.TabIndex = 8
        ' 
        ' MetroLabel6
        ' 
        MetroLabel6.Anchor = AnchorStyles.None
        MetroLabel6.AutoSize = True
        MetroLabel6.Location = New Point(4, 18)
        MetroLabel6.Name = "MetroLabel6"
        MetroLabel6.Size = New Size(120, 19)
        MetroLabel6.TabIndex = 5
        MetroLabel6.Text = "Drive Temperature:"
        ' 
        ' TableLayoutPanel2
        ' 
        TableLayoutPanel2.ColumnCount = 1
        TableLayoutPanel2.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100F))
        TableLayoutPanel2.Controls.Add(TableLayoutPanel4, 0, 2)
        TableLayoutPanel2.Controls.Add(Motor_Label, 0, 0)
        TableLayoutPanel2.Controls.Add(Motor_GaugeControl, 0, 1)
        TableLayoutPanel2.Dock = DockStyle.Fill
        TableLayoutPanel2.Location = New Point(0, 0)
        TableLayoutPanel2.Name = "TableLayoutPanel2"
        TableLayoutPanel2.RowCount = 3
        TableLayoutPanel2.RowStyles.Add(New RowStyle(SizeType.Percent, 15F))
        TableLayoutPanel2.RowStyles.Add(New RowStyle(SizeType.Percent, 70F))
        TableLayoutPanel2.RowStyles.Add(New RowStyle(SizeType.Percent, 15F))
        TableLayoutPanel2.Size = New Size(263, 408)
        TableLayoutPanel2.TabIndex = 0
        ' 
        ' TableLayoutPanel4
        ' 
        TableLayoutPanel4.ColumnCount = 3
        TableLayoutPanel4.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50F))
        TableLayoutPanel4.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 35F))
        TableLayoutPanel4.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 15F))
        TableLayoutPanel4.Controls.Add(Motor_UnitLabel, 0, 0)
        TableLayoutPanel4.Controls.Add(MotorTemperature, 0, 0)
        TableLayoutPanel4.Controls.Add(MetroLabel3, 0, 0)
        TableLayoutPanel4.Dock = DockStyle.Fill
        TableLayoutPanel4.Location = New Point(3, 349)
        TableLayoutPanel4.Name = "TableLayoutPanel4"
        TableLayoutPanel4.RowCount = 1
        TableLayoutPanel4.RowStyles.Add(New RowStyle(SizeType.Percent, 100F))
        TableLayoutPanel4.Size = New Size(257, 56)
        TableLayoutPanel4.TabIndex = 3
        ' 
        ' Motor_UnitLabel
        ' 
        Motor_UnitLabel.Anchor = AnchorStyles.Left
        Motor_UnitLabel.AutoSize = True
        Motor_UnitLabel.Location = New Point(220, 18)
        Motor_UnitLabel.Name = "Motor_UnitLabel"
        Motor_UnitLabel.Size = New Size(23, 19)
        Motor_UnitLabel.TabIndex = 11
        Motor_UnitLabel.Text = "°C"
        ' 
        ' MotorTemperature
        ' 
        MotorTemperature.Anchor = AnchorStyles.Left Or AnchorStyles.Right
        MotorTemperature.EditValue = "0"
        MotorTemperature.Location = New Point(131, 17)
        MotorTemperature.Name = "MotorTemperature"
        MotorTemperature.Properties.Appearance.BackColor = Color.Transparent
        MotorTemperature.Properties.Appearance.Font = New Font("Segoe UI Light", 10F)
        MotorTemperature.Properties.Appearance.Options.UseBackColor = True
        MotorTemperature.Properties.Appearance.Options.UseFont = True
        MotorTemperature.Properties.Appearance.Options.UseTextOptions = True
        MotorTemperature.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        MotorTemperature.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        MotorTemperature.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        MotorTemperature.Properties.MaskSettings.Set("mask", "d")
        MotorTemperature.Properties.MaskSettings.Set("valueAfterDelete", CType(1, DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete))
        MotorTemperature.Properties.MaskSettings.Set("valueType", GetType(Integer))
        MotorTemperature.Properties.ReadOnly = True
        MotorTemperature.Size = New Size(83, 22)
        MotorTemperature.TabIndex = 8
        ' 
        ' MetroLabel3
        ' 
        MetroLabel3.Anchor = AnchorStyles.None
        MetroLabel3.AutoSize = True
        MetroLabel3.Location = New Point(3, 18)
        MetroLabel3.Name = "MetroLabel3"
        MetroLabel3.Size = New Size(122, 19)
        MetroLabel3.TabIndex = 6
        MetroLabel3.Text = "Motor Temperature:"
        ' 
        ' Motor_Label
        ' 
        Motor_Label.Anchor = AnchorStyles.Left
        Motor_Label.AutoSize = True
        Motor_Label.FontSize = MetroFramework.MetroLabelSize.Tall
        Motor_Label.Location = New Point(3, 18)
        Motor_Label.Name = "Motor_Label"
        Motor_Label.Size = New Size(163, 25)
        Motor_Label.TabIndex = 2
        Motor_Label.Text = "Axis #1 Temperature"
        ' 
        ' Motor_GaugeControl
        ' 
        Motor_GaugeControl.Dock = DockStyle.Fill
        Motor_GaugeControl.Gauges.AddRange(New DevExpress.XtraGauges.Base.IGauge() {LinearGauge1})
        Motor_GaugeControl.Location = New Point(3, 64)
        Motor_GaugeControl.Name = "Motor_GaugeControl"
        Motor_GaugeControl.Size = New Size(257, 279)
        Motor_GaugeControl.TabIndex = 0
        Temperature_ToolTip.SetToolTip(Motor_GaugeControl, "Double click to change scale")
        ' 
        ' LinearGauge1
        ' 
        LinearGauge1.BackgroundLayers.AddRange(New DevExpress.XtraGauges.Win.Gauges.Linear.LinearScaleBackgroundLayerComponent() {LinearScaleBackgroundLayerComponent2})
        LinearGauge1.Bounds = New Rectangle(6, 6, 245, 267)
        LinearGauge1.Levels.AddRange(New DevExpress.XtraGauges.Win.Gauges.Linear.LinearScaleLevelComponent() {LinearScaleLevelComponent2})
        LinearGauge1.Name = "LinearGauge1"
        LinearGauge1.OptionsToolTip.TooltipTitleFormat = "{0}"
        LinearGauge1.Scales.AddRange(New DevExpress.XtraGauges.Win.Gauges.Linear.LinearScaleComponent() {LinearScaleComponent2})
        ' 
        ' LinearScaleBackgroundLayerComponent2
        ' 
        LinearScaleBackgroundLayerComponent2.LinearScale = LinearScaleComponent2
        LinearScaleBackgroundLayerComponent2.Name = "bg1"
        LinearScaleBackgroundLayerComponent2.ScaleEndPos = New DevExpress.XtraGauges.Core.Base.PointF2D(0.5F, 0.15F)
        LinearScaleBackgroundLayerComponent2.ScaleStartPos = New DevExpress.XtraGauges.Core.Base.PointF2D(0.5F, 0.8F)
        LinearScaleBackgroundLayerComponent2.ShapeType = CType(26, DevExpress.XtraGauges.Core.Model.BackgroundLayerShapeType)
        LinearScaleBackgroundLayerComponent2.ZOrder = 1000
        ' 
        ' LinearScaleComponent2
        ' 
        LinearScaleComponent2.AppearanceMajorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        LinearScaleComponent2.AppearanceMajorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        LinearScaleComponent2.AppearanceMinorTickmark.BorderBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        LinearScaleComponent2.AppearanceMinorTickmark.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:White")
        LinearScaleComponent2.AppearanceTickmarkText.DXFont = New DevExpress.Drawing.DXFont("Tahoma", 8F)
        LinearScaleComponent2.AppearanceTickmarkText.TextBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#3A3832")
        LinearScaleComponent2.EndPoint = New DevExpress.XtraGauges.Core.Base.PointF2D(62.5F, 38F)
        LinearScaleComponent2.MajorTickCount = 6
        LinearScaleComponent2.MajorTickmark.FormatString = "{0:F0}"
        LinearScaleComponent2.MajorTickmark.ShapeOffset = -23F
        LinearScaleComponent2.MajorTickmark.ShapeType = CType(151, DevExpress.XtraGauges.Core.Model.TickmarkShapeType)
        LinearScaleComponent2.MajorTickmark.TextOffset = -35F
        LinearScaleComponent2.MaxValue = 135F
        LinearScaleComponent2.MinorTickCount = 4
        LinearScaleComponent2.MinorTickmark.ShapeOffset = -18F
        LinearScaleComponent2.MinorTickmark.ShapeType = CType(152, DevExpress.XtraGauges.Core.Model.TickmarkShapeType)
        LinearScaleComponent2.MinValue = -40F
        LinearScaleComponent2.Name = "scale1"
        LinearScaleRange4.AppearanceRange.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#90C05E")
        LinearScaleRange4.EndThickness = 11F
        LinearScaleRange4.EndValue = 33F
        LinearScaleRange4.Name = "Range0"
        LinearScaleRange4.ShapeOffset = -23F
        LinearScaleRange4.StartThickness = 11F
        LinearScaleRange5.AppearanceRange.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#FEDA6F")
        LinearScaleRange5.EndThickness = 11F
        LinearScaleRange5.EndValue = 66F
        LinearScaleRange5.Name = "Range1"
        LinearScaleRange5.ShapeOffset = -23F
        LinearScaleRange5.StartThickness = 11F
        LinearScaleRange5.StartValue = 33F
        LinearScaleRange6.AppearanceRange.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#F4957E")
        LinearScaleRange6.EndThickness = 11F
        LinearScaleRange6.EndValue = 100F
        LinearScaleRange6.Name = "Range2"
        LinearScaleRange6.ShapeOffset = -23F
        LinearScaleRange6.StartThickness = 11F
        LinearScaleRange6.StartValue = 66F
        LinearScaleComponent2.Ranges.AddRange(New DevExpress.XtraGauges.Core.Model.IRange() {LinearScaleRange4, LinearScaleRange5, LinearScaleRange6})
        LinearScaleComponent2.StartPoint = New DevExpress.XtraGauges.Core.Base.PointF2D(62.5F, 200F)
        LinearScaleComponent2.Value = 100F
        ' 
        ' LinearScaleLevelComponent2
        ' 
        LinearScaleLevelComponent2.LinearScale = LinearScaleComponent2
        LinearScaleLevelComponent2.Name = "level1"
        LinearScaleLevelComponent2.ShapeType = CType(26, DevExpress.XtraGauges.Core.Model.LevelShapeSetType)
        LinearScaleLevelComponent2.ZOrder = -50
        ' 
        ' Temperature_Timer
        ' 
        Temperature_Timer.Interval = 800
        ' 
        ' Temperature_ToolTip
        ' 
        Temperature_ToolTip.Style = MetroFramework.MetroColorStyle.Blue
        Temperature_ToolTip.StyleManager = Nothing
        Temperature_ToolTip.Theme = MetroFramework.MetroThemeStyle.Light
        ' 
        ' Temperature_control
        ' 
        AutoScaleDimensions = New SizeF(6F, 13F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(572, 488)
        Controls.Add(TemperatureSplitContainer)
        Name = "Temperature_control"
        Style = MetroFramework.MetroColorStyle.Red
        Text = "Temperature Check"
        TemperatureSplitContainer.Panel1.ResumeLayout(False)
        TemperatureSplitContainer.Panel2.ResumeLayout(False)
        CType(TemperatureSplitContainer, ComponentModel.ISupportInitialize).EndInit()
        TemperatureSplitContainer.ResumeLayout(False)
        TableLayoutPanel1.ResumeLayout(False)
        TableLayoutPanel1.PerformLayout()
        CType(linearGauge7, ComponentModel.ISupportInitialize).EndInit()
        CType(LinearScaleBackgroundLayerComponent1, ComponentModel.ISupportInitialize).EndInit()
        CType(LinearScaleComponent1, ComponentModel.ISupportInitialize).EndInit()
        CType(LinearScaleLevelComponent1, ComponentModel.ISupportInitialize).EndInit()
        TableLayoutPanel3.ResumeLayout(False)
        TableLayoutPanel3.PerformLayout()
        CType(DriveTemperature.Properties, ComponentModel.ISupportInitialize).EndInit()
        TableLayoutPanel2.ResumeLayout(False)
        TableLayoutPanel2.PerformLayout()
        TableLayoutPanel4.ResumeLayout(False)
        TableLayoutPanel4.PerformLayout()
        CType(MotorTemperature.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(LinearGauge1, ComponentModel.ISupportInitialize).EndInit()
        CType(LinearScaleBackgroundLayerComponent2, ComponentModel.ISupportInitialize).EndInit()
        CType(LinearScaleComponent2, ComponentModel.ISupportInitialize).EndInit()
        CType(LinearScaleLevelComponent2, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
    End Sub

    Friend WithEvents TemperatureSplitContainer As SplitContainer
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Drive_GaugeControl As DevExpress.XtraGauges.Win.GaugeControl
    Friend WithEvents linearGauge7 As DevExpress.XtraGauges.Win.Gauges.Linear.LinearGauge
    Private WithEvents LinearScaleBackgroundLayerComponent1 As DevExpress.XtraGauges.Win.Gauges.Linear.LinearScaleBackgroundLayerComponent
    Private WithEvents LinearScaleComponent1 As DevExpress.XtraGauges.Win.Gauges.Linear.LinearScaleComponent
    Private WithEvents LinearScaleLevelComponent1 As DevExpress.XtraGauges.Win.Gauges.Linear.LinearScaleLevelComponent
    Friend WithEvents MetroLabel1 As MetroFramework.Controls.MetroLabel
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel4 As TableLayoutPanel
    Friend WithEvents Motor_Label As MetroFramework.Controls.MetroLabel
    Friend WithEvents Motor_GaugeControl As DevExpress.XtraGauges.Win.GaugeControl
    Friend WithEvents LinearGauge1 As DevExpress.XtraGauges.Win.Gauges.Linear.LinearGauge
    Private WithEvents LinearScaleBackgroundLayerComponent2 As DevExpress.XtraGauges.Win.Gauges.Linear.LinearScaleBackgroundLayerComponent
    Private WithEvents LinearScaleComponent2 As DevExpress.XtraGauges.Win.Gauges.Linear.LinearScaleComponent
    Private WithEvents LinearScaleLevelComponent2 As DevExpress.XtraGauges.Win.Gauges.Linear.LinearScaleLevelComponent
    Friend WithEvents MetroLabel6 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel3 As MetroFramework.Controls.MetroLabel
    Friend WithEvents DriveTemperature As DevExpress.XtraEditors.TextEdit
    Friend WithEvents MotorTemperature As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Drive_UnitLabel As MetroFramework.Controls.MetroLabel
    Friend WithEvents Motor_UnitLabel As MetroFramework.Controls.MetroLabel
    Friend WithEvents Temperature_Timer As Timer
    Friend WithEvents Temperature_ToolTip As MetroFramework.Components.MetroToolTip
End Class
