<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Chart_Test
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
        Dim XyDiagram1 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim Series1 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim SplineSeriesView1 As DevExpress.XtraCharts.SplineSeriesView = New DevExpress.XtraCharts.SplineSeriesView()
        Dim Series2 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim SplineSeriesView2 As DevExpress.XtraCharts.SplineSeriesView = New DevExpress.XtraCharts.SplineSeriesView()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Chart_Test))
        Me.ChartControl1 = New DevExpress.XtraCharts.ChartControl()
        Me.ChartTest_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.ClearButton = New DevExpress.XtraEditors.SimpleButton()
        Me.CloseButton = New DevExpress.XtraEditors.SimpleButton()
        Me.StopButton = New DevExpress.XtraEditors.SimpleButton()
        Me.StartButton = New DevExpress.XtraEditors.SimpleButton()
        Me.VisualRange_CheckEdit = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SplineSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SplineSeriesView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VisualRange_CheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ChartControl1
        '
        XyDiagram1.AxisX.AutoScaleBreaks.Enabled = True
        XyDiagram1.AxisX.AutoScaleBreaks.MaxCount = 2
        XyDiagram1.AxisX.StickToEdge = True
        XyDiagram1.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram1.AxisX.WholeRange.AutoSideMargins = False
        XyDiagram1.AxisX.WholeRange.EndSideMargin = 1.0R
        XyDiagram1.AxisX.WholeRange.StartSideMargin = 1.0R
        XyDiagram1.AxisY.AutoScaleBreaks.Enabled = True
        XyDiagram1.AxisY.AutoScaleBreaks.MaxCount = 2
        XyDiagram1.AxisY.VisibleInPanesSerializable = "-1"
        XyDiagram1.AxisY.WholeRange.AlwaysShowZeroLevel = False
        XyDiagram1.DependentAxesYRange = DevExpress.Utils.DefaultBoolean.[True]
        XyDiagram1.EnableAxisXScrolling = True
        XyDiagram1.EnableAxisXZooming = True
        XyDiagram1.EnableAxisYScrolling = True
        XyDiagram1.EnableAxisYZooming = True
        Me.ChartControl1.Diagram = XyDiagram1
        Me.ChartControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartControl1.Legend.DXFont = New DevExpress.Drawing.DXFont("Segoe UI Light", 8.0!)
        Me.ChartControl1.Location = New System.Drawing.Point(20, 60)
        Me.ChartControl1.Name = "ChartControl1"
        Series1.Name = "Actual Speed"
        Series1.SeriesID = 0
        SplineSeriesView1.Color = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer))
        SplineSeriesView1.LineTensionPercent = 40
        Series1.View = SplineSeriesView1
        Series2.Name = "Speed Demand"
        Series2.SeriesID = 1
        SplineSeriesView2.Color = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        SplineSeriesView2.LineTensionPercent = 40
        Series2.View = SplineSeriesView2
        Me.ChartControl1.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series1, Series2}
        Me.ChartControl1.Size = New System.Drawing.Size(760, 370)
        Me.ChartControl1.TabIndex = 0
        '
        'ChartTest_Timer
        '
        '
        'ClearButton
        '
        Me.ClearButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ClearButton.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 9.0!)
        Me.ClearButton.Appearance.Options.UseFont = True
        Me.ClearButton.ImageOptions.Image = CType(resources.GetObject("ClearButton.ImageOptions.Image"), System.Drawing.Image)
        Me.ClearButton.ImageOptions.Location = CType(1, DevExpress.XtraEditors.ImageLocation)
        Me.ClearButton.Location = New System.Drawing.Point(655, 141)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.ClearButton.Size = New System.Drawing.Size(107, 40)
        Me.ClearButton.TabIndex = 1
        Me.ClearButton.Text = "Clear charts"
        '
        'CloseButton
        '
        Me.CloseButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CloseButton.ImageOptions.Image = CType(resources.GetObject("CloseButton.ImageOptions.Image"), System.Drawing.Image)
        Me.CloseButton.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.CloseButton.ImageOptions.Location = CType(1, DevExpress.XtraEditors.ImageLocation)
        Me.CloseButton.Location = New System.Drawing.Point(687, 385)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.CloseButton.Size = New System.Drawing.Size(75, 29)
        Me.CloseButton.TabIndex = 2
        Me.CloseButton.Text = "Close"
        '
        'StopButton
        '
        Me.StopButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StopButton.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StopButton.Appearance.Options.UseFont = True
        Me.StopButton.ImageOptions.Location = CType(1, DevExpress.XtraEditors.ImageLocation)
        Me.StopButton.ImageOptions.SvgImage = CType(resources.GetObject("StopButton.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.StopButton.Location = New System.Drawing.Point(655, 233)
        Me.StopButton.Name = "StopButton"
        Me.StopButton.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.StopButton.Size = New System.Drawing.Size(107, 40)
        Me.StopButton.TabIndex = 3
        Me.StopButton.Text = "Stop charts"
        '
        'StartButton
        '
        Me.StartButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StartButton.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartButton.Appearance.Options.UseFont = True
        Me.StartButton.ImageOptions.Location = CType(1, DevExpress.XtraEditors.ImageLocation)
        Me.StartButton.ImageOptions.SvgImage = CType(resources.GetObject("StartButton.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.StartButton.Location = New System.Drawing.Point(655, 187)
        Me.StartButton.Name = "StartButton"
        Me.StartButton.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.StartButton.Size = New System.Drawing.Size(107, 40)
        Me.StartButton.TabIndex = 4
        Me.StartButton.Text = "Start charts"
        '
        'VisualRange_CheckEdit
        '
        Me.VisualRange_CheckEdit.Location = New System.Drawing.Point(651, 279)
        Me.VisualRange_CheckEdit.Name = "VisualRange_CheckEdit"
        Me.VisualRange_CheckEdit.Properties.Caption = "Free Visual Range"
        Me.VisualRange_CheckEdit.Size = New System.Drawing.Size(122, 21)
        Me.VisualRange_CheckEdit.TabIndex = 5
        '
        'Chart_Test
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.ControlBox = False
        Me.Controls.Add(Me.VisualRange_CheckEdit)
        Me.Controls.Add(Me.StartButton)
        Me.Controls.Add(Me.StopButton)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.ClearButton)
        Me.Controls.Add(Me.ChartControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Chart_Test"
        Me.ShowIcon = False
        Me.Style = MetroFramework.MetroColorStyle.Red
        Me.Text = "Chart Test"
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SplineSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SplineSeriesView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VisualRange_CheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ChartControl1 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents ChartTest_Timer As Timer
    Friend WithEvents ClearButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CloseButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents StopButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents StartButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents VisualRange_CheckEdit As DevExpress.XtraEditors.CheckEdit
End Class
