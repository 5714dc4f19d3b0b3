<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Scope
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XyDiagram1 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim ConstantLine1 As DevExpress.XtraCharts.ConstantLine = New DevExpress.XtraCharts.ConstantLine()
        Dim ConstantLine2 As DevExpress.XtraCharts.ConstantLine = New DevExpress.XtraCharts.ConstantLine()
        Dim Series1 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim SplineSeriesView1 As DevExpress.XtraCharts.SplineSeriesView = New DevExpress.XtraCharts.SplineSeriesView()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New System.Windows.Forms.ListViewItem.ListViewSubItem() {New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "Cursor #1", System.Drawing.SystemColors.WindowText, System.Drawing.SystemColors.Window, New System.Drawing.Font("Segoe UI Light", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))), New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "0", System.Drawing.SystemColors.WindowText, System.Drawing.SystemColors.Window, New System.Drawing.Font("Segoe UI Light", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))), New System.Windows.Forms.ListViewItem.ListViewSubItem(Nothing, "0", System.Drawing.SystemColors.WindowText, System.Drawing.SystemColors.Window, New System.Drawing.Font("Segoe UI Light", 8.25!))}, -1)
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Cursor #2", "0", "0"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Segoe UI Light", 8.25!))
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Delta (Cursors)", "0", "0"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Segoe UI Light", 8.25!))
        Me.ChartControl_Scope = New DevExpress.XtraCharts.ChartControl()
        Me.PopUpDataGridView = New System.Windows.Forms.DataGridView()
        Me.Parameter = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Max = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Min = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mean = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PeaktoPeak = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RMS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Scope_SplitC = New System.Windows.Forms.SplitContainer()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.CursorsVal_ListView = New System.Windows.Forms.ListView()
        Me.HeadHeader = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.XHeader = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.YHeader = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        CType(Me.ChartControl_Scope, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(ConstantLine1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(ConstantLine2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SplineSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopUpDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Scope_SplitC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Scope_SplitC.Panel1.SuspendLayout()
        Me.Scope_SplitC.Panel2.SuspendLayout()
        Me.Scope_SplitC.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'ChartControl_Scope
        '
        Me.ChartControl_Scope.AccessibleName = ""
        Me.ChartControl_Scope.CrosshairOptions.ArgumentLineStyle.DashStyle = DevExpress.XtraCharts.DashStyle.DashDot
        Me.ChartControl_Scope.CrosshairOptions.CrosshairLabelTextOptions.DXFont = New DevExpress.Drawing.DXFont("Segoe UI Light", 9.0!)
        Me.ChartControl_Scope.CrosshairOptions.GroupHeaderTextOptions.DXFont = New DevExpress.Drawing.DXFont("Segoe UI Light", 11.0!)
        Me.ChartControl_Scope.CrosshairOptions.ShowGroupHeaders = False
        ConstantLine1.AxisValueSerializable = "0.14833040421792"
        ConstantLine1.Color = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ConstantLine1.ConstantLineID = 0
        ConstantLine1.LineStyle.DashStyle = DevExpress.XtraCharts.DashStyle.Dash
        ConstantLine1.LineStyle.Thickness = 2
        ConstantLine1.Name = "CL_1"
        ConstantLine1.RuntimeMoving = True
        ConstantLine1.ShowInLegend = False
        ConstantLine1.Title.DXFont = New DevExpress.Drawing.DXFont("Segoe UI Light", 8.0!)
        ConstantLine1.Title.Visible = False
        ConstantLine2.AxisValueSerializable = "0"
        ConstantLine2.Color = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ConstantLine2.ConstantLineID = 1
        ConstantLine2.LineStyle.DashStyle = DevExpress.XtraCharts.DashStyle.Dash
        ConstantLine2.LineStyle.Thickness = 2
        ConstantLine2.Name = "CL_2"
        ConstantLine2.RuntimeMoving = True
        ConstantLine2.ShowInLegend = False
        ConstantLine2.Title.DXFont = New DevExpress.Drawing.DXFont("Segoe UI Light", 8.0!)
        ConstantLine2.Title.Visible = False
        XyDiagram1.AxisX.ConstantLines.AddRange(New DevExpress.XtraCharts.ConstantLine() {ConstantLine1, ConstantLine2})
        XyDiagram1.AxisX.CrosshairAxisLabelOptions.Pattern = "{A}"
        XyDiagram1.AxisX.GridLines.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        XyDiagram1.AxisX.GridLines.LineStyle.DashStyle = DevExpress.XtraCharts.DashStyle.DashDot
        XyDiagram1.AxisX.GridLines.Visible = True
        XyDiagram1.AxisX.Title.DXFont = New DevExpress.Drawing.DXFont("Segoe UI Light", 10.0!)
        XyDiagram1.AxisX.Title.Text = "Time [s]"
        XyDiagram1.AxisX.Title.Visibility = DevExpress.Utils.DefaultBoolean.[Default]
        XyDiagram1.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram1.AxisX.VisualRange.Auto = False
        XyDiagram1.AxisX.VisualRange.AutoSideMargins = False
        XyDiagram1.AxisX.VisualRange.EndSideMargin = 0.6R
        XyDiagram1.AxisX.VisualRange.MaxValueSerializable = "9"
        XyDiagram1.AxisX.VisualRange.MinValueSerializable = "0"
        XyDiagram1.AxisX.VisualRange.StartSideMargin = 0.6R
        XyDiagram1.AxisX.WholeRange.AutoSideMargins = False
        XyDiagram1.AxisX.WholeRange.EndSideMargin = 0R
        XyDiagram1.AxisX.WholeRange.StartSideMargin = 0R
        XyDiagram1.AxisY.GridLines.Color = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        XyDiagram1.AxisY.GridLines.LineStyle.DashStyle = DevExpress.XtraCharts.DashStyle.DashDot
        XyDiagram1.AxisY.VisibleInPanesSerializable = "-1"
        XyDiagram1.AxisY.WholeRange.AlwaysShowZeroLevel = False
        XyDiagram1.EnableAxisXScrolling = True
        XyDiagram1.EnableAxisXZooming = True
        XyDiagram1.EnableAxisYScrolling = True
        XyDiagram1.EnableAxisYZooming = True
        Me.ChartControl_Scope.Diagram = XyDiagram1
        Me.ChartControl_Scope.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartControl_Scope.Legend.AlignmentHorizontal = DevExpress.XtraCharts.LegendAlignmentHorizontal.Right
        Me.ChartControl_Scope.Legend.DXFont = New DevExpress.Drawing.DXFont("Segoe UI Light", 8.0!)
        Me.ChartControl_Scope.Legend.EnableAntialiasing = DevExpress.Utils.DefaultBoolean.[True]
        Me.ChartControl_Scope.Legend.FillStyle.FillMode = DevExpress.XtraCharts.FillMode.Gradient
        Me.ChartControl_Scope.Legend.Margins.Bottom = 1
        Me.ChartControl_Scope.Legend.Margins.Left = 1
        Me.ChartControl_Scope.Legend.Margins.Right = 1
        Me.ChartControl_Scope.Legend.Margins.Top = 1
        Me.ChartControl_Scope.Legend.MarkerSize = New System.Drawing.Size(15, 11)
        Me.ChartControl_Scope.Legend.TextOffset = 1
        Me.ChartControl_Scope.Location = New System.Drawing.Point(3, 3)
        Me.ChartControl_Scope.Name = "ChartControl_Scope"
        Series1.Name = "S_1"
        Series1.SeriesID = 0
        SplineSeriesView1.Color = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(60, Byte), Integer))
        SplineSeriesView1.LineTensionPercent = 50
        Series1.View = SplineSeriesView1
        Me.ChartControl_Scope.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series1}
        Me.ChartControl_Scope.Size = New System.Drawing.Size(676, 299)
        Me.ChartControl_Scope.TabIndex = 0
        '
        'PopUpDataGridView
        '
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI Light", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopUpDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.PopUpDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.MistyRose
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PopUpDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.PopUpDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PopUpDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Parameter, Me.Max, Me.Min, Me.Mean, Me.PeaktoPeak, Me.RMS})
        Me.PopUpDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PopUpDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.PopUpDataGridView.Name = "PopUpDataGridView"
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI Light", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopUpDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.PopUpDataGridView.Size = New System.Drawing.Size(682, 58)
        Me.PopUpDataGridView.TabIndex = 0
        '
        'Parameter
        '
        Me.Parameter.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI Light", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Parameter.DefaultCellStyle = DataGridViewCellStyle4
        Me.Parameter.FillWeight = 120.0!
        Me.Parameter.HeaderText = "Parameter"
        Me.Parameter.Name = "Parameter"
        Me.Parameter.ReadOnly = True
        '
        'Max
        '
        Me.Max.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Segoe UI Light", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Max.DefaultCellStyle = DataGridViewCellStyle5
        Me.Max.HeaderText = "Max"
        Me.Max.Name = "Max"
        Me.Max.ReadOnly = True
        '
        'Min
        '
        Me.Min.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Segoe UI Light", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Min.DefaultCellStyle = DataGridViewCellStyle6
        Me.Min.HeaderText = "Min"
        Me.Min.Name = "Min"
        Me.Min.ReadOnly = True
        '
        'Mean
        '
        Me.Mean.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Segoe UI Light", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mean.DefaultCellStyle = DataGridViewCellStyle7
        Me.Mean.HeaderText = "Mean"
        Me.Mean.Name = "Mean"
        Me.Mean.ReadOnly = True
        '
        'PeaktoPeak
        '
        Me.PeaktoPeak.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Segoe UI Light", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PeaktoPeak.DefaultCellStyle = DataGridViewCellStyle8
        Me.PeaktoPeak.HeaderText = "Peak to Peak"
        Me.PeaktoPeak.Name = "PeaktoPeak"
        Me.PeaktoPeak.ReadOnly = True
        '
        'RMS
        '
        Me.RMS.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.RMS.HeaderText = "RMS"
        Me.RMS.Name = "RMS"
        Me.RMS.ReadOnly = True
        '
        'Scope_SplitC
        '
        Me.Scope_SplitC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Scope_SplitC.Location = New System.Drawing.Point(0, 0)
        Me.Scope_SplitC.Name = "Scope_SplitC"
        Me.Scope_SplitC.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'Scope_SplitC.Panel1
        '
        Me.Scope_SplitC.Panel1.Controls.Add(Me.TableLayoutPanel3)
        '
        'Scope_SplitC.Panel2
        '
        Me.Scope_SplitC.Panel2.Controls.Add(Me.PopUpDataGridView)
        Me.Scope_SplitC.Size = New System.Drawing.Size(682, 434)
        Me.Scope_SplitC.SplitterDistance = 372
        Me.Scope_SplitC.TabIndex = 1
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.ChartControl_Scope, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.CursorsVal_ListView, 0, 1)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 82.25806!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 17.74194!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(682, 372)
        Me.TableLayoutPanel3.TabIndex = 3
        '
        'CursorsVal_ListView
        '
        Me.CursorsVal_ListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.HeadHeader, Me.XHeader, Me.YHeader})
        Me.CursorsVal_ListView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CursorsVal_ListView.Font = New System.Drawing.Font("Segoe UI Semilight", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CursorsVal_ListView.HideSelection = False
        Me.CursorsVal_ListView.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1, ListViewItem2, ListViewItem3})
        Me.CursorsVal_ListView.Location = New System.Drawing.Point(3, 308)
        Me.CursorsVal_ListView.Name = "CursorsVal_ListView"
        Me.CursorsVal_ListView.Size = New System.Drawing.Size(676, 61)
        Me.CursorsVal_ListView.TabIndex = 1
        Me.CursorsVal_ListView.UseCompatibleStateImageBehavior = False
        Me.CursorsVal_ListView.View = System.Windows.Forms.View.Details
        '
        'HeadHeader
        '
        Me.HeadHeader.Text = ""
        Me.HeadHeader.Width = 70
        '
        'XHeader
        '
        Me.XHeader.Text = "X:"
        Me.XHeader.Width = 80
        '
        'YHeader
        '
        Me.YHeader.Text = "Y:"
        Me.YHeader.Width = 80
        '
        'Scope
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(682, 434)
        Me.Controls.Add(Me.Scope_SplitC)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.IconOptions.Image = My.Resources.Resources.C_128
        Me.Name = "Scope"
        Me.Text = "Scope"
        CType(ConstantLine1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(ConstantLine2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SplineSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl_Scope, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopUpDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Scope_SplitC.Panel1.ResumeLayout(False)
        Me.Scope_SplitC.Panel2.ResumeLayout(False)
        CType(Me.Scope_SplitC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Scope_SplitC.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ChartControl_Scope As DevExpress.XtraCharts.ChartControl
    Friend WithEvents PopUpDataGridView As DataGridView
    Friend WithEvents Scope_SplitC As SplitContainer
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents Parameter As DataGridViewTextBoxColumn
    Friend WithEvents Max As DataGridViewTextBoxColumn
    Friend WithEvents Min As DataGridViewTextBoxColumn
    Friend WithEvents Mean As DataGridViewTextBoxColumn
    Friend WithEvents PeaktoPeak As DataGridViewTextBoxColumn
    Friend WithEvents RMS As DataGridViewTextBoxColumn
    Friend WithEvents CursorsVal_ListView As ListView
    Friend WithEvents HeadHeader As ColumnHeader
    Friend WithEvents XHeader As ColumnHeader
    Friend WithEvents YHeader As ColumnHeader
End Class
