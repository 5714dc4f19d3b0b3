<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class User_Parameters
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(User_Parameters))
        Me.Axis_MotionParameters = New System.Windows.Forms.GroupBox()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.AX1TablePanel = New System.Windows.Forms.TableLayoutPanel()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.I2TPrTypeAX1 = New DevExpress.XtraEditors.TextEdit()
        Me.I2TTimeAX1 = New DevExpress.XtraEditors.TextEdit()
        Me.NegTorqueLimitAX1 = New DevExpress.XtraEditors.TextEdit()
        Me.PosTorqueLimitAX1 = New DevExpress.XtraEditors.TextEdit()
        Me.VelErrRadTimeAX1 = New DevExpress.XtraEditors.TextEdit()
        Me.PosRadiusAX1 = New DevExpress.XtraEditors.TextEdit()
        Me.VelRadiusAX1 = New DevExpress.XtraEditors.TextEdit()
        Me.VelThreshAX1 = New DevExpress.XtraEditors.TextEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ErrWindowAX1 = New DevExpress.XtraEditors.TextEdit()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.ErrTimeoutAX1 = New DevExpress.XtraEditors.TextEdit()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.PosRadTimeAX1 = New DevExpress.XtraEditors.TextEdit()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.VelThrTimeAX1 = New DevExpress.XtraEditors.TextEdit()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.VelErrRadiusAX1 = New DevExpress.XtraEditors.TextEdit()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.VelRadTimeAX1 = New DevExpress.XtraEditors.TextEdit()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.OvervelocityAX1 = New DevExpress.XtraEditors.TextEdit()
        Me.MaxIntVelAX1 = New DevExpress.XtraEditors.TextEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RefreshButton = New DevExpress.XtraEditors.SimpleButton()
        Me.BehaviorManager1 = New DevExpress.Utils.Behaviors.BehaviorManager(Me.components)
        Me.Axis_MotionParameters.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.AX1TablePanel.SuspendLayout()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I2TPrTypeAX1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.I2TTimeAX1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NegTorqueLimitAX1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PosTorqueLimitAX1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VelErrRadTimeAX1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PosRadiusAX1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VelRadiusAX1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VelThreshAX1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrWindowAX1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrTimeoutAX1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PosRadTimeAX1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VelThrTimeAX1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VelErrRadiusAX1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VelRadTimeAX1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OvervelocityAX1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaxIntVelAX1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Axis_MotionParameters
        '
        Me.Axis_MotionParameters.Controls.Add(Me.SplitContainer1)
        Me.Axis_MotionParameters.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Axis_MotionParameters.Font = New System.Drawing.Font("Segoe UI Light", 13.0!)
        Me.Axis_MotionParameters.Location = New System.Drawing.Point(0, 0)
        Me.Axis_MotionParameters.Name = "Axis_MotionParameters"
        Me.Axis_MotionParameters.Size = New System.Drawing.Size(784, 384)
        Me.Axis_MotionParameters.TabIndex = 0
        Me.Axis_MotionParameters.TabStop = False
        Me.Axis_MotionParameters.Text = "Motion Parameters"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 27)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.AX1TablePanel)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.RefreshButton)
        Me.SplitContainer1.Size = New System.Drawing.Size(778, 354)
        Me.SplitContainer1.SplitterDistance = 576
        Me.SplitContainer1.TabIndex = 2
        '
        'AX1TablePanel
        '
        Me.AX1TablePanel.AutoScroll = True
        Me.AX1TablePanel.ColumnCount = 3
        Me.AX1TablePanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 36.65944!))
        Me.AX1TablePanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 29.06725!))
        Me.AX1TablePanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 34.27332!))
        Me.AX1TablePanel.Controls.Add(Me.Label34, 2, 16)
        Me.AX1TablePanel.Controls.Add(Me.TextEdit1, 1, 16)
        Me.AX1TablePanel.Controls.Add(Me.Label33, 0, 16)
        Me.AX1TablePanel.Controls.Add(Me.Label32, 2, 15)
        Me.AX1TablePanel.Controls.Add(Me.Label31, 2, 13)
        Me.AX1TablePanel.Controls.Add(Me.Label30, 2, 12)
        Me.AX1TablePanel.Controls.Add(Me.Label29, 2, 14)
        Me.AX1TablePanel.Controls.Add(Me.Label27, 2, 10)
        Me.AX1TablePanel.Controls.Add(Me.Label23, 2, 6)
        Me.AX1TablePanel.Controls.Add(Me.Label22, 2, 5)
        Me.AX1TablePanel.Controls.Add(Me.Label21, 2, 4)
        Me.AX1TablePanel.Controls.Add(Me.Label19, 2, 2)
        Me.AX1TablePanel.Controls.Add(Me.Label16, 0, 15)
        Me.AX1TablePanel.Controls.Add(Me.Label15, 0, 14)
        Me.AX1TablePanel.Controls.Add(Me.Label14, 0, 13)
        Me.AX1TablePanel.Controls.Add(Me.Label13, 0, 12)
        Me.AX1TablePanel.Controls.Add(Me.Label11, 0, 10)
        Me.AX1TablePanel.Controls.Add(Me.Label7, 0, 6)
        Me.AX1TablePanel.Controls.Add(Me.Label6, 0, 5)
        Me.AX1TablePanel.Controls.Add(Me.Label3, 0, 2)
        Me.AX1TablePanel.Controls.Add(Me.I2TPrTypeAX1, 1, 15)
        Me.AX1TablePanel.Controls.Add(Me.I2TTimeAX1, 1, 14)
        Me.AX1TablePanel.Controls.Add(Me.NegTorqueLimitAX1, 1, 13)
        Me.AX1TablePanel.Controls.Add(Me.PosTorqueLimitAX1, 1, 12)
        Me.AX1TablePanel.Controls.Add(Me.VelErrRadTimeAX1, 1, 10)
        Me.AX1TablePanel.Controls.Add(Me.PosRadiusAX1, 1, 2)
        Me.AX1TablePanel.Controls.Add(Me.VelRadiusAX1, 1, 5)
        Me.AX1TablePanel.Controls.Add(Me.VelThreshAX1, 1, 6)
        Me.AX1TablePanel.Controls.Add(Me.Label2, 0, 0)
        Me.AX1TablePanel.Controls.Add(Me.ErrWindowAX1, 1, 0)
        Me.AX1TablePanel.Controls.Add(Me.Label18, 2, 0)
        Me.AX1TablePanel.Controls.Add(Me.Label24, 2, 1)
        Me.AX1TablePanel.Controls.Add(Me.ErrTimeoutAX1, 1, 1)
        Me.AX1TablePanel.Controls.Add(Me.Label8, 0, 1)
        Me.AX1TablePanel.Controls.Add(Me.Label25, 2, 3)
        Me.AX1TablePanel.Controls.Add(Me.PosRadTimeAX1, 1, 3)
        Me.AX1TablePanel.Controls.Add(Me.Label9, 0, 3)
        Me.AX1TablePanel.Controls.Add(Me.Label26, 2, 7)
        Me.AX1TablePanel.Controls.Add(Me.VelThrTimeAX1, 1, 7)
        Me.AX1TablePanel.Controls.Add(Me.Label10, 0, 7)
        Me.AX1TablePanel.Controls.Add(Me.Label4, 0, 9)
        Me.AX1TablePanel.Controls.Add(Me.VelErrRadiusAX1, 1, 9)
        Me.AX1TablePanel.Controls.Add(Me.Label20, 2, 9)
        Me.AX1TablePanel.Controls.Add(Me.Label17, 2, 11)
        Me.AX1TablePanel.Controls.Add(Me.Label28, 2, 8)
        Me.AX1TablePanel.Controls.Add(Me.VelRadTimeAX1, 1, 8)
        Me.AX1TablePanel.Controls.Add(Me.Label12, 0, 8)
        Me.AX1TablePanel.Controls.Add(Me.OvervelocityAX1, 1, 11)
        Me.AX1TablePanel.Controls.Add(Me.MaxIntVelAX1, 1, 4)
        Me.AX1TablePanel.Controls.Add(Me.Label5, 0, 11)
        Me.AX1TablePanel.Controls.Add(Me.Label1, 0, 4)
        Me.AX1TablePanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AX1TablePanel.Location = New System.Drawing.Point(0, 0)
        Me.AX1TablePanel.Name = "AX1TablePanel"
        Me.AX1TablePanel.RowCount = 17
        Me.AX1TablePanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.AX1TablePanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.AX1TablePanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.AX1TablePanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.AX1TablePanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.AX1TablePanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.AX1TablePanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.AX1TablePanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.AX1TablePanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.AX1TablePanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.AX1TablePanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.AX1TablePanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.AX1TablePanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.AX1TablePanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.AX1TablePanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.AX1TablePanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.AX1TablePanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.AX1TablePanel.Size = New System.Drawing.Size(576, 354)
        Me.AX1TablePanel.TabIndex = 1
        '
        'Label34
        '
        Me.Label34.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label34.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label34.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label34.Location = New System.Drawing.Point(397, 814)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(202, 21)
        Me.Label34.TabIndex = 162
        Me.Label34.Text = "User Unit"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextEdit1
        '
        Me.TextEdit1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TextEdit1.EditValue = "0"
        Me.TextEdit1.Location = New System.Drawing.Point(288, 813)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit1.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.TextEdit1.Properties.MaskSettings.Set("mask", "d")
        Me.TextEdit1.Properties.MaskSettings.Set("valueType", GetType(Integer))
        Me.TextEdit1.Properties.UseMaskAsDisplayFormat = True
        Me.TextEdit1.Size = New System.Drawing.Size(103, 24)
        Me.TextEdit1.TabIndex = 131
        '
        'Label33
        '
        Me.Label33.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label33.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label33.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label33.Location = New System.Drawing.Point(3, 815)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(214, 20)
        Me.Label33.TabIndex = 161
        Me.Label33.Text = "Quickstop Option Code:"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label32
        '
        Me.Label32.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label32.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label32.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label32.Location = New System.Drawing.Point(397, 765)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(202, 20)
        Me.Label32.TabIndex = 160
        Me.Label32.Text = "Enum"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label31.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label31.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label31.Location = New System.Drawing.Point(397, 664)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(202, 21)
        Me.Label31.TabIndex = 159
        Me.Label31.Text = "%"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label30.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label30.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label30.Location = New System.Drawing.Point(397, 614)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(202, 21)
        Me.Label30.TabIndex = 158
        Me.Label30.Text = "%"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label29.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label29.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label29.Location = New System.Drawing.Point(397, 715)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(202, 20)
        Me.Label29.TabIndex = 157
        Me.Label29.Text = "ms"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label27.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label27.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label27.Location = New System.Drawing.Point(397, 514)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(202, 21)
        Me.Label27.TabIndex = 155
        Me.Label27.Text = "ms"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label23.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label23.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label23.Location = New System.Drawing.Point(397, 314)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(202, 21)
        Me.Label23.TabIndex = 151
        Me.Label23.Text = "User Unit"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label22.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label22.Location = New System.Drawing.Point(397, 264)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(202, 21)
        Me.Label22.TabIndex = 150
        Me.Label22.Text = "User Unit"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label21.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label21.Location = New System.Drawing.Point(397, 214)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(202, 21)
        Me.Label21.TabIndex = 149
        Me.Label21.Text = "User Unit"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label19.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label19.Location = New System.Drawing.Point(397, 114)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(202, 21)
        Me.Label19.TabIndex = 147
        Me.Label19.Text = "User Unit"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label16.Location = New System.Drawing.Point(3, 765)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(214, 20)
        Me.Label16.TabIndex = 144
        Me.Label16.Text = "I2t Protection Type:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label15.Location = New System.Drawing.Point(3, 715)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(214, 20)
        Me.Label15.TabIndex = 143
        Me.Label15.Text = "I2t Time:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label14.Location = New System.Drawing.Point(3, 664)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(214, 21)
        Me.Label14.TabIndex = 142
        Me.Label14.Text = "Negative Torque Limit:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label13.Location = New System.Drawing.Point(3, 614)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(214, 21)
        Me.Label13.TabIndex = 141
        Me.Label13.Text = "Positive Torque Limit:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label11.Location = New System.Drawing.Point(3, 514)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(214, 21)
        Me.Label11.TabIndex = 139
        Me.Label11.Text = "Velocity Error Radius Time:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label7.Location = New System.Drawing.Point(3, 314)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(214, 21)
        Me.Label7.TabIndex = 135
        Me.Label7.Text = "Velocity Threshold:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label6.Location = New System.Drawing.Point(3, 264)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(214, 21)
        Me.Label6.TabIndex = 134
        Me.Label6.Text = "Velocity Radius:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label3.Location = New System.Drawing.Point(103, 114)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(114, 21)
        Me.Label3.TabIndex = 131
        Me.Label3.Text = "Position Radius:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'I2TPrTypeAX1
        '
        Me.I2TPrTypeAX1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.I2TPrTypeAX1.EditValue = "0"
        Me.I2TPrTypeAX1.Location = New System.Drawing.Point(288, 763)
        Me.I2TPrTypeAX1.Name = "I2TPrTypeAX1"
        Me.I2TPrTypeAX1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.I2TPrTypeAX1.Properties.Appearance.Options.UseFont = True
        Me.I2TPrTypeAX1.Properties.Appearance.Options.UseTextOptions = True
        Me.I2TPrTypeAX1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.I2TPrTypeAX1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.I2TPrTypeAX1.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.I2TPrTypeAX1.Properties.MaskSettings.Set("mask", "d")
        Me.I2TPrTypeAX1.Properties.MaskSettings.Set("valueType", GetType(Integer))
        Me.I2TPrTypeAX1.Properties.UseMaskAsDisplayFormat = True
        Me.I2TPrTypeAX1.Size = New System.Drawing.Size(103, 24)
        Me.I2TPrTypeAX1.TabIndex = 128
        '
        'I2TTimeAX1
        '
        Me.I2TTimeAX1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.I2TTimeAX1.EditValue = "0"
        Me.I2TTimeAX1.Location = New System.Drawing.Point(288, 713)
        Me.I2TTimeAX1.Name = "I2TTimeAX1"
        Me.I2TTimeAX1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.I2TTimeAX1.Properties.Appearance.Options.UseFont = True
        Me.I2TTimeAX1.Properties.Appearance.Options.UseTextOptions = True
        Me.I2TTimeAX1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.I2TTimeAX1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.I2TTimeAX1.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.I2TTimeAX1.Properties.MaskSettings.Set("mask", "d")
        Me.I2TTimeAX1.Properties.MaskSettings.Set("valueType", GetType(Integer))
        Me.I2TTimeAX1.Properties.UseMaskAsDisplayFormat = True
        Me.I2TTimeAX1.Size = New System.Drawing.Size(103, 24)
        Me.I2TTimeAX1.TabIndex = 17
        '
        'NegTorqueLimitAX1
        '
        Me.NegTorqueLimitAX1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.NegTorqueLimitAX1.EditValue = "0"
        Me.NegTorqueLimitAX1.Location = New System.Drawing.Point(288, 663)
        Me.NegTorqueLimitAX1.Name = "NegTorqueLimitAX1"
        Me.NegTorqueLimitAX1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.NegTorqueLimitAX1.Properties.Appearance.Options.UseFont = True
        Me.NegTorqueLimitAX1.Properties.Appearance.Options.UseTextOptions = True
        Me.NegTorqueLimitAX1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.NegTorqueLimitAX1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.NegTorqueLimitAX1.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.NegTorqueLimitAX1.Properties.MaskSettings.Set("mask", "d")
        Me.NegTorqueLimitAX1.Properties.MaskSettings.Set("valueType", GetType(Integer))
        Me.NegTorqueLimitAX1.Properties.UseMaskAsDisplayFormat = True
        Me.NegTorqueLimitAX1.Size = New System.Drawing.Size(103, 24)
        Me.NegTorqueLimitAX1.TabIndex = 127
        '
        'PosTorqueLimitAX1
        '
        Me.PosTorqueLimitAX1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.PosTorqueLimitAX1.EditValue = "0"
        Me.PosTorqueLimitAX1.Location = New System.Drawing.Point(288, 613)
        Me.PosTorqueLimitAX1.Name = "PosTorqueLimitAX1"
        Me.PosTorqueLimitAX1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.PosTorqueLimitAX1.Properties.Appearance.Options.UseFont = True
        Me.PosTorqueLimitAX1.Properties.Appearance.Options.UseTextOptions = True
        Me.PosTorqueLimitAX1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PosTorqueLimitAX1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PosTorqueLimitAX1.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.PosTorqueLimitAX1.Properties.MaskSettings.Set("mask", "d")
        Me.PosTorqueLimitAX1.Properties.MaskSettings.Set("valueType", GetType(Integer))
        Me.PosTorqueLimitAX1.Properties.UseMaskAsDisplayFormat = True
        Me.PosTorqueLimitAX1.Size = New System.Drawing.Size(103, 24)
        Me.PosTorqueLimitAX1.TabIndex = 126
        '
        'VelErrRadTimeAX1
        '
        Me.VelErrRadTimeAX1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.VelErrRadTimeAX1.EditValue = "0"
        Me.VelErrRadTimeAX1.Location = New System.Drawing.Point(288, 513)
        Me.VelErrRadTimeAX1.Name = "VelErrRadTimeAX1"
        Me.VelErrRadTimeAX1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.VelErrRadTimeAX1.Properties.Appearance.Options.UseFont = True
        Me.VelErrRadTimeAX1.Properties.Appearance.Options.UseTextOptions = True
        Me.VelErrRadTimeAX1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.VelErrRadTimeAX1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.VelErrRadTimeAX1.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.VelErrRadTimeAX1.Properties.MaskSettings.Set("mask", "d")
        Me.VelErrRadTimeAX1.Properties.MaskSettings.Set("valueType", GetType(Integer))
        Me.VelErrRadTimeAX1.Properties.UseMaskAsDisplayFormat = True
        Me.VelErrRadTimeAX1.Size = New System.Drawing.Size(103, 24)
        Me.VelErrRadTimeAX1.TabIndex = 49
        '
        'PosRadiusAX1
        '
        Me.PosRadiusAX1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.PosRadiusAX1.EditValue = "0"
        Me.PosRadiusAX1.Location = New System.Drawing.Point(288, 113)
        Me.PosRadiusAX1.Name = "PosRadiusAX1"
        Me.PosRadiusAX1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.PosRadiusAX1.Properties.Appearance.Options.UseFont = True
        Me.PosRadiusAX1.Properties.Appearance.Options.UseTextOptions = True
        Me.PosRadiusAX1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PosRadiusAX1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PosRadiusAX1.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.PosRadiusAX1.Properties.MaskSettings.Set("mask", "d")
        Me.PosRadiusAX1.Properties.MaskSettings.Set("valueType", GetType(Integer))
        Me.PosRadiusAX1.Properties.UseMaskAsDisplayFormat = True
        Me.PosRadiusAX1.Size = New System.Drawing.Size(103, 24)
        Me.PosRadiusAX1.TabIndex = 36
        Me.PosRadiusAX1.ToolTipAnchor = DevExpress.Utils.ToolTipAnchor.Cursor
        '
        'VelRadiusAX1
        '
        Me.VelRadiusAX1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.VelRadiusAX1.EditValue = "0"
        Me.VelRadiusAX1.Location = New System.Drawing.Point(288, 263)
        Me.VelRadiusAX1.Name = "VelRadiusAX1"
        Me.VelRadiusAX1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.VelRadiusAX1.Properties.Appearance.Options.UseFont = True
        Me.VelRadiusAX1.Properties.Appearance.Options.UseTextOptions = True
        Me.VelRadiusAX1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.VelRadiusAX1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.VelRadiusAX1.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.VelRadiusAX1.Properties.MaskSettings.Set("mask", "d")
        Me.VelRadiusAX1.Properties.MaskSettings.Set("valueType", GetType(Integer))
        Me.VelRadiusAX1.Size = New System.Drawing.Size(103, 24)
        Me.VelRadiusAX1.TabIndex = 42
        Me.VelRadiusAX1.ToolTipAnchor = DevExpress.Utils.ToolTipAnchor.Cursor
        '
        'VelThreshAX1
        '
        Me.VelThreshAX1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.VelThreshAX1.EditValue = "0"
        Me.VelThreshAX1.Location = New System.Drawing.Point(288, 313)
        Me.VelThreshAX1.Name = "VelThreshAX1"
        Me.VelThreshAX1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.VelThreshAX1.Properties.Appearance.Options.UseFont = True
        Me.VelThreshAX1.Properties.Appearance.Options.UseTextOptions = True
        Me.VelThreshAX1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.VelThreshAX1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.VelThreshAX1.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.VelThreshAX1.Properties.MaskSettings.Set("mask", "d")
        Me.VelThreshAX1.Properties.MaskSettings.Set("valueType", GetType(Integer))
        Me.VelThreshAX1.Properties.UseMaskAsDisplayFormat = True
        Me.VelThreshAX1.Size = New System.Drawing.Size(103, 24)
        Me.VelThreshAX1.TabIndex = 44
        Me.VelThreshAX1.ToolTipAnchor = DevExpress.Utils.ToolTipAnchor.Cursor
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(3, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(214, 21)
        Me.Label2.TabIndex = 130
        Me.Label2.Text = "Following Error Window:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ErrWindowAX1
        '
        Me.ErrWindowAX1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.ErrWindowAX1.EditValue = "0"
        Me.ErrWindowAX1.Location = New System.Drawing.Point(288, 13)
        Me.ErrWindowAX1.Name = "ErrWindowAX1"
        Me.ErrWindowAX1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.ErrWindowAX1.Properties.Appearance.Options.UseFont = True
        Me.ErrWindowAX1.Properties.Appearance.Options.UseTextOptions = True
        Me.ErrWindowAX1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ErrWindowAX1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ErrWindowAX1.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.ErrWindowAX1.Properties.MaskSettings.Set("mask", "d")
        Me.ErrWindowAX1.Properties.MaskSettings.Set("valueType", GetType(Integer))
        Me.ErrWindowAX1.Properties.MaskSettings.Set("hideInsignificantZeros", True)
        Me.ErrWindowAX1.Properties.UseMaskAsDisplayFormat = True
        Me.ErrWindowAX1.Size = New System.Drawing.Size(103, 24)
        Me.ErrWindowAX1.TabIndex = 34
        Me.ErrWindowAX1.ToolTipAnchor = DevExpress.Utils.ToolTipAnchor.Cursor
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.Location = New System.Drawing.Point(397, 14)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(202, 21)
        Me.Label18.TabIndex = 146
        Me.Label18.Text = "User Unit"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label24.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label24.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label24.Location = New System.Drawing.Point(397, 64)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(202, 21)
        Me.Label24.TabIndex = 152
        Me.Label24.Text = "ms"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ErrTimeoutAX1
        '
        Me.ErrTimeoutAX1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.ErrTimeoutAX1.EditValue = "0"
        Me.ErrTimeoutAX1.Location = New System.Drawing.Point(288, 63)
        Me.ErrTimeoutAX1.Name = "ErrTimeoutAX1"
        Me.ErrTimeoutAX1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.ErrTimeoutAX1.Properties.Appearance.Options.UseFont = True
        Me.ErrTimeoutAX1.Properties.Appearance.Options.UseTextOptions = True
        Me.ErrTimeoutAX1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ErrTimeoutAX1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ErrTimeoutAX1.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.ErrTimeoutAX1.Properties.MaskSettings.Set("mask", "d")
        Me.ErrTimeoutAX1.Properties.MaskSettings.Set("valueType", GetType(Integer))
        Me.ErrTimeoutAX1.Properties.UseMaskAsDisplayFormat = True
        Me.ErrTimeoutAX1.Size = New System.Drawing.Size(103, 24)
        Me.ErrTimeoutAX1.TabIndex = 46
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label8.Location = New System.Drawing.Point(3, 64)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(214, 21)
        Me.Label8.TabIndex = 136
        Me.Label8.Text = "Following Error Timeout:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label25.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label25.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.Location = New System.Drawing.Point(397, 164)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(202, 21)
        Me.Label25.TabIndex = 153
        Me.Label25.Text = "ms"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PosRadTimeAX1
        '
        Me.PosRadTimeAX1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.PosRadTimeAX1.EditValue = "0"
        Me.PosRadTimeAX1.Location = New System.Drawing.Point(288, 163)
        Me.PosRadTimeAX1.Name = "PosRadTimeAX1"
        Me.PosRadTimeAX1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.PosRadTimeAX1.Properties.Appearance.Options.UseFont = True
        Me.PosRadTimeAX1.Properties.Appearance.Options.UseTextOptions = True
        Me.PosRadTimeAX1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PosRadTimeAX1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PosRadTimeAX1.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.PosRadTimeAX1.Properties.MaskSettings.Set("mask", "d")
        Me.PosRadTimeAX1.Properties.MaskSettings.Set("valueType", GetType(Integer))
        Me.PosRadTimeAX1.Properties.UseMaskAsDisplayFormat = True
        Me.PosRadTimeAX1.Size = New System.Drawing.Size(103, 24)
        Me.PosRadTimeAX1.TabIndex = 47
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label9.Location = New System.Drawing.Point(3, 164)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(214, 21)
        Me.Label9.TabIndex = 137
        Me.Label9.Text = "Position Radius Time:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label26.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label26.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label26.Location = New System.Drawing.Point(397, 364)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(202, 21)
        Me.Label26.TabIndex = 154
        Me.Label26.Text = "ms"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VelThrTimeAX1
        '
        Me.VelThrTimeAX1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.VelThrTimeAX1.EditValue = "0"
        Me.VelThrTimeAX1.Location = New System.Drawing.Point(288, 363)
        Me.VelThrTimeAX1.Name = "VelThrTimeAX1"
        Me.VelThrTimeAX1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.VelThrTimeAX1.Properties.Appearance.Options.UseFont = True
        Me.VelThrTimeAX1.Properties.Appearance.Options.UseTextOptions = True
        Me.VelThrTimeAX1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.VelThrTimeAX1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.VelThrTimeAX1.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.VelThrTimeAX1.Properties.MaskSettings.Set("mask", "d")
        Me.VelThrTimeAX1.Properties.MaskSettings.Set("valueType", GetType(Integer))
        Me.VelThrTimeAX1.Properties.UseMaskAsDisplayFormat = True
        Me.VelThrTimeAX1.Size = New System.Drawing.Size(103, 24)
        Me.VelThrTimeAX1.TabIndex = 48
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label10.Location = New System.Drawing.Point(3, 364)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(214, 21)
        Me.Label10.TabIndex = 138
        Me.Label10.Text = "Velocity Threshold Time:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label4.Location = New System.Drawing.Point(3, 464)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(214, 21)
        Me.Label4.TabIndex = 132
        Me.Label4.Text = "Velocity Error Radius:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VelErrRadiusAX1
        '
        Me.VelErrRadiusAX1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.VelErrRadiusAX1.EditValue = "0"
        Me.VelErrRadiusAX1.Location = New System.Drawing.Point(288, 463)
        Me.VelErrRadiusAX1.Name = "VelErrRadiusAX1"
        Me.VelErrRadiusAX1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.VelErrRadiusAX1.Properties.Appearance.Options.UseFont = True
        Me.VelErrRadiusAX1.Properties.Appearance.Options.UseTextOptions = True
        Me.VelErrRadiusAX1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.VelErrRadiusAX1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.VelErrRadiusAX1.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.VelErrRadiusAX1.Properties.MaskSettings.Set("mask", "d")
        Me.VelErrRadiusAX1.Properties.MaskSettings.Set("valueType", GetType(Integer))
        Me.VelErrRadiusAX1.Properties.UseMaskAsDisplayFormat = True
        Me.VelErrRadiusAX1.Size = New System.Drawing.Size(103, 24)
        Me.VelErrRadiusAX1.TabIndex = 38
        Me.VelErrRadiusAX1.ToolTipAnchor = DevExpress.Utils.ToolTipAnchor.Cursor
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label20.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.Location = New System.Drawing.Point(397, 464)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(202, 21)
        Me.Label20.TabIndex = 148
        Me.Label20.Text = "User Unit"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.Location = New System.Drawing.Point(397, 564)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(202, 21)
        Me.Label17.TabIndex = 145
        Me.Label17.Text = "User Unit"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label28.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label28.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label28.Location = New System.Drawing.Point(397, 414)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(202, 21)
        Me.Label28.TabIndex = 156
        Me.Label28.Text = "ms"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VelRadTimeAX1
        '
        Me.VelRadTimeAX1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.VelRadTimeAX1.EditValue = "0"
        Me.VelRadTimeAX1.Location = New System.Drawing.Point(288, 413)
        Me.VelRadTimeAX1.Name = "VelRadTimeAX1"
        Me.VelRadTimeAX1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.VelRadTimeAX1.Properties.Appearance.Options.UseFont = True
        Me.VelRadTimeAX1.Properties.Appearance.Options.UseTextOptions = True
        Me.VelRadTimeAX1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.VelRadTimeAX1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.VelRadTimeAX1.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.VelRadTimeAX1.Properties.MaskSettings.Set("mask", "d")
        Me.VelRadTimeAX1.Properties.MaskSettings.Set("valueType", GetType(Integer))
        Me.VelRadTimeAX1.Properties.UseMaskAsDisplayFormat = True
        Me.VelRadTimeAX1.Size = New System.Drawing.Size(103, 24)
        Me.VelRadTimeAX1.TabIndex = 50
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label12.Location = New System.Drawing.Point(3, 414)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(214, 21)
        Me.Label12.TabIndex = 140
        Me.Label12.Text = "Velocity Radius Time:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OvervelocityAX1
        '
        Me.OvervelocityAX1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.OvervelocityAX1.EditValue = "0"
        Me.OvervelocityAX1.Location = New System.Drawing.Point(288, 563)
        Me.OvervelocityAX1.Name = "OvervelocityAX1"
        Me.OvervelocityAX1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.OvervelocityAX1.Properties.Appearance.Options.UseFont = True
        Me.OvervelocityAX1.Properties.Appearance.Options.UseTextOptions = True
        Me.OvervelocityAX1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.OvervelocityAX1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.OvervelocityAX1.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.OvervelocityAX1.Properties.MaskSettings.Set("mask", "d")
        Me.OvervelocityAX1.Properties.MaskSettings.Set("valueType", GetType(Integer))
        Me.OvervelocityAX1.Properties.UseMaskAsDisplayFormat = True
        Me.OvervelocityAX1.Size = New System.Drawing.Size(103, 24)
        Me.OvervelocityAX1.TabIndex = 40
        Me.OvervelocityAX1.ToolTipAnchor = DevExpress.Utils.ToolTipAnchor.Cursor
        '
        'MaxIntVelAX1
        '
        Me.MaxIntVelAX1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MaxIntVelAX1.EditValue = "0"
        Me.MaxIntVelAX1.Location = New System.Drawing.Point(288, 213)
        Me.MaxIntVelAX1.Name = "MaxIntVelAX1"
        Me.MaxIntVelAX1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.MaxIntVelAX1.Properties.Appearance.Options.UseFont = True
        Me.MaxIntVelAX1.Properties.Appearance.Options.UseTextOptions = True
        Me.MaxIntVelAX1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.MaxIntVelAX1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.MaxIntVelAX1.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.MaxIntVelAX1.Properties.MaskSettings.Set("mask", "d")
        Me.MaxIntVelAX1.Properties.MaskSettings.Set("valueType", GetType(Integer))
        Me.MaxIntVelAX1.Properties.MaxLength = 10
        Me.MaxIntVelAX1.Properties.UseMaskAsDisplayFormat = True
        Me.MaxIntVelAX1.Size = New System.Drawing.Size(103, 24)
        Me.MaxIntVelAX1.TabIndex = 32
        Me.MaxIntVelAX1.ToolTipAnchor = DevExpress.Utils.ToolTipAnchor.Cursor
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label5.Location = New System.Drawing.Point(3, 564)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(214, 21)
        Me.Label5.TabIndex = 133
        Me.Label5.Text = "Overvelocity:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label1.Location = New System.Drawing.Point(84, 214)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(133, 21)
        Me.Label1.TabIndex = 129
        Me.Label1.Text = "Max Profile Speed:"
        '
        'RefreshButton
        '
        Me.RefreshButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RefreshButton.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.RefreshButton.Appearance.Options.UseFont = True
        Me.RefreshButton.ImageOptions.Image = CType(resources.GetObject("RefreshButton.ImageOptions.Image"), System.Drawing.Image)
        Me.RefreshButton.Location = New System.Drawing.Point(4, 328)
        Me.RefreshButton.Name = "RefreshButton"
        Me.RefreshButton.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.RefreshButton.Size = New System.Drawing.Size(75, 23)
        Me.RefreshButton.TabIndex = 8
        Me.RefreshButton.Text = "Refresh"
        Me.RefreshButton.ToolTip = "Refresh Parameters"
        '
        'User_Parameters
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(784, 384)
        Me.ControlBox = False
        Me.Controls.Add(Me.Axis_MotionParameters)
        Me.Name = "User_Parameters"
        Me.ShowIcon = False
        Me.Axis_MotionParameters.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.AX1TablePanel.ResumeLayout(False)
        Me.AX1TablePanel.PerformLayout()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I2TPrTypeAX1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.I2TTimeAX1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NegTorqueLimitAX1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PosTorqueLimitAX1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VelErrRadTimeAX1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PosRadiusAX1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VelRadiusAX1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VelThreshAX1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrWindowAX1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrTimeoutAX1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PosRadTimeAX1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VelThrTimeAX1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VelErrRadiusAX1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VelRadTimeAX1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OvervelocityAX1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaxIntVelAX1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Axis_MotionParameters As System.Windows.Forms.GroupBox
    Friend WithEvents MaxIntVelAX1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents I2TPrTypeAX1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents I2TTimeAX1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NegTorqueLimitAX1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PosTorqueLimitAX1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents VelRadTimeAX1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents VelErrRadTimeAX1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents VelThrTimeAX1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PosRadTimeAX1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ErrTimeoutAX1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents VelThreshAX1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents VelRadiusAX1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents OvervelocityAX1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents VelErrRadiusAX1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PosRadiusAX1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ErrWindowAX1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BehaviorManager1 As DevExpress.Utils.Behaviors.BehaviorManager
    Friend WithEvents AX1TablePanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents RefreshButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
End Class
