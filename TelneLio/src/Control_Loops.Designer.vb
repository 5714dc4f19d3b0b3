Partial Class Control_Loops
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Control_Loops))
        Me.MetroTabPage3 = New MetroFramework.Controls.MetroTabPage()
        Me.PosLoopSplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.PosLoopSplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.PosLoopHelpButton = New MetroFramework.Controls.MetroButton()
        Me.PosLoopPictureBox = New System.Windows.Forms.PictureBox()
        Me.PositionLoopTableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.PositionLoop_GlobalGain = New DevExpress.XtraEditors.TextEdit()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.PositionLoop_Kp = New DevExpress.XtraEditors.TextEdit()
        Me.PositionLoop_VelocityFeedForward = New DevExpress.XtraEditors.TextEdit()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.TuningParamGroupBox3 = New System.Windows.Forms.GroupBox()
        Me.PositionLoopTableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.PositionLoop_Distance = New DevExpress.XtraEditors.TextEdit()
        Me.PositionLoop_Speed = New DevExpress.XtraEditors.TextEdit()
        Me.PositionLoop_Acceleration = New DevExpress.XtraEditors.TextEdit()
        Me.PositionLoop_Deceleration = New DevExpress.XtraEditors.TextEdit()
        Me.PositionLoop_LoadInertia = New DevExpress.XtraEditors.TextEdit()
        Me.PositionLoop_Resolution = New DevExpress.XtraEditors.TextEdit()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.PositionLoop_SetupScopeCheckBox = New DevExpress.XtraEditors.CheckEdit()
        Me.PosCustomResEnableCheckBox = New DevExpress.XtraEditors.CheckEdit()
        Me.PositionLoopTableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PositionLoop_Stop = New MetroFramework.Controls.MetroButton()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PositionLoop_Start = New MetroFramework.Controls.MetroButton()
        Me.PositionLoop_RefreshButton = New DevExpress.XtraEditors.SimpleButton()
        Me.MetroTabPage2 = New MetroFramework.Controls.MetroTabPage()
        Me.VelocityLoopSplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.VelocityLoopSplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.VelLoopHelpButton = New MetroFramework.Controls.MetroButton()
        Me.VelLoopPictureBox = New System.Windows.Forms.PictureBox()
        Me.VelocityLoopTableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.VelocityLoop_GlobalGain = New DevExpress.XtraEditors.TextEdit()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.VelocityLoop_OutputFilter = New DevExpress.XtraEditors.TextEdit()
        Me.VelocityLoop_Ki = New DevExpress.XtraEditors.TextEdit()
        Me.VelocityLoop_Kp = New DevExpress.XtraEditors.TextEdit()
        Me.VelocityLoop_VelocityFilter = New DevExpress.XtraEditors.TextEdit()
        Me.VelocityLoop_Friction = New DevExpress.XtraEditors.TextEdit()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.TuningParamGroupBox2 = New System.Windows.Forms.GroupBox()
        Me.VelocityLoopTableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.VelocityLoop_SetupScopeCheckBox = New DevExpress.XtraEditors.CheckEdit()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.VelocityLoop_Distance = New DevExpress.XtraEditors.TextEdit()
        Me.VelocityLoop_Speed = New DevExpress.XtraEditors.TextEdit()
        Me.VelocityLoop_Acceleration = New DevExpress.XtraEditors.TextEdit()
        Me.VelocityLoop_Deceleration = New DevExpress.XtraEditors.TextEdit()
        Me.VelocityLoop_LoadInertia = New DevExpress.XtraEditors.TextEdit()
        Me.VelocityLoop_Resolution = New DevExpress.XtraEditors.TextEdit()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.VelCustomResEnableCheckBox = New DevExpress.XtraEditors.CheckEdit()
        Me.VelocityLoopTableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.VelocityLoop_Start = New MetroFramework.Controls.MetroButton()
        Me.VelocityLoop_Stop = New MetroFramework.Controls.MetroButton()
        Me.VelocityLoop_RefreshButton = New DevExpress.XtraEditors.SimpleButton()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.CurrentLoopTabPage = New MetroFramework.Controls.MetroTabPage()
        Me.CurrentLoopSplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.CurrentLoopSplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.CurrLoopHelpButton = New MetroFramework.Controls.MetroButton()
        Me.CurrLoopPictureBox = New System.Windows.Forms.PictureBox()
        Me.CurrentLoopTableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CurrentLoop_Ki = New DevExpress.XtraEditors.TextEdit()
        Me.CurrentLoop_Kp = New DevExpress.XtraEditors.TextEdit()
        Me.CurrentLoop_CurrentFilter = New DevExpress.XtraEditors.TextEdit()
        Me.CurrentLoopSplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.TuningParamGroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CurrentLoopTableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CurrentLoop_SetupScopeCheckBox = New DevExpress.XtraEditors.CheckEdit()
        Me.CurrentLoop_Frequency = New DevExpress.XtraEditors.TextEdit()
        Me.CurrentLoop_DutyCycle = New DevExpress.XtraEditors.TextEdit()
        Me.CurrentLoop_Delay = New DevExpress.XtraEditors.TextEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CurrentLoopTableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.CurrentLoop_Stop = New MetroFramework.Controls.MetroButton()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.CurrentLoop_Start = New MetroFramework.Controls.MetroButton()
        Me.CurrentLoop_RefreshButton = New DevExpress.XtraEditors.SimpleButton()
        Me.LoopsMetroTabControl = New MetroFramework.Controls.MetroTabControl()
        Me.ControlLoopsToolTip = New MetroFramework.Components.MetroToolTip()
        Me.BehaviorManager1 = New DevExpress.Utils.Behaviors.BehaviorManager(Me.components)
        Me.MetroTabPage3.SuspendLayout()
        CType(Me.PosLoopSplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PosLoopSplitContainer1.Panel1.SuspendLayout()
        Me.PosLoopSplitContainer1.Panel2.SuspendLayout()
        Me.PosLoopSplitContainer1.SuspendLayout()
        CType(Me.PosLoopSplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PosLoopSplitContainer3.Panel1.SuspendLayout()
        Me.PosLoopSplitContainer3.Panel2.SuspendLayout()
        Me.PosLoopSplitContainer3.SuspendLayout()
        CType(Me.PosLoopPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PositionLoopTableLayoutPanel4.SuspendLayout()
        CType(Me.PositionLoop_GlobalGain.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PositionLoop_Kp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PositionLoop_VelocityFeedForward.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.TuningParamGroupBox3.SuspendLayout()
        Me.PositionLoopTableLayoutPanel.SuspendLayout()
        CType(Me.PositionLoop_Distance.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PositionLoop_Speed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PositionLoop_Acceleration.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PositionLoop_Deceleration.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PositionLoop_LoadInertia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PositionLoop_Resolution.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PositionLoop_SetupScopeCheckBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PosCustomResEnableCheckBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PositionLoopTableLayoutPanel3.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MetroTabPage2.SuspendLayout()
        CType(Me.VelocityLoopSplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VelocityLoopSplitContainer1.Panel1.SuspendLayout()
        Me.VelocityLoopSplitContainer1.Panel2.SuspendLayout()
        Me.VelocityLoopSplitContainer1.SuspendLayout()
        CType(Me.VelocityLoopSplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VelocityLoopSplitContainer2.Panel1.SuspendLayout()
        Me.VelocityLoopSplitContainer2.Panel2.SuspendLayout()
        Me.VelocityLoopSplitContainer2.SuspendLayout()
        CType(Me.VelLoopPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VelocityLoopTableLayoutPanel3.SuspendLayout()
        CType(Me.VelocityLoop_GlobalGain.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VelocityLoop_OutputFilter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VelocityLoop_Ki.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VelocityLoop_Kp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VelocityLoop_VelocityFilter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VelocityLoop_Friction.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TuningParamGroupBox2.SuspendLayout()
        Me.VelocityLoopTableLayoutPanel.SuspendLayout()
        CType(Me.VelocityLoop_SetupScopeCheckBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VelocityLoop_Distance.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VelocityLoop_Speed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VelocityLoop_Acceleration.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VelocityLoop_Deceleration.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VelocityLoop_LoadInertia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VelocityLoop_Resolution.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VelCustomResEnableCheckBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VelocityLoopTableLayoutPanel2.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CurrentLoopTabPage.SuspendLayout()
        CType(Me.CurrentLoopSplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CurrentLoopSplitContainer1.Panel1.SuspendLayout()
        Me.CurrentLoopSplitContainer1.Panel2.SuspendLayout()
        Me.CurrentLoopSplitContainer1.SuspendLayout()
        CType(Me.CurrentLoopSplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CurrentLoopSplitContainer3.Panel1.SuspendLayout()
        Me.CurrentLoopSplitContainer3.Panel2.SuspendLayout()
        Me.CurrentLoopSplitContainer3.SuspendLayout()
        CType(Me.CurrLoopPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CurrentLoopTableLayoutPanel4.SuspendLayout()
        CType(Me.CurrentLoop_Ki.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrentLoop_Kp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrentLoop_CurrentFilter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrentLoopSplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CurrentLoopSplitContainer2.Panel1.SuspendLayout()
        Me.CurrentLoopSplitContainer2.Panel2.SuspendLayout()
        Me.CurrentLoopSplitContainer2.SuspendLayout()
        Me.TuningParamGroupBox1.SuspendLayout()
        Me.CurrentLoopTableLayoutPanel1.SuspendLayout()
        CType(Me.CurrentLoop_SetupScopeCheckBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrentLoop_Frequency.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrentLoop_DutyCycle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrentLoop_Delay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CurrentLoopTableLayoutPanel3.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LoopsMetroTabControl.SuspendLayout()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'MetroTabPage3
        Me.MetroTabPage3.Controls.Add(Me.PosLoopSplitContainer1)
        Me.MetroTabPage3.HorizontalScrollbarBarColor = True
        Me.MetroTabPage3.HorizontalScrollbarHighlightOnWheel = False
        Me.MetroTabPage3.HorizontalScrollbarSize = 0
        Me.MetroTabPage3.Location = New System.Drawing.Point(4, 38)
        Me.MetroTabPage3.Name = "MetroTabPage3"
        Me.MetroTabPage3.Size = New System.Drawing.Size(777, 301)
        Me.MetroTabPage3.TabIndex = 2
        Me.MetroTabPage3.Text = "Position Loop"
        Me.ControlLoopsToolTip.SetToolTip(Me.MetroTabPage3, "Check ""Setup Scope"" to Enable this function")
        Me.MetroTabPage3.VerticalScrollbarBarColor = True
        Me.MetroTabPage3.VerticalScrollbarHighlightOnWheel = False
        Me.MetroTabPage3.VerticalScrollbarSize = 0
        'PosLoopSplitContainer1
        Me.PosLoopSplitContainer1.BackColor = System.Drawing.Color.White
        Me.PosLoopSplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PosLoopSplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.PosLoopSplitContainer1.Name = "PosLoopSplitContainer1"
        Me.PosLoopSplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        'PosLoopSplitContainer1.Panel1
        Me.PosLoopSplitContainer1.Panel1.Controls.Add(Me.PosLoopSplitContainer3)
        'PosLoopSplitContainer1.Panel2
        Me.PosLoopSplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.PosLoopSplitContainer1.Size = New System.Drawing.Size(777, 301)
        Me.PosLoopSplitContainer1.SplitterDistance = 160
        Me.PosLoopSplitContainer1.SplitterWidth = 10
        Me.PosLoopSplitContainer1.TabIndex = 3
        Me.ControlLoopsToolTip.SetToolTip(Me.PosLoopSplitContainer1, "Check ""Setup Scope"" to Enable this function")
        'PosLoopSplitContainer3
        Me.PosLoopSplitContainer3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PosLoopSplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PosLoopSplitContainer3.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.PosLoopSplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.PosLoopSplitContainer3.Margin = New System.Windows.Forms.Padding(2)
        Me.PosLoopSplitContainer3.Name = "PosLoopSplitContainer3"
        'PosLoopSplitContainer3.Panel1
        Me.PosLoopSplitContainer3.Panel1.Controls.Add(Me.PosLoopHelpButton)
        Me.PosLoopSplitContainer3.Panel1.Controls.Add(Me.PosLoopPictureBox)
        'PosLoopSplitContainer3.Panel2
        Me.PosLoopSplitContainer3.Panel2.Controls.Add(Me.PositionLoopTableLayoutPanel4)
        Me.PosLoopSplitContainer3.Size = New System.Drawing.Size(777, 160)
        Me.PosLoopSplitContainer3.SplitterDistance = 594
        Me.PosLoopSplitContainer3.SplitterWidth = 3
        Me.PosLoopSplitContainer3.TabIndex = 0
        'PosLoopHelpButton
        Me.PosLoopHelpButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PosLoopHelpButton.BackgroundImage = My.Resources.Resources.icons8_aiuto_96
        Me.PosLoopHelpButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PosLoopHelpButton.Location = New System.Drawing.Point(557, 3)
        Me.PosLoopHelpButton.Name = "PosLoopHelpButton"
        Me.PosLoopHelpButton.Size = New System.Drawing.Size(30, 30)
        Me.PosLoopHelpButton.TabIndex = 14
        Me.ControlLoopsToolTip.SetToolTip(Me.PosLoopHelpButton, "Current Loop Help")
        Me.PosLoopHelpButton.UseSelectable = True
        'PosLoopPictureBox
        Me.PosLoopPictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PosLoopPictureBox.Image = My.Resources.Resources.Position_Loop
        Me.PosLoopPictureBox.Location = New System.Drawing.Point(0, 0)
        Me.PosLoopPictureBox.Margin = New System.Windows.Forms.Padding(2)
        Me.PosLoopPictureBox.Name = "PosLoopPictureBox"
        Me.PosLoopPictureBox.Size = New System.Drawing.Size(590, 156)
        Me.PosLoopPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PosLoopPictureBox.TabIndex = 0
        Me.PosLoopPictureBox.TabStop = False
        'PositionLoopTableLayoutPanel4
        Me.PositionLoopTableLayoutPanel4.ColumnCount = 2
        Me.PositionLoopTableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.PositionLoopTableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.PositionLoopTableLayoutPanel4.Controls.Add(Me.PositionLoop_GlobalGain, 1, 2)
        Me.PositionLoopTableLayoutPanel4.Controls.Add(Me.Label40, 0, 2)
        Me.PositionLoopTableLayoutPanel4.Controls.Add(Me.Label38, 0, 1)
        Me.PositionLoopTableLayoutPanel4.Controls.Add(Me.Label37, 0, 0)
        Me.PositionLoopTableLayoutPanel4.Controls.Add(Me.PositionLoop_Kp, 1, 0)
        Me.PositionLoopTableLayoutPanel4.Controls.Add(Me.PositionLoop_VelocityFeedForward, 1, 1)
        Me.PositionLoopTableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PositionLoopTableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.PositionLoopTableLayoutPanel4.Margin = New System.Windows.Forms.Padding(2)
        Me.PositionLoopTableLayoutPanel4.Name = "PositionLoopTableLayoutPanel4"
        Me.PositionLoopTableLayoutPanel4.RowCount = 3
        Me.PositionLoopTableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.PositionLoopTableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.PositionLoopTableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.PositionLoopTableLayoutPanel4.Size = New System.Drawing.Size(176, 156)
        Me.PositionLoopTableLayoutPanel4.TabIndex = 0
        'PositionLoop_GlobalGain
        Me.PositionLoop_GlobalGain.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PositionLoop_GlobalGain.EditValue = "0"
        Me.PositionLoop_GlobalGain.Location = New System.Drawing.Point(108, 118)
        Me.PositionLoop_GlobalGain.Name = "PositionLoop_GlobalGain"
        Me.PositionLoop_GlobalGain.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.PositionLoop_GlobalGain.Properties.Appearance.Options.UseFont = True
        Me.PositionLoop_GlobalGain.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PositionLoop_GlobalGain.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.PositionLoop_GlobalGain.Properties.MaskSettings.Set("mask", "f")
        Me.PositionLoop_GlobalGain.Size = New System.Drawing.Size(65, 24)
        Me.PositionLoop_GlobalGain.TabIndex = 94
        Me.ControlLoopsToolTip.SetToolTip(Me.PositionLoop_GlobalGain, "PositionLoop_GlobalGain")
        'Label40
        Me.Label40.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Segoe UI Light", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(3, 120)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(99, 19)
        Me.Label40.TabIndex = 142
        Me.Label40.Text = "Global Gain:"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label38
        Me.Label38.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Segoe UI Light", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(3, 59)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(99, 38)
        Me.Label38.TabIndex = 138
        Me.Label38.Text = "Velocity Feedforward:"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label37
        Me.Label37.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Segoe UI Light", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(26, 16)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(76, 19)
        Me.Label37.TabIndex = 137
        Me.Label37.Text = "Position Kp:"
        'PositionLoop_Kp
        Me.PositionLoop_Kp.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PositionLoop_Kp.EditValue = "0"
        Me.PositionLoop_Kp.Location = New System.Drawing.Point(108, 14)
        Me.PositionLoop_Kp.Name = "PositionLoop_Kp"
        Me.PositionLoop_Kp.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.PositionLoop_Kp.Properties.Appearance.Options.UseFont = True
        Me.PositionLoop_Kp.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PositionLoop_Kp.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.PositionLoop_Kp.Properties.MaskSettings.Set("mask", "d")
        Me.PositionLoop_Kp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PositionLoop_Kp.Size = New System.Drawing.Size(65, 24)
        Me.PositionLoop_Kp.TabIndex = 10
        'PositionLoop_VelocityFeedForward
        Me.PositionLoop_VelocityFeedForward.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PositionLoop_VelocityFeedForward.EditValue = "0"
        Me.PositionLoop_VelocityFeedForward.Location = New System.Drawing.Point(108, 66)
        Me.PositionLoop_VelocityFeedForward.Name = "PositionLoop_VelocityFeedForward"
        Me.PositionLoop_VelocityFeedForward.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.PositionLoop_VelocityFeedForward.Properties.Appearance.Options.UseFont = True
        Me.PositionLoop_VelocityFeedForward.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PositionLoop_VelocityFeedForward.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.PositionLoop_VelocityFeedForward.Properties.MaskSettings.Set("mask", "f")
        Me.PositionLoop_VelocityFeedForward.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PositionLoop_VelocityFeedForward.Size = New System.Drawing.Size(65, 24)
        Me.PositionLoop_VelocityFeedForward.TabIndex = 11
        'SplitContainer2
        Me.SplitContainer2.BackColor = System.Drawing.Color.White
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer2.IsSplitterFixed = True
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        'SplitContainer2.Panel1
        Me.SplitContainer2.Panel1.Controls.Add(Me.TuningParamGroupBox3)
        'SplitContainer2.Panel2
        Me.SplitContainer2.Panel2.BackColor = System.Drawing.Color.White
        Me.SplitContainer2.Panel2.Controls.Add(Me.PositionLoopTableLayoutPanel3)
        Me.SplitContainer2.Size = New System.Drawing.Size(777, 131)
        Me.SplitContainer2.SplitterDistance = 436
        Me.SplitContainer2.SplitterWidth = 10
        Me.SplitContainer2.TabIndex = 1
        'TuningParamGroupBox3
        Me.TuningParamGroupBox3.BackColor = System.Drawing.Color.White
        Me.TuningParamGroupBox3.Controls.Add(Me.PositionLoopTableLayoutPanel)
        Me.TuningParamGroupBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TuningParamGroupBox3.Font = New System.Drawing.Font("Segoe UI Light", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TuningParamGroupBox3.Location = New System.Drawing.Point(0, 0)
        Me.TuningParamGroupBox3.Name = "TuningParamGroupBox3"
        Me.TuningParamGroupBox3.Size = New System.Drawing.Size(436, 131)
        Me.TuningParamGroupBox3.TabIndex = 1
        Me.TuningParamGroupBox3.TabStop = False
        Me.TuningParamGroupBox3.Text = "Tuning Parameters"
        'PositionLoopTableLayoutPanel
        Me.PositionLoopTableLayoutPanel.ColumnCount = 6
        Me.PositionLoopTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.PositionLoopTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.0!))
        Me.PositionLoopTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.0!))
        Me.PositionLoopTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.PositionLoopTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.0!))
        Me.PositionLoopTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.0!))
        Me.PositionLoopTableLayoutPanel.Controls.Add(Me.Label35, 5, 0)
        Me.PositionLoopTableLayoutPanel.Controls.Add(Me.Label1, 3, 0)
        Me.PositionLoopTableLayoutPanel.Controls.Add(Me.Label32, 2, 1)
        Me.PositionLoopTableLayoutPanel.Controls.Add(Me.Label31, 2, 0)
        Me.PositionLoopTableLayoutPanel.Controls.Add(Me.Label28, 0, 1)
        Me.PositionLoopTableLayoutPanel.Controls.Add(Me.Label27, 0, 0)
        Me.PositionLoopTableLayoutPanel.Controls.Add(Me.PositionLoop_Distance, 1, 0)
        Me.PositionLoopTableLayoutPanel.Controls.Add(Me.PositionLoop_Speed, 1, 1)
        Me.PositionLoopTableLayoutPanel.Controls.Add(Me.PositionLoop_Acceleration, 1, 2)
        Me.PositionLoopTableLayoutPanel.Controls.Add(Me.PositionLoop_Deceleration, 1, 3)
        Me.PositionLoopTableLayoutPanel.Controls.Add(Me.PositionLoop_LoadInertia, 4, 0)
        Me.PositionLoopTableLayoutPanel.Controls.Add(Me.PositionLoop_Resolution, 4, 3)
        Me.PositionLoopTableLayoutPanel.Controls.Add(Me.Label29, 0, 2)
        Me.PositionLoopTableLayoutPanel.Controls.Add(Me.Label30, 0, 3)
        Me.PositionLoopTableLayoutPanel.Controls.Add(Me.Label33, 2, 2)
        Me.PositionLoopTableLayoutPanel.Controls.Add(Me.Label34, 2, 3)
        Me.PositionLoopTableLayoutPanel.Controls.Add(Me.Label36, 5, 3)
        Me.PositionLoopTableLayoutPanel.Controls.Add(Me.PositionLoop_SetupScopeCheckBox, 4, 1)
        Me.PositionLoopTableLayoutPanel.Controls.Add(Me.PosCustomResEnableCheckBox, 4, 2)
        Me.PositionLoopTableLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PositionLoopTableLayoutPanel.Location = New System.Drawing.Point(3, 23)
        Me.PositionLoopTableLayoutPanel.Name = "PositionLoopTableLayoutPanel"
        Me.PositionLoopTableLayoutPanel.RowCount = 4
        Me.PositionLoopTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.PositionLoopTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.PositionLoopTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.PositionLoopTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.PositionLoopTableLayoutPanel.Size = New System.Drawing.Size(430, 105)
        Me.PositionLoopTableLayoutPanel.TabIndex = 0
        'Label35
        Me.Label35.AutoSize = True
        Me.Label35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label35.Font = New System.Drawing.Font("Segoe UI Light", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(378, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(49, 26)
        Me.Label35.TabIndex = 147
        Me.Label35.Text = "kg cm^2"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Light", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(216, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 26)
        Me.Label1.TabIndex = 146
        Me.Label1.Text = "Load Inertia:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label32
        Me.Label32.AutoSize = True
        Me.Label32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label32.Font = New System.Drawing.Font("Segoe UI Light", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(165, 26)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(45, 26)
        Me.Label32.TabIndex = 143
        Me.Label32.Text = "User Unit"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label31
        Me.Label31.AutoSize = True
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label31.Font = New System.Drawing.Font("Segoe UI Light", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(165, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(45, 26)
        Me.Label31.TabIndex = 142
        Me.Label31.Text = "User Unit"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label28
        Me.Label28.AutoSize = True
        Me.Label28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label28.Font = New System.Drawing.Font("Segoe UI Light", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(3, 26)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(58, 26)
        Me.Label28.TabIndex = 139
        Me.Label28.Text = "Speed:"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label27
        Me.Label27.AutoSize = True
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label27.Font = New System.Drawing.Font("Segoe UI Light", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(3, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(58, 26)
        Me.Label27.TabIndex = 138
        Me.Label27.Text = "Distance:"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'PositionLoop_Distance
        Me.PositionLoop_Distance.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PositionLoop_Distance.EditValue = "0"
        Me.PositionLoop_Distance.Location = New System.Drawing.Point(67, 3)
        Me.PositionLoop_Distance.Name = "PositionLoop_Distance"
        Me.PositionLoop_Distance.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.PositionLoop_Distance.Properties.Appearance.Options.UseFont = True
        Me.PositionLoop_Distance.Properties.Appearance.Options.UseTextOptions = True
        Me.PositionLoop_Distance.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PositionLoop_Distance.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PositionLoop_Distance.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.PositionLoop_Distance.Properties.MaskSettings.Set("mask", "d")
        Me.PositionLoop_Distance.Size = New System.Drawing.Size(92, 24)
        Me.PositionLoop_Distance.TabIndex = 86
        'PositionLoop_Speed
        Me.PositionLoop_Speed.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PositionLoop_Speed.EditValue = "0"
        Me.PositionLoop_Speed.Location = New System.Drawing.Point(67, 29)
        Me.PositionLoop_Speed.Name = "PositionLoop_Speed"
        Me.PositionLoop_Speed.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.PositionLoop_Speed.Properties.Appearance.Options.UseFont = True
        Me.PositionLoop_Speed.Properties.Appearance.Options.UseTextOptions = True
        Me.PositionLoop_Speed.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PositionLoop_Speed.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PositionLoop_Speed.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.PositionLoop_Speed.Properties.MaskSettings.Set("mask", "d")
        Me.PositionLoop_Speed.Size = New System.Drawing.Size(92, 24)
        Me.PositionLoop_Speed.TabIndex = 32
        'PositionLoop_Acceleration
        Me.PositionLoop_Acceleration.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PositionLoop_Acceleration.EditValue = "0"
        Me.PositionLoop_Acceleration.Location = New System.Drawing.Point(67, 55)
        Me.PositionLoop_Acceleration.Name = "PositionLoop_Acceleration"
        Me.PositionLoop_Acceleration.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.PositionLoop_Acceleration.Properties.Appearance.Options.UseFont = True
        Me.PositionLoop_Acceleration.Properties.Appearance.Options.UseTextOptions = True
        Me.PositionLoop_Acceleration.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PositionLoop_Acceleration.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PositionLoop_Acceleration.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.PositionLoop_Acceleration.Properties.MaskSettings.Set("mask", "d")
        Me.PositionLoop_Acceleration.Size = New System.Drawing.Size(92, 24)
        Me.PositionLoop_Acceleration.TabIndex = 26
        'PositionLoop_Deceleration
        Me.PositionLoop_Deceleration.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PositionLoop_Deceleration.EditValue = "0"
        Me.PositionLoop_Deceleration.Location = New System.Drawing.Point(67, 81)
        Me.PositionLoop_Deceleration.Name = "PositionLoop_Deceleration"
        Me.PositionLoop_Deceleration.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.PositionLoop_Deceleration.Properties.Appearance.Options.UseFont = True
        Me.PositionLoop_Deceleration.Properties.Appearance.Options.UseTextOptions = True
        Me.PositionLoop_Deceleration.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PositionLoop_Deceleration.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PositionLoop_Deceleration.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.PositionLoop_Deceleration.Properties.MaskSettings.Set("mask", "d")
        Me.PositionLoop_Deceleration.Size = New System.Drawing.Size(92, 24)
        Me.PositionLoop_Deceleration.TabIndex = 28
        'PositionLoop_LoadInertia
        Me.PositionLoop_LoadInertia.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PositionLoop_LoadInertia.EditValue = "0"
        Me.PositionLoop_LoadInertia.Location = New System.Drawing.Point(280, 3)
        Me.PositionLoop_LoadInertia.Name = "PositionLoop_LoadInertia"
        Me.PositionLoop_LoadInertia.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.PositionLoop_LoadInertia.Properties.Appearance.Options.UseFont = True
        Me.PositionLoop_LoadInertia.Properties.Appearance.Options.UseTextOptions = True
        Me.PositionLoop_LoadInertia.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PositionLoop_LoadInertia.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PositionLoop_LoadInertia.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.PositionLoop_LoadInertia.Properties.MaskSettings.Set("mask", "d")
        Me.PositionLoop_LoadInertia.Size = New System.Drawing.Size(92, 24)
        Me.PositionLoop_LoadInertia.TabIndex = 133
        'PositionLoop_Resolution
        Me.PositionLoop_Resolution.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PositionLoop_Resolution.EditValue = "0"
        Me.PositionLoop_Resolution.Location = New System.Drawing.Point(280, 81)
        Me.PositionLoop_Resolution.Name = "PositionLoop_Resolution"
        Me.PositionLoop_Resolution.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.PositionLoop_Resolution.Properties.Appearance.Options.UseFont = True
        Me.PositionLoop_Resolution.Properties.Appearance.Options.UseTextOptions = True
        Me.PositionLoop_Resolution.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PositionLoop_Resolution.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PositionLoop_Resolution.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.PositionLoop_Resolution.Properties.MaskSettings.Set("mask", "d")
        Me.PositionLoop_Resolution.Size = New System.Drawing.Size(92, 24)
        Me.PositionLoop_Resolution.TabIndex = 89
        Me.ControlLoopsToolTip.SetToolTip(Me.PositionLoop_Resolution, "Custom Resolution Value")
        'Label29
        Me.Label29.AutoSize = True
        Me.Label29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label29.Font = New System.Drawing.Font("Segoe UI Light", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(3, 52)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(58, 26)
        Me.Label29.TabIndex = 140
        Me.Label29.Text = "Acceleration:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label30
        Me.Label30.AutoSize = True
        Me.Label30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label30.Font = New System.Drawing.Font("Segoe UI Light", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(3, 78)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(58, 27)
        Me.Label30.TabIndex = 141
        Me.Label30.Text = "Deceleration:"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label33
        Me.Label33.AutoSize = True
        Me.Label33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label33.Font = New System.Drawing.Font("Segoe UI Light", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(165, 52)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(45, 26)
        Me.Label33.TabIndex = 144
        Me.Label33.Text = "User Unit"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label34
        Me.Label34.AutoSize = True
        Me.Label34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label34.Font = New System.Drawing.Font("Segoe UI Light", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(165, 78)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(45, 27)
        Me.Label34.TabIndex = 145
        Me.Label34.Text = "User Unit"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label36
        Me.Label36.AutoSize = True
        Me.Label36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label36.Font = New System.Drawing.Font("Segoe UI Light", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(378, 78)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(49, 27)
        Me.Label36.TabIndex = 148
        Me.Label36.Text = "Points"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'PositionLoop_SetupScopeCheckBox
        Me.PositionLoop_SetupScopeCheckBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PositionLoop_SetupScopeCheckBox.Location = New System.Drawing.Point(280, 29)
        Me.PositionLoop_SetupScopeCheckBox.Name = "PositionLoop_SetupScopeCheckBox"
        Me.PositionLoop_SetupScopeCheckBox.Properties.Appearance.Options.UseTextOptions = True
        Me.PositionLoop_SetupScopeCheckBox.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PositionLoop_SetupScopeCheckBox.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.PositionLoop_SetupScopeCheckBox.Properties.Caption = "Setup Scope"
        Me.PositionLoop_SetupScopeCheckBox.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PositionLoop_SetupScopeCheckBox.Properties.GlyphVerticalAlignment = DevExpress.Utils.VertAlignment.Center
        Me.PositionLoop_SetupScopeCheckBox.Size = New System.Drawing.Size(92, 21)
        Me.PositionLoop_SetupScopeCheckBox.TabIndex = 3
        Me.ControlLoopsToolTip.SetToolTip(Me.PositionLoop_SetupScopeCheckBox, "Autosetup scope channel values")
        'PosCustomResEnableCheckBox
        Me.PosCustomResEnableCheckBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PosCustomResEnableCheckBox.Location = New System.Drawing.Point(280, 55)
        Me.PosCustomResEnableCheckBox.Name = "PosCustomResEnableCheckBox"
        Me.PosCustomResEnableCheckBox.Properties.Appearance.Options.UseTextOptions = True
        Me.PosCustomResEnableCheckBox.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PosCustomResEnableCheckBox.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.PosCustomResEnableCheckBox.Properties.Caption = "Custom Res."
        Me.PosCustomResEnableCheckBox.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.PosCustomResEnableCheckBox.Properties.GlyphVerticalAlignment = DevExpress.Utils.VertAlignment.Center
        Me.PosCustomResEnableCheckBox.Size = New System.Drawing.Size(92, 21)
        Me.PosCustomResEnableCheckBox.TabIndex = 88
        Me.ControlLoopsToolTip.SetToolTip(Me.PosCustomResEnableCheckBox, "Check to Enable custom Resolution")
        'PositionLoopTableLayoutPanel3
        Me.PositionLoopTableLayoutPanel3.ColumnCount = 2
        Me.PositionLoopTableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.71429!))
        Me.PositionLoopTableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 64.28571!))
        Me.PositionLoopTableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.PositionLoopTableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.PositionLoopTableLayoutPanel3.Controls.Add(Me.PictureBox8, 0, 2)
        Me.PositionLoopTableLayoutPanel3.Controls.Add(Me.PositionLoop_Stop, 1, 2)
        Me.PositionLoopTableLayoutPanel3.Controls.Add(Me.PictureBox9, 0, 1)
        Me.PositionLoopTableLayoutPanel3.Controls.Add(Me.PositionLoop_Start, 1, 1)
        Me.PositionLoopTableLayoutPanel3.Controls.Add(Me.PositionLoop_RefreshButton, 1, 3)
        Me.PositionLoopTableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PositionLoopTableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.PositionLoopTableLayoutPanel3.Name = "PositionLoopTableLayoutPanel3"
        Me.PositionLoopTableLayoutPanel3.RowCount = 4
        Me.PositionLoopTableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.PositionLoopTableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.PositionLoopTableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.PositionLoopTableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.PositionLoopTableLayoutPanel3.Size = New System.Drawing.Size(331, 131)
        Me.PositionLoopTableLayoutPanel3.TabIndex = 1
        'PictureBox8
        Me.PictureBox8.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.PictureBox8.Image = My.Resources.Resources.icons8_stop
        Me.PictureBox8.Location = New System.Drawing.Point(85, 69)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 3
        Me.PictureBox8.TabStop = False
        'PositionLoop_Stop
        Me.PositionLoop_Stop.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PositionLoop_Stop.FontSize = MetroFramework.MetroButtonSize.Medium
        Me.PositionLoop_Stop.FontWeight = MetroFramework.MetroButtonWeight.Light
        Me.PositionLoop_Stop.Location = New System.Drawing.Point(188, 72)
        Me.PositionLoop_Stop.Name = "PositionLoop_Stop"
        Me.PositionLoop_Stop.Size = New System.Drawing.Size(72, 25)
        Me.PositionLoop_Stop.Style = MetroFramework.MetroColorStyle.Silver
        Me.PositionLoop_Stop.TabIndex = 1
        Me.PositionLoop_Stop.Text = "Stop"
        Me.PositionLoop_Stop.UseSelectable = True
        'PictureBox9
        Me.PictureBox9.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.PictureBox9.Image = My.Resources.Resources.icons8_riproduci
        Me.PictureBox9.Location = New System.Drawing.Point(85, 30)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 2
        Me.PictureBox9.TabStop = False
        'PositionLoop_Start
        Me.PositionLoop_Start.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PositionLoop_Start.FontSize = MetroFramework.MetroButtonSize.Medium
        Me.PositionLoop_Start.FontWeight = MetroFramework.MetroButtonWeight.Light
        Me.PositionLoop_Start.Location = New System.Drawing.Point(188, 33)
        Me.PositionLoop_Start.Name = "PositionLoop_Start"
        Me.PositionLoop_Start.Size = New System.Drawing.Size(72, 25)
        Me.PositionLoop_Start.Style = MetroFramework.MetroColorStyle.Silver
        Me.PositionLoop_Start.TabIndex = 0
        Me.PositionLoop_Start.Text = "Start"
        Me.PositionLoop_Start.UseSelectable = True
        'PositionLoop_RefreshButton
        Me.PositionLoop_RefreshButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PositionLoop_RefreshButton.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.PositionLoop_RefreshButton.Appearance.Options.UseFont = True
        Me.PositionLoop_RefreshButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.PositionLoop_RefreshButton.AppearanceHovered.Options.UseForeColor = True
        Me.PositionLoop_RefreshButton.ImageOptions.Image = CType(resources.GetObject("PositionLoop_RefreshButton.ImageOptions.Image"), System.Drawing.Image)
        Me.PositionLoop_RefreshButton.Location = New System.Drawing.Point(253, 107)
        Me.PositionLoop_RefreshButton.Name = "PositionLoop_RefreshButton"
        Me.PositionLoop_RefreshButton.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.PositionLoop_RefreshButton.Size = New System.Drawing.Size(75, 21)
        Me.PositionLoop_RefreshButton.TabIndex = 4
        Me.PositionLoop_RefreshButton.Text = "Refresh"
        Me.PositionLoop_RefreshButton.ToolTip = "Refresh Parameters"
        'MetroTabPage2
        Me.MetroTabPage2.Controls.Add(Me.VelocityLoopSplitContainer1)
        Me.MetroTabPage2.HorizontalScrollbarBarColor = True
        Me.MetroTabPage2.HorizontalScrollbarHighlightOnWheel = False
        Me.MetroTabPage2.HorizontalScrollbarSize = 0
        Me.MetroTabPage2.Location = New System.Drawing.Point(4, 38)
        Me.MetroTabPage2.Name = "MetroTabPage2"
        Me.MetroTabPage2.Size = New System.Drawing.Size(777, 301)
        Me.MetroTabPage2.TabIndex = 1
        Me.MetroTabPage2.Text = "Velocity Loop"
        Me.ControlLoopsToolTip.SetToolTip(Me.MetroTabPage2, "Check ""Setup Scope"" to Enable this function")
        Me.MetroTabPage2.VerticalScrollbarBarColor = True
        Me.MetroTabPage2.VerticalScrollbarHighlightOnWheel = False
        Me.MetroTabPage2.VerticalScrollbarSize = 0
        'VelocityLoopSplitContainer1
        Me.VelocityLoopSplitContainer1.BackColor = System.Drawing.Color.White
        Me.VelocityLoopSplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VelocityLoopSplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.VelocityLoopSplitContainer1.Name = "VelocityLoopSplitContainer1"
        Me.VelocityLoopSplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        'VelocityLoopSplitContainer1.Panel1
        Me.VelocityLoopSplitContainer1.Panel1.Controls.Add(Me.VelocityLoopSplitContainer2)
        'VelocityLoopSplitContainer1.Panel2
        Me.VelocityLoopSplitContainer1.Panel2.Controls.Add(Me.SplitContainer1)
        Me.VelocityLoopSplitContainer1.Size = New System.Drawing.Size(777, 301)
        Me.VelocityLoopSplitContainer1.SplitterDistance = 160
        Me.VelocityLoopSplitContainer1.SplitterWidth = 10
        Me.VelocityLoopSplitContainer1.TabIndex = 2
        Me.ControlLoopsToolTip.SetToolTip(Me.VelocityLoopSplitContainer1, "Check ""Setup Scope"" to Enable this function")
        'VelocityLoopSplitContainer2
        Me.VelocityLoopSplitContainer2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VelocityLoopSplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VelocityLoopSplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.VelocityLoopSplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.VelocityLoopSplitContainer2.Margin = New System.Windows.Forms.Padding(2)
        Me.VelocityLoopSplitContainer2.Name = "VelocityLoopSplitContainer2"
        'VelocityLoopSplitContainer2.Panel1
        Me.VelocityLoopSplitContainer2.Panel1.Controls.Add(Me.VelLoopHelpButton)
        Me.VelocityLoopSplitContainer2.Panel1.Controls.Add(Me.VelLoopPictureBox)
        'VelocityLoopSplitContainer2.Panel2
        Me.VelocityLoopSplitContainer2.Panel2.Controls.Add(Me.VelocityLoopTableLayoutPanel3)
        Me.VelocityLoopSplitContainer2.Size = New System.Drawing.Size(777, 160)
        Me.VelocityLoopSplitContainer2.SplitterDistance = 594
        Me.VelocityLoopSplitContainer2.SplitterWidth = 3
        Me.VelocityLoopSplitContainer2.TabIndex = 0
        'VelLoopHelpButton
        Me.VelLoopHelpButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VelLoopHelpButton.BackgroundImage = My.Resources.Resources.icons8_aiuto_96
        Me.VelLoopHelpButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.VelLoopHelpButton.Location = New System.Drawing.Point(557, 3)
        Me.VelLoopHelpButton.Name = "VelLoopHelpButton"
        Me.VelLoopHelpButton.Size = New System.Drawing.Size(30, 30)
        Me.VelLoopHelpButton.TabIndex = 15
        Me.ControlLoopsToolTip.SetToolTip(Me.VelLoopHelpButton, "Current Loop Help")
        Me.VelLoopHelpButton.UseSelectable = True
        'VelLoopPictureBox
        Me.VelLoopPictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VelLoopPictureBox.Image = My.Resources.Resources.Velocity_Loop
        Me.VelLoopPictureBox.Location = New System.Drawing.Point(0, 0)
        Me.VelLoopPictureBox.Margin = New System.Windows.Forms.Padding(2)
        Me.VelLoopPictureBox.Name = "VelLoopPictureBox"
        Me.VelLoopPictureBox.Size = New System.Drawing.Size(590, 156)
        Me.VelLoopPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.VelLoopPictureBox.TabIndex = 0
        Me.VelLoopPictureBox.TabStop = False
        'VelocityLoopTableLayoutPanel3
        Me.VelocityLoopTableLayoutPanel3.ColumnCount = 2
        Me.VelocityLoopTableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.VelocityLoopTableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 45.0!))
        Me.VelocityLoopTableLayoutPanel3.Controls.Add(Me.VelocityLoop_GlobalGain, 1, 5)
        Me.VelocityLoopTableLayoutPanel3.Controls.Add(Me.Label39, 0, 5)
        Me.VelocityLoopTableLayoutPanel3.Controls.Add(Me.Label15, 0, 4)
        Me.VelocityLoopTableLayoutPanel3.Controls.Add(Me.Label14, 0, 3)
        Me.VelocityLoopTableLayoutPanel3.Controls.Add(Me.Label13, 0, 2)
        Me.VelocityLoopTableLayoutPanel3.Controls.Add(Me.Label12, 0, 1)
        Me.VelocityLoopTableLayoutPanel3.Controls.Add(Me.Label11, 0, 0)
        Me.VelocityLoopTableLayoutPanel3.Controls.Add(Me.VelocityLoop_OutputFilter, 1, 4)
        Me.VelocityLoopTableLayoutPanel3.Controls.Add(Me.VelocityLoop_Ki, 1, 0)
        Me.VelocityLoopTableLayoutPanel3.Controls.Add(Me.VelocityLoop_Kp, 1, 1)
        Me.VelocityLoopTableLayoutPanel3.Controls.Add(Me.VelocityLoop_VelocityFilter, 1, 2)
        Me.VelocityLoopTableLayoutPanel3.Controls.Add(Me.VelocityLoop_Friction, 1, 3)
        Me.VelocityLoopTableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VelocityLoopTableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.VelocityLoopTableLayoutPanel3.Margin = New System.Windows.Forms.Padding(2)
        Me.VelocityLoopTableLayoutPanel3.Name = "VelocityLoopTableLayoutPanel3"
        Me.VelocityLoopTableLayoutPanel3.RowCount = 6
        Me.VelocityLoopTableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.VelocityLoopTableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.VelocityLoopTableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.VelocityLoopTableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.VelocityLoopTableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.VelocityLoopTableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.VelocityLoopTableLayoutPanel3.Size = New System.Drawing.Size(176, 156)
        Me.VelocityLoopTableLayoutPanel3.TabIndex = 0
        'VelocityLoop_GlobalGain
        Me.VelocityLoop_GlobalGain.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VelocityLoop_GlobalGain.EditValue = "0"
        Me.VelocityLoop_GlobalGain.Location = New System.Drawing.Point(99, 128)
        Me.VelocityLoop_GlobalGain.Name = "VelocityLoop_GlobalGain"
        Me.VelocityLoop_GlobalGain.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.VelocityLoop_GlobalGain.Properties.Appearance.Options.UseFont = True
        Me.VelocityLoop_GlobalGain.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.VelocityLoop_GlobalGain.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.VelocityLoop_GlobalGain.Properties.MaskSettings.Set("mask", "f")
        Me.VelocityLoop_GlobalGain.Size = New System.Drawing.Size(74, 24)
        Me.VelocityLoop_GlobalGain.TabIndex = 94
        Me.ControlLoopsToolTip.SetToolTip(Me.VelocityLoop_GlobalGain, "GG help to scale velocity Ki Kp")
        'Label39
        Me.Label39.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Segoe UI Light", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(3, 131)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(90, 19)
        Me.Label39.TabIndex = 141
        Me.Label39.Text = "Global Gain:"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ControlLoopsToolTip.SetToolTip(Me.Label39, "GG help to scale velocity Ki Kp")
        'Label15
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Segoe UI Light", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(3, 100)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(90, 25)
        Me.Label15.TabIndex = 140
        Me.Label15.Text = "Torque Filter (Hz):"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label14
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI Light", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(3, 75)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(90, 25)
        Me.Label14.TabIndex = 139
        Me.Label14.Text = "Friction Factor (mA):"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label13
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI Light", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(3, 50)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(90, 25)
        Me.Label13.TabIndex = 138
        Me.Label13.Text = "Velocity Filter (Hz):"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label12
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI Light", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(66, 28)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(27, 19)
        Me.Label12.TabIndex = 137
        Me.Label12.Text = "Kp:"
        'Label11
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI Light", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(71, 3)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(22, 19)
        Me.Label11.TabIndex = 136
        Me.Label11.Text = "Ki:"
        'VelocityLoop_OutputFilter
        Me.VelocityLoop_OutputFilter.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VelocityLoop_OutputFilter.EditValue = "0"
        Me.VelocityLoop_OutputFilter.Location = New System.Drawing.Point(99, 103)
        Me.VelocityLoop_OutputFilter.Name = "VelocityLoop_OutputFilter"
        Me.VelocityLoop_OutputFilter.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.VelocityLoop_OutputFilter.Properties.Appearance.Options.UseFont = True
        Me.VelocityLoop_OutputFilter.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.VelocityLoop_OutputFilter.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.VelocityLoop_OutputFilter.Properties.MaskSettings.Set("mask", "f")
        Me.VelocityLoop_OutputFilter.Size = New System.Drawing.Size(74, 24)
        Me.VelocityLoop_OutputFilter.TabIndex = 73
        'VelocityLoop_Ki
        Me.VelocityLoop_Ki.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VelocityLoop_Ki.EditValue = "0"
        Me.VelocityLoop_Ki.Location = New System.Drawing.Point(99, 3)
        Me.VelocityLoop_Ki.Name = "VelocityLoop_Ki"
        Me.VelocityLoop_Ki.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.VelocityLoop_Ki.Properties.Appearance.Options.UseFont = True
        Me.VelocityLoop_Ki.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.VelocityLoop_Ki.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.VelocityLoop_Ki.Properties.MaskSettings.Set("mask", "d")
        Me.VelocityLoop_Ki.Size = New System.Drawing.Size(74, 24)
        Me.VelocityLoop_Ki.TabIndex = 9
        'VelocityLoop_Kp
        Me.VelocityLoop_Kp.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VelocityLoop_Kp.EditValue = "0"
        Me.VelocityLoop_Kp.Location = New System.Drawing.Point(99, 28)
        Me.VelocityLoop_Kp.Name = "VelocityLoop_Kp"
        Me.VelocityLoop_Kp.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.VelocityLoop_Kp.Properties.Appearance.Options.UseFont = True
        Me.VelocityLoop_Kp.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.VelocityLoop_Kp.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.VelocityLoop_Kp.Properties.MaskSettings.Set("mask", "d")
        Me.VelocityLoop_Kp.Size = New System.Drawing.Size(74, 24)
        Me.VelocityLoop_Kp.TabIndex = 8
        'VelocityLoop_VelocityFilter
        Me.VelocityLoop_VelocityFilter.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VelocityLoop_VelocityFilter.EditValue = "0"
        Me.VelocityLoop_VelocityFilter.Location = New System.Drawing.Point(99, 53)
        Me.VelocityLoop_VelocityFilter.Name = "VelocityLoop_VelocityFilter"
        Me.VelocityLoop_VelocityFilter.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.VelocityLoop_VelocityFilter.Properties.Appearance.Options.UseFont = True
        Me.VelocityLoop_VelocityFilter.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.VelocityLoop_VelocityFilter.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.VelocityLoop_VelocityFilter.Properties.MaskSettings.Set("mask", "f")
        Me.VelocityLoop_VelocityFilter.Size = New System.Drawing.Size(74, 24)
        Me.VelocityLoop_VelocityFilter.TabIndex = 72
        'VelocityLoop_Friction
        Me.VelocityLoop_Friction.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VelocityLoop_Friction.EditValue = "0"
        Me.VelocityLoop_Friction.Location = New System.Drawing.Point(99, 78)
        Me.VelocityLoop_Friction.Name = "VelocityLoop_Friction"
        Me.VelocityLoop_Friction.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.VelocityLoop_Friction.Properties.Appearance.Options.UseFont = True
        Me.VelocityLoop_Friction.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.VelocityLoop_Friction.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.VelocityLoop_Friction.Properties.MaskSettings.Set("mask", "f")
        Me.VelocityLoop_Friction.Size = New System.Drawing.Size(74, 24)
        Me.VelocityLoop_Friction.TabIndex = 135
        'SplitContainer1
        Me.SplitContainer1.BackColor = System.Drawing.Color.White
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        'SplitContainer1.Panel1
        Me.SplitContainer1.Panel1.Controls.Add(Me.TuningParamGroupBox2)
        'SplitContainer1.Panel2
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.White
        Me.SplitContainer1.Panel2.Controls.Add(Me.VelocityLoopTableLayoutPanel2)
        Me.SplitContainer1.Size = New System.Drawing.Size(777, 131)
        Me.SplitContainer1.SplitterDistance = 436
        Me.SplitContainer1.SplitterWidth = 10
        Me.SplitContainer1.TabIndex = 1
        'TuningParamGroupBox2
        Me.TuningParamGroupBox2.BackColor = System.Drawing.Color.White
        Me.TuningParamGroupBox2.Controls.Add(Me.VelocityLoopTableLayoutPanel)
        Me.TuningParamGroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TuningParamGroupBox2.Font = New System.Drawing.Font("Segoe UI Light", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TuningParamGroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.TuningParamGroupBox2.Name = "TuningParamGroupBox2"
        Me.TuningParamGroupBox2.Size = New System.Drawing.Size(436, 131)
        Me.TuningParamGroupBox2.TabIndex = 0
        Me.TuningParamGroupBox2.TabStop = False
        Me.TuningParamGroupBox2.Text = "Tuning Parameters"
        'VelocityLoopTableLayoutPanel
        Me.VelocityLoopTableLayoutPanel.ColumnCount = 6
        Me.VelocityLoopTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.VelocityLoopTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.0!))
        Me.VelocityLoopTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.0!))
        Me.VelocityLoopTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.VelocityLoopTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.0!))
        Me.VelocityLoopTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.0!))
        Me.VelocityLoopTableLayoutPanel.Controls.Add(Me.Label26, 5, 3)
        Me.VelocityLoopTableLayoutPanel.Controls.Add(Me.Label25, 5, 0)
        Me.VelocityLoopTableLayoutPanel.Controls.Add(Me.Label24, 3, 0)
        Me.VelocityLoopTableLayoutPanel.Controls.Add(Me.Label21, 2, 1)
        Me.VelocityLoopTableLayoutPanel.Controls.Add(Me.Label20, 2, 0)
        Me.VelocityLoopTableLayoutPanel.Controls.Add(Me.VelocityLoop_SetupScopeCheckBox, 4, 1)
        Me.VelocityLoopTableLayoutPanel.Controls.Add(Me.Label19, 0, 3)
        Me.VelocityLoopTableLayoutPanel.Controls.Add(Me.Label17, 0, 1)
        Me.VelocityLoopTableLayoutPanel.Controls.Add(Me.Label18, 0, 2)
        Me.VelocityLoopTableLayoutPanel.Controls.Add(Me.Label16, 0, 0)
        Me.VelocityLoopTableLayoutPanel.Controls.Add(Me.VelocityLoop_Distance, 1, 0)
        Me.VelocityLoopTableLayoutPanel.Controls.Add(Me.VelocityLoop_Speed, 1, 1)
        Me.VelocityLoopTableLayoutPanel.Controls.Add(Me.VelocityLoop_Acceleration, 1, 2)
        Me.VelocityLoopTableLayoutPanel.Controls.Add(Me.VelocityLoop_Deceleration, 1, 3)
        Me.VelocityLoopTableLayoutPanel.Controls.Add(Me.VelocityLoop_LoadInertia, 4, 0)
        Me.VelocityLoopTableLayoutPanel.Controls.Add(Me.VelocityLoop_Resolution, 4, 3)
        Me.VelocityLoopTableLayoutPanel.Controls.Add(Me.Label22, 2, 2)
        Me.VelocityLoopTableLayoutPanel.Controls.Add(Me.Label23, 2, 3)
        Me.VelocityLoopTableLayoutPanel.Controls.Add(Me.VelCustomResEnableCheckBox, 4, 2)
        Me.VelocityLoopTableLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VelocityLoopTableLayoutPanel.Location = New System.Drawing.Point(3, 23)
        Me.VelocityLoopTableLayoutPanel.Name = "VelocityLoopTableLayoutPanel"
        Me.VelocityLoopTableLayoutPanel.RowCount = 4
        Me.VelocityLoopTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.VelocityLoopTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.VelocityLoopTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.VelocityLoopTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.VelocityLoopTableLayoutPanel.Size = New System.Drawing.Size(430, 105)
        Me.VelocityLoopTableLayoutPanel.TabIndex = 0
        'Label26
        Me.Label26.AutoSize = True
        Me.Label26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label26.Font = New System.Drawing.Font("Segoe UI Light", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(378, 78)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(49, 27)
        Me.Label26.TabIndex = 140
        Me.Label26.Text = "Points"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label25
        Me.Label25.AutoSize = True
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label25.Font = New System.Drawing.Font("Segoe UI Light", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(378, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(49, 26)
        Me.Label25.TabIndex = 138
        Me.Label25.Text = "kg cm^2"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label24
        Me.Label24.AutoSize = True
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label24.Font = New System.Drawing.Font("Segoe UI Light", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(216, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(58, 26)
        Me.Label24.TabIndex = 138
        Me.Label24.Text = "Load Inertia:"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label21
        Me.Label21.AutoSize = True
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label21.Font = New System.Drawing.Font("Segoe UI Light", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(165, 26)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(45, 26)
        Me.Label21.TabIndex = 139
        Me.Label21.Text = "User Unit"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label20
        Me.Label20.AutoSize = True
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label20.Font = New System.Drawing.Font("Segoe UI Light", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(165, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(45, 26)
        Me.Label20.TabIndex = 137
        Me.Label20.Text = "User Unit"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'VelocityLoop_SetupScopeCheckBox
        Me.VelocityLoop_SetupScopeCheckBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VelocityLoop_SetupScopeCheckBox.Location = New System.Drawing.Point(280, 29)
        Me.VelocityLoop_SetupScopeCheckBox.Name = "VelocityLoop_SetupScopeCheckBox"
        Me.VelocityLoop_SetupScopeCheckBox.Properties.Appearance.Options.UseTextOptions = True
        Me.VelocityLoop_SetupScopeCheckBox.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.VelocityLoop_SetupScopeCheckBox.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.VelocityLoop_SetupScopeCheckBox.Properties.Caption = "Setup Scope"
        Me.VelocityLoop_SetupScopeCheckBox.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.VelocityLoop_SetupScopeCheckBox.Properties.GlyphVerticalAlignment = DevExpress.Utils.VertAlignment.Center
        Me.VelocityLoop_SetupScopeCheckBox.Size = New System.Drawing.Size(92, 21)
        Me.VelocityLoop_SetupScopeCheckBox.TabIndex = 3
        Me.ControlLoopsToolTip.SetToolTip(Me.VelocityLoop_SetupScopeCheckBox, "Autosetup scope channel values")
        'Label19
        Me.Label19.AutoSize = True
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label19.Font = New System.Drawing.Font("Segoe UI Light", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(3, 78)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(58, 27)
        Me.Label19.TabIndex = 138
        Me.Label19.Text = "Deceleration:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label17
        Me.Label17.AutoSize = True
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label17.Font = New System.Drawing.Font("Segoe UI Light", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(3, 26)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(58, 26)
        Me.Label17.TabIndex = 138
        Me.Label17.Text = "Speed:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label18
        Me.Label18.AutoSize = True
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.Font = New System.Drawing.Font("Segoe UI Light", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(3, 52)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(58, 26)
        Me.Label18.TabIndex = 137
        Me.Label18.Text = "Acceleration:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label16
        Me.Label16.AutoSize = True
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Font = New System.Drawing.Font("Segoe UI Light", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(3, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(58, 26)
        Me.Label16.TabIndex = 137
        Me.Label16.Text = "Distance:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'VelocityLoop_Distance
        Me.VelocityLoop_Distance.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VelocityLoop_Distance.EditValue = "0"
        Me.VelocityLoop_Distance.Location = New System.Drawing.Point(67, 3)
        Me.VelocityLoop_Distance.Name = "VelocityLoop_Distance"
        Me.VelocityLoop_Distance.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.VelocityLoop_Distance.Properties.Appearance.Options.UseFont = True
        Me.VelocityLoop_Distance.Properties.Appearance.Options.UseTextOptions = True
        Me.VelocityLoop_Distance.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.VelocityLoop_Distance.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.VelocityLoop_Distance.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.VelocityLoop_Distance.Properties.MaskSettings.Set("mask", "d")
        Me.VelocityLoop_Distance.Size = New System.Drawing.Size(92, 24)
        Me.VelocityLoop_Distance.TabIndex = 86
        'VelocityLoop_Speed
        Me.VelocityLoop_Speed.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VelocityLoop_Speed.EditValue = "0"
        Me.VelocityLoop_Speed.Location = New System.Drawing.Point(67, 29)
        Me.VelocityLoop_Speed.Name = "VelocityLoop_Speed"
        Me.VelocityLoop_Speed.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.VelocityLoop_Speed.Properties.Appearance.Options.UseFont = True
        Me.VelocityLoop_Speed.Properties.Appearance.Options.UseTextOptions = True
        Me.VelocityLoop_Speed.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.VelocityLoop_Speed.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.VelocityLoop_Speed.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.VelocityLoop_Speed.Properties.MaskSettings.Set("mask", "d")
        Me.VelocityLoop_Speed.Properties.MaskSettings.Set("valueType", GetType(Integer))
        Me.VelocityLoop_Speed.Size = New System.Drawing.Size(92, 24)
        Me.VelocityLoop_Speed.TabIndex = 32
        'VelocityLoop_Acceleration
        Me.VelocityLoop_Acceleration.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VelocityLoop_Acceleration.EditValue = "0"
        Me.VelocityLoop_Acceleration.Location = New System.Drawing.Point(67, 55)
        Me.VelocityLoop_Acceleration.Name = "VelocityLoop_Acceleration"
        Me.VelocityLoop_Acceleration.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.VelocityLoop_Acceleration.Properties.Appearance.Options.UseFont = True
        Me.VelocityLoop_Acceleration.Properties.Appearance.Options.UseTextOptions = True
        Me.VelocityLoop_Acceleration.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.VelocityLoop_Acceleration.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.VelocityLoop_Acceleration.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.VelocityLoop_Acceleration.Properties.MaskSettings.Set("mask", "d")
        Me.VelocityLoop_Acceleration.Size = New System.Drawing.Size(92, 24)
        Me.VelocityLoop_Acceleration.TabIndex = 26
        'VelocityLoop_Deceleration
        Me.VelocityLoop_Deceleration.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VelocityLoop_Deceleration.EditValue = "0"
        Me.VelocityLoop_Deceleration.Location = New System.Drawing.Point(67, 81)
        Me.VelocityLoop_Deceleration.Name = "VelocityLoop_Deceleration"
        Me.VelocityLoop_Deceleration.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.VelocityLoop_Deceleration.Properties.Appearance.Options.UseFont = True
        Me.VelocityLoop_Deceleration.Properties.Appearance.Options.UseTextOptions = True
        Me.VelocityLoop_Deceleration.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.VelocityLoop_Deceleration.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.VelocityLoop_Deceleration.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.VelocityLoop_Deceleration.Properties.MaskSettings.Set("mask", "d")
        Me.VelocityLoop_Deceleration.Size = New System.Drawing.Size(92, 24)
        Me.VelocityLoop_Deceleration.TabIndex = 28
        'VelocityLoop_LoadInertia
        Me.VelocityLoop_LoadInertia.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VelocityLoop_LoadInertia.EditValue = "0"
        Me.VelocityLoop_LoadInertia.Location = New System.Drawing.Point(280, 3)
        Me.VelocityLoop_LoadInertia.Name = "VelocityLoop_LoadInertia"
        Me.VelocityLoop_LoadInertia.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.VelocityLoop_LoadInertia.Properties.Appearance.Options.UseFont = True
        Me.VelocityLoop_LoadInertia.Properties.Appearance.Options.UseTextOptions = True
        Me.VelocityLoop_LoadInertia.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.VelocityLoop_LoadInertia.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.VelocityLoop_LoadInertia.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.VelocityLoop_LoadInertia.Properties.MaskSettings.Set("mask", "f")
        Me.VelocityLoop_LoadInertia.Size = New System.Drawing.Size(92, 24)
        Me.VelocityLoop_LoadInertia.TabIndex = 133
        'VelocityLoop_Resolution
        Me.VelocityLoop_Resolution.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VelocityLoop_Resolution.EditValue = "0"
        Me.VelocityLoop_Resolution.Location = New System.Drawing.Point(280, 81)
        Me.VelocityLoop_Resolution.Name = "VelocityLoop_Resolution"
        Me.VelocityLoop_Resolution.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.VelocityLoop_Resolution.Properties.Appearance.Options.UseFont = True
        Me.VelocityLoop_Resolution.Properties.Appearance.Options.UseTextOptions = True
        Me.VelocityLoop_Resolution.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.VelocityLoop_Resolution.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.VelocityLoop_Resolution.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.VelocityLoop_Resolution.Properties.MaskSettings.Set("mask", "f")
        Me.VelocityLoop_Resolution.Size = New System.Drawing.Size(92, 24)
        Me.VelocityLoop_Resolution.TabIndex = 88
        Me.ControlLoopsToolTip.SetToolTip(Me.VelocityLoop_Resolution, "Custom Resolution Value")
        'Label22
        Me.Label22.AutoSize = True
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label22.Font = New System.Drawing.Font("Segoe UI Light", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(165, 52)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(45, 26)
        Me.Label22.TabIndex = 140
        Me.Label22.Text = "User Unit"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label23
        Me.Label23.AutoSize = True
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label23.Font = New System.Drawing.Font("Segoe UI Light", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(165, 78)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(45, 27)
        Me.Label23.TabIndex = 141
        Me.Label23.Text = "User Unit"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'VelCustomResEnableCheckBox
        Me.VelCustomResEnableCheckBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VelCustomResEnableCheckBox.Location = New System.Drawing.Point(280, 55)
        Me.VelCustomResEnableCheckBox.Name = "VelCustomResEnableCheckBox"
        Me.VelCustomResEnableCheckBox.Properties.Appearance.Options.UseTextOptions = True
        Me.VelCustomResEnableCheckBox.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.VelCustomResEnableCheckBox.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.VelCustomResEnableCheckBox.Properties.Caption = "Custom Res."
        Me.VelCustomResEnableCheckBox.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.VelCustomResEnableCheckBox.Properties.GlyphVerticalAlignment = DevExpress.Utils.VertAlignment.Center
        Me.VelCustomResEnableCheckBox.Size = New System.Drawing.Size(92, 21)
        Me.VelCustomResEnableCheckBox.TabIndex = 87
        Me.ControlLoopsToolTip.SetToolTip(Me.VelCustomResEnableCheckBox, "Check to Enable custom Resolution")
        'VelocityLoopTableLayoutPanel2
        Me.VelocityLoopTableLayoutPanel2.ColumnCount = 2
        Me.VelocityLoopTableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.71429!))
        Me.VelocityLoopTableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 64.28571!))
        Me.VelocityLoopTableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.VelocityLoopTableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.VelocityLoopTableLayoutPanel2.Controls.Add(Me.PictureBox6, 0, 2)
        Me.VelocityLoopTableLayoutPanel2.Controls.Add(Me.VelocityLoop_Start, 1, 1)
        Me.VelocityLoopTableLayoutPanel2.Controls.Add(Me.VelocityLoop_Stop, 1, 2)
        Me.VelocityLoopTableLayoutPanel2.Controls.Add(Me.VelocityLoop_RefreshButton, 1, 3)
        Me.VelocityLoopTableLayoutPanel2.Controls.Add(Me.PictureBox7, 0, 1)
        Me.VelocityLoopTableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VelocityLoopTableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.VelocityLoopTableLayoutPanel2.Name = "VelocityLoopTableLayoutPanel2"
        Me.VelocityLoopTableLayoutPanel2.RowCount = 4
        Me.VelocityLoopTableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.VelocityLoopTableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.VelocityLoopTableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.VelocityLoopTableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.VelocityLoopTableLayoutPanel2.Size = New System.Drawing.Size(331, 131)
        Me.VelocityLoopTableLayoutPanel2.TabIndex = 0
        'PictureBox6
        Me.PictureBox6.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.PictureBox6.Image = My.Resources.Resources.icons8_stop
        Me.PictureBox6.Location = New System.Drawing.Point(85, 69)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 3
        Me.PictureBox6.TabStop = False
        'VelocityLoop_Start
        Me.VelocityLoop_Start.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VelocityLoop_Start.FontSize = MetroFramework.MetroButtonSize.Medium
        Me.VelocityLoop_Start.FontWeight = MetroFramework.MetroButtonWeight.Light
        Me.VelocityLoop_Start.Location = New System.Drawing.Point(188, 33)
        Me.VelocityLoop_Start.Name = "VelocityLoop_Start"
        Me.VelocityLoop_Start.Size = New System.Drawing.Size(72, 25)
        Me.VelocityLoop_Start.Style = MetroFramework.MetroColorStyle.Silver
        Me.VelocityLoop_Start.TabIndex = 0
        Me.VelocityLoop_Start.Text = "Start"
        Me.VelocityLoop_Start.UseSelectable = True
        'VelocityLoop_Stop
        Me.VelocityLoop_Stop.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VelocityLoop_Stop.FontSize = MetroFramework.MetroButtonSize.Medium
        Me.VelocityLoop_Stop.FontWeight = MetroFramework.MetroButtonWeight.Light
        Me.VelocityLoop_Stop.Location = New System.Drawing.Point(188, 72)
        Me.VelocityLoop_Stop.Name = "VelocityLoop_Stop"
        Me.VelocityLoop_Stop.Size = New System.Drawing.Size(72, 25)
        Me.VelocityLoop_Stop.Style = MetroFramework.MetroColorStyle.Silver
        Me.VelocityLoop_Stop.TabIndex = 1
        Me.VelocityLoop_Stop.Text = "Stop"
        Me.VelocityLoop_Stop.UseSelectable = True
        'VelocityLoop_RefreshButton
        Me.VelocityLoop_RefreshButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VelocityLoop_RefreshButton.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.VelocityLoop_RefreshButton.Appearance.Options.UseFont = True
        Me.VelocityLoop_RefreshButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.VelocityLoop_RefreshButton.AppearanceHovered.Options.UseForeColor = True
        Me.VelocityLoop_RefreshButton.ImageOptions.Image = CType(resources.GetObject("VelocityLoop_RefreshButton.ImageOptions.Image"), System.Drawing.Image)
        Me.VelocityLoop_RefreshButton.Location = New System.Drawing.Point(253, 107)
        Me.VelocityLoop_RefreshButton.Name = "VelocityLoop_RefreshButton"
        Me.VelocityLoop_RefreshButton.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.VelocityLoop_RefreshButton.Size = New System.Drawing.Size(75, 21)
        Me.VelocityLoop_RefreshButton.TabIndex = 4
        Me.VelocityLoop_RefreshButton.Text = "Refresh"
        Me.VelocityLoop_RefreshButton.ToolTip = "Refresh Parameters"
        'PictureBox7
        Me.PictureBox7.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.PictureBox7.Image = My.Resources.Resources.icons8_riproduci
        Me.PictureBox7.Location = New System.Drawing.Point(85, 30)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 2
        Me.PictureBox7.TabStop = False
        'CurrentLoopTabPage
        Me.CurrentLoopTabPage.Controls.Add(Me.CurrentLoopSplitContainer1)
        Me.CurrentLoopTabPage.HorizontalScrollbarBarColor = False
        Me.CurrentLoopTabPage.HorizontalScrollbarHighlightOnWheel = False
        Me.CurrentLoopTabPage.HorizontalScrollbarSize = 0
        Me.CurrentLoopTabPage.Location = New System.Drawing.Point(4, 38)
        Me.CurrentLoopTabPage.Name = "CurrentLoopTabPage"
        Me.CurrentLoopTabPage.Size = New System.Drawing.Size(777, 301)
        Me.CurrentLoopTabPage.TabIndex = 0
        Me.CurrentLoopTabPage.Text = "Current Loop"
        Me.ControlLoopsToolTip.SetToolTip(Me.CurrentLoopTabPage, "Check ""Setup Scope"" to Enable this function")
        Me.CurrentLoopTabPage.VerticalScrollbarBarColor = False
        Me.CurrentLoopTabPage.VerticalScrollbarHighlightOnWheel = False
        Me.CurrentLoopTabPage.VerticalScrollbarSize = 0
        'CurrentLoopSplitContainer1
        Me.CurrentLoopSplitContainer1.BackColor = System.Drawing.Color.White
        Me.CurrentLoopSplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CurrentLoopSplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.CurrentLoopSplitContainer1.Name = "CurrentLoopSplitContainer1"
        Me.CurrentLoopSplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        'CurrentLoopSplitContainer1.Panel1
        Me.CurrentLoopSplitContainer1.Panel1.Controls.Add(Me.CurrentLoopSplitContainer3)
        'CurrentLoopSplitContainer1.Panel2
        Me.CurrentLoopSplitContainer1.Panel2.Controls.Add(Me.CurrentLoopSplitContainer2)
        Me.CurrentLoopSplitContainer1.Size = New System.Drawing.Size(777, 301)
        Me.CurrentLoopSplitContainer1.SplitterDistance = 160
        Me.CurrentLoopSplitContainer1.SplitterWidth = 10
        Me.CurrentLoopSplitContainer1.TabIndex = 2
        Me.ControlLoopsToolTip.SetToolTip(Me.CurrentLoopSplitContainer1, "Check ""Setup Scope"" to Enable this function")
        'CurrentLoopSplitContainer3
        Me.CurrentLoopSplitContainer3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentLoopSplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CurrentLoopSplitContainer3.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.CurrentLoopSplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.CurrentLoopSplitContainer3.Margin = New System.Windows.Forms.Padding(2)
        Me.CurrentLoopSplitContainer3.Name = "CurrentLoopSplitContainer3"
        'CurrentLoopSplitContainer3.Panel1
        Me.CurrentLoopSplitContainer3.Panel1.Controls.Add(Me.CurrLoopHelpButton)
        Me.CurrentLoopSplitContainer3.Panel1.Controls.Add(Me.CurrLoopPictureBox)
        'CurrentLoopSplitContainer3.Panel2
        Me.CurrentLoopSplitContainer3.Panel2.Controls.Add(Me.CurrentLoopTableLayoutPanel4)
        Me.CurrentLoopSplitContainer3.Size = New System.Drawing.Size(777, 160)
        Me.CurrentLoopSplitContainer3.SplitterDistance = 594
        Me.CurrentLoopSplitContainer3.SplitterWidth = 3
        Me.CurrentLoopSplitContainer3.TabIndex = 0
        'CurrLoopHelpButton
        Me.CurrLoopHelpButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CurrLoopHelpButton.BackgroundImage = My.Resources.Resources.icons8_aiuto_96
        Me.CurrLoopHelpButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CurrLoopHelpButton.Location = New System.Drawing.Point(557, 3)
        Me.CurrLoopHelpButton.Name = "CurrLoopHelpButton"
        Me.CurrLoopHelpButton.Size = New System.Drawing.Size(30, 30)
        Me.CurrLoopHelpButton.TabIndex = 16
        Me.ControlLoopsToolTip.SetToolTip(Me.CurrLoopHelpButton, "Current Loop Help")
        Me.CurrLoopHelpButton.UseSelectable = True
        'CurrLoopPictureBox
        Me.CurrLoopPictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CurrLoopPictureBox.Image = My.Resources.Resources.Current_Loop
        Me.CurrLoopPictureBox.Location = New System.Drawing.Point(0, 0)
        Me.CurrLoopPictureBox.Margin = New System.Windows.Forms.Padding(2)
        Me.CurrLoopPictureBox.Name = "CurrLoopPictureBox"
        Me.CurrLoopPictureBox.Size = New System.Drawing.Size(590, 156)
        Me.CurrLoopPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.CurrLoopPictureBox.TabIndex = 0
        Me.CurrLoopPictureBox.TabStop = False
        'CurrentLoopTableLayoutPanel4
        Me.CurrentLoopTableLayoutPanel4.ColumnCount = 2
        Me.CurrentLoopTableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.CurrentLoopTableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.CurrentLoopTableLayoutPanel4.Controls.Add(Me.Label10, 0, 2)
        Me.CurrentLoopTableLayoutPanel4.Controls.Add(Me.Label9, 0, 1)
        Me.CurrentLoopTableLayoutPanel4.Controls.Add(Me.Label8, 0, 0)
        Me.CurrentLoopTableLayoutPanel4.Controls.Add(Me.CurrentLoop_Ki, 1, 0)
        Me.CurrentLoopTableLayoutPanel4.Controls.Add(Me.CurrentLoop_Kp, 1, 1)
        Me.CurrentLoopTableLayoutPanel4.Controls.Add(Me.CurrentLoop_CurrentFilter, 1, 2)
        Me.CurrentLoopTableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CurrentLoopTableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.CurrentLoopTableLayoutPanel4.Margin = New System.Windows.Forms.Padding(2)
        Me.CurrentLoopTableLayoutPanel4.Name = "CurrentLoopTableLayoutPanel4"
        Me.CurrentLoopTableLayoutPanel4.RowCount = 3
        Me.CurrentLoopTableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 27.53623!))
        Me.CurrentLoopTableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 44.92754!))
        Me.CurrentLoopTableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 27.53623!))
        Me.CurrentLoopTableLayoutPanel4.Size = New System.Drawing.Size(176, 156)
        Me.CurrentLoopTableLayoutPanel4.TabIndex = 0
        'Label10
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI Light", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(3, 115)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(82, 38)
        Me.Label10.TabIndex = 87
        Me.Label10.Text = "Current Filter (Hz):"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label9
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI Light", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(58, 67)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(27, 19)
        Me.Label9.TabIndex = 86
        Me.Label9.Text = "Kp:"
        'Label8
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI Light", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(63, 11)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(22, 19)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Ki:"
        'CurrentLoop_Ki
        Me.CurrentLoop_Ki.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CurrentLoop_Ki.EditValue = "0"
        Me.CurrentLoop_Ki.Location = New System.Drawing.Point(91, 9)
        Me.CurrentLoop_Ki.Name = "CurrentLoop_Ki"
        Me.CurrentLoop_Ki.Properties.AdvancedModeOptions.Label = "Ki:"
        Me.CurrentLoop_Ki.Properties.AdvancedModeOptions.LabelAppearance.Font = New System.Drawing.Font("Segoe UI Light", 9.0!)
        Me.CurrentLoop_Ki.Properties.AdvancedModeOptions.LabelAppearance.Options.UseFont = True
        Me.CurrentLoop_Ki.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.CurrentLoop_Ki.Properties.Appearance.Options.UseFont = True
        Me.CurrentLoop_Ki.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CurrentLoop_Ki.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.CurrentLoop_Ki.Size = New System.Drawing.Size(82, 24)
        Me.CurrentLoop_Ki.TabIndex = 7
        'CurrentLoop_Kp
        Me.CurrentLoop_Kp.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CurrentLoop_Kp.EditValue = "0"
        Me.CurrentLoop_Kp.Location = New System.Drawing.Point(91, 65)
        Me.CurrentLoop_Kp.Name = "CurrentLoop_Kp"
        Me.CurrentLoop_Kp.Properties.AdvancedModeOptions.Label = "Kp:"
        Me.CurrentLoop_Kp.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.CurrentLoop_Kp.Properties.Appearance.Options.UseFont = True
        Me.CurrentLoop_Kp.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CurrentLoop_Kp.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.CurrentLoop_Kp.Size = New System.Drawing.Size(82, 24)
        Me.CurrentLoop_Kp.TabIndex = 6
        'CurrentLoop_CurrentFilter
        Me.CurrentLoop_CurrentFilter.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CurrentLoop_CurrentFilter.EditValue = "0"
        Me.CurrentLoop_CurrentFilter.Location = New System.Drawing.Point(91, 122)
        Me.CurrentLoop_CurrentFilter.Name = "CurrentLoop_CurrentFilter"
        Me.CurrentLoop_CurrentFilter.Properties.AdvancedModeOptions.Label = "Current Filter (Hz):"
        Me.CurrentLoop_CurrentFilter.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.CurrentLoop_CurrentFilter.Properties.Appearance.Options.UseFont = True
        Me.CurrentLoop_CurrentFilter.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CurrentLoop_CurrentFilter.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.CurrentLoop_CurrentFilter.Size = New System.Drawing.Size(82, 24)
        Me.CurrentLoop_CurrentFilter.TabIndex = 82
        'CurrentLoopSplitContainer2
        Me.CurrentLoopSplitContainer2.BackColor = System.Drawing.Color.White
        Me.CurrentLoopSplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CurrentLoopSplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.CurrentLoopSplitContainer2.IsSplitterFixed = True
        Me.CurrentLoopSplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.CurrentLoopSplitContainer2.Name = "CurrentLoopSplitContainer2"
        'CurrentLoopSplitContainer2.Panel1
        Me.CurrentLoopSplitContainer2.Panel1.Controls.Add(Me.TuningParamGroupBox1)
        'CurrentLoopSplitContainer2.Panel2
        Me.CurrentLoopSplitContainer2.Panel2.BackColor = System.Drawing.Color.White
        Me.CurrentLoopSplitContainer2.Panel2.Controls.Add(Me.CurrentLoopTableLayoutPanel3)
        Me.CurrentLoopSplitContainer2.Size = New System.Drawing.Size(777, 131)
        Me.CurrentLoopSplitContainer2.SplitterDistance = 436
        Me.CurrentLoopSplitContainer2.SplitterWidth = 10
        Me.CurrentLoopSplitContainer2.TabIndex = 0
        'TuningParamGroupBox1
        Me.TuningParamGroupBox1.BackColor = System.Drawing.Color.White
        Me.TuningParamGroupBox1.Controls.Add(Me.CurrentLoopTableLayoutPanel1)
        Me.TuningParamGroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TuningParamGroupBox1.Font = New System.Drawing.Font("Segoe UI Light", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TuningParamGroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.TuningParamGroupBox1.Name = "TuningParamGroupBox1"
        Me.TuningParamGroupBox1.Size = New System.Drawing.Size(436, 131)
        Me.TuningParamGroupBox1.TabIndex = 0
        Me.TuningParamGroupBox1.TabStop = False
        Me.TuningParamGroupBox1.Text = "Tuning Parameters"
        'CurrentLoopTableLayoutPanel1
        Me.CurrentLoopTableLayoutPanel1.ColumnCount = 3
        Me.CurrentLoopTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.CurrentLoopTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.CurrentLoopTableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.CurrentLoopTableLayoutPanel1.Controls.Add(Me.Label7, 2, 2)
        Me.CurrentLoopTableLayoutPanel1.Controls.Add(Me.Label6, 2, 1)
        Me.CurrentLoopTableLayoutPanel1.Controls.Add(Me.Label4, 0, 2)
        Me.CurrentLoopTableLayoutPanel1.Controls.Add(Me.Label5, 2, 0)
        Me.CurrentLoopTableLayoutPanel1.Controls.Add(Me.Label3, 0, 1)
        Me.CurrentLoopTableLayoutPanel1.Controls.Add(Me.CurrentLoop_SetupScopeCheckBox, 1, 3)
        Me.CurrentLoopTableLayoutPanel1.Controls.Add(Me.CurrentLoop_Frequency, 1, 0)
        Me.CurrentLoopTableLayoutPanel1.Controls.Add(Me.CurrentLoop_DutyCycle, 1, 1)
        Me.CurrentLoopTableLayoutPanel1.Controls.Add(Me.CurrentLoop_Delay, 1, 2)
        Me.CurrentLoopTableLayoutPanel1.Controls.Add(Me.Label2, 0, 0)
        Me.CurrentLoopTableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CurrentLoopTableLayoutPanel1.Location = New System.Drawing.Point(3, 23)
        Me.CurrentLoopTableLayoutPanel1.Name = "CurrentLoopTableLayoutPanel1"
        Me.CurrentLoopTableLayoutPanel1.RowCount = 4
        Me.CurrentLoopTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.CurrentLoopTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.CurrentLoopTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.CurrentLoopTableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.CurrentLoopTableLayoutPanel1.Size = New System.Drawing.Size(430, 105)
        Me.CurrentLoopTableLayoutPanel1.TabIndex = 0
        'Label7
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI Light", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(304, 55)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(26, 19)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "ms"
        'Label6
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI Light", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(304, 29)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(20, 19)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "%"
        'Label4
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Light", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(125, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 19)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Delay:"
        'Label5
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Light", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(304, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 19)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Hz"
        'Label3
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Light", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(96, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 19)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Duty Cycle:"
        'CurrentLoop_SetupScopeCheckBox
        Me.CurrentLoop_SetupScopeCheckBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CurrentLoop_SetupScopeCheckBox.Location = New System.Drawing.Point(175, 81)
        Me.CurrentLoop_SetupScopeCheckBox.Name = "CurrentLoop_SetupScopeCheckBox"
        Me.CurrentLoop_SetupScopeCheckBox.Properties.Appearance.Options.UseTextOptions = True
        Me.CurrentLoop_SetupScopeCheckBox.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.CurrentLoop_SetupScopeCheckBox.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.CurrentLoop_SetupScopeCheckBox.Properties.Caption = "Setup Scope"
        Me.CurrentLoop_SetupScopeCheckBox.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.CurrentLoop_SetupScopeCheckBox.Properties.GlyphVerticalAlignment = DevExpress.Utils.VertAlignment.Center
        Me.CurrentLoop_SetupScopeCheckBox.Size = New System.Drawing.Size(123, 21)
        Me.CurrentLoop_SetupScopeCheckBox.TabIndex = 3
        Me.ControlLoopsToolTip.SetToolTip(Me.CurrentLoop_SetupScopeCheckBox, "Autosetup scope channel values")
        'CurrentLoop_Frequency
        Me.CurrentLoop_Frequency.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CurrentLoop_Frequency.EditValue = "0"
        Me.CurrentLoop_Frequency.Location = New System.Drawing.Point(175, 3)
        Me.CurrentLoop_Frequency.Name = "CurrentLoop_Frequency"
        Me.CurrentLoop_Frequency.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.CurrentLoop_Frequency.Properties.Appearance.Options.UseFont = True
        Me.CurrentLoop_Frequency.Properties.Appearance.Options.UseTextOptions = True
        Me.CurrentLoop_Frequency.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.CurrentLoop_Frequency.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CurrentLoop_Frequency.Size = New System.Drawing.Size(123, 24)
        Me.CurrentLoop_Frequency.TabIndex = 83
        'CurrentLoop_DutyCycle
        Me.CurrentLoop_DutyCycle.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CurrentLoop_DutyCycle.EditValue = "0"
        Me.CurrentLoop_DutyCycle.Location = New System.Drawing.Point(175, 29)
        Me.CurrentLoop_DutyCycle.Name = "CurrentLoop_DutyCycle"
        Me.CurrentLoop_DutyCycle.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.CurrentLoop_DutyCycle.Properties.Appearance.Options.UseFont = True
        Me.CurrentLoop_DutyCycle.Properties.Appearance.Options.UseTextOptions = True
        Me.CurrentLoop_DutyCycle.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.CurrentLoop_DutyCycle.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CurrentLoop_DutyCycle.Size = New System.Drawing.Size(123, 24)
        Me.CurrentLoop_DutyCycle.TabIndex = 85
        'CurrentLoop_Delay
        Me.CurrentLoop_Delay.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CurrentLoop_Delay.EditValue = "0"
        Me.CurrentLoop_Delay.Location = New System.Drawing.Point(175, 55)
        Me.CurrentLoop_Delay.Name = "CurrentLoop_Delay"
        Me.CurrentLoop_Delay.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.CurrentLoop_Delay.Properties.Appearance.Options.UseFont = True
        Me.CurrentLoop_Delay.Properties.Appearance.Options.UseTextOptions = True
        Me.CurrentLoop_Delay.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.CurrentLoop_Delay.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CurrentLoop_Delay.Size = New System.Drawing.Size(123, 24)
        Me.CurrentLoop_Delay.TabIndex = 84
        'Label2
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Light", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(97, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 19)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Frequency:"
        'CurrentLoopTableLayoutPanel3
        Me.CurrentLoopTableLayoutPanel3.ColumnCount = 2
        Me.CurrentLoopTableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.71612!))
        Me.CurrentLoopTableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 64.28388!))
        Me.CurrentLoopTableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.CurrentLoopTableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.CurrentLoopTableLayoutPanel3.Controls.Add(Me.PictureBox5, 0, 2)
        Me.CurrentLoopTableLayoutPanel3.Controls.Add(Me.CurrentLoop_Stop, 1, 2)
        Me.CurrentLoopTableLayoutPanel3.Controls.Add(Me.PictureBox4, 0, 1)
        Me.CurrentLoopTableLayoutPanel3.Controls.Add(Me.CurrentLoop_Start, 1, 1)
        Me.CurrentLoopTableLayoutPanel3.Controls.Add(Me.CurrentLoop_RefreshButton, 1, 3)
        Me.CurrentLoopTableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CurrentLoopTableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.CurrentLoopTableLayoutPanel3.Name = "CurrentLoopTableLayoutPanel3"
        Me.CurrentLoopTableLayoutPanel3.RowCount = 4
        Me.CurrentLoopTableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.CurrentLoopTableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.CurrentLoopTableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.CurrentLoopTableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.CurrentLoopTableLayoutPanel3.Size = New System.Drawing.Size(331, 131)
        Me.CurrentLoopTableLayoutPanel3.TabIndex = 1
        'PictureBox5
        Me.PictureBox5.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.PictureBox5.Image = My.Resources.Resources.icons8_stop
        Me.PictureBox5.Location = New System.Drawing.Point(85, 69)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 3
        Me.PictureBox5.TabStop = False
        'CurrentLoop_Stop
        Me.CurrentLoop_Stop.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CurrentLoop_Stop.FontSize = MetroFramework.MetroButtonSize.Medium
        Me.CurrentLoop_Stop.FontWeight = MetroFramework.MetroButtonWeight.Light
        Me.CurrentLoop_Stop.Location = New System.Drawing.Point(188, 72)
        Me.CurrentLoop_Stop.Name = "CurrentLoop_Stop"
        Me.CurrentLoop_Stop.Size = New System.Drawing.Size(72, 25)
        Me.CurrentLoop_Stop.Style = MetroFramework.MetroColorStyle.Silver
        Me.CurrentLoop_Stop.TabIndex = 1
        Me.CurrentLoop_Stop.Text = "Stop"
        Me.CurrentLoop_Stop.UseSelectable = True
        'PictureBox4
        Me.PictureBox4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.PictureBox4.Image = My.Resources.Resources.icons8_riproduci
        Me.PictureBox4.Location = New System.Drawing.Point(85, 30)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 2
        Me.PictureBox4.TabStop = False
        'CurrentLoop_Start
        Me.CurrentLoop_Start.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CurrentLoop_Start.FontSize = MetroFramework.MetroButtonSize.Medium
        Me.CurrentLoop_Start.FontWeight = MetroFramework.MetroButtonWeight.Light
        Me.CurrentLoop_Start.Location = New System.Drawing.Point(188, 33)
        Me.CurrentLoop_Start.Name = "CurrentLoop_Start"
        Me.CurrentLoop_Start.Size = New System.Drawing.Size(72, 25)
        Me.CurrentLoop_Start.Style = MetroFramework.MetroColorStyle.Silver
        Me.CurrentLoop_Start.TabIndex = 0
        Me.CurrentLoop_Start.Text = "Start"
        Me.ControlLoopsToolTip.SetToolTip(Me.CurrentLoop_Start, "Start Current Loop Tuning")
        Me.CurrentLoop_Start.UseSelectable = True
        'CurrentLoop_RefreshButton
        Me.CurrentLoop_RefreshButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CurrentLoop_RefreshButton.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.CurrentLoop_RefreshButton.Appearance.Options.UseFont = True
        Me.CurrentLoop_RefreshButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.CurrentLoop_RefreshButton.AppearanceHovered.Options.UseForeColor = True
        Me.CurrentLoop_RefreshButton.ImageOptions.Image = CType(resources.GetObject("CurrentLoop_RefreshButton.ImageOptions.Image"), System.Drawing.Image)
        Me.CurrentLoop_RefreshButton.Location = New System.Drawing.Point(253, 107)
        Me.CurrentLoop_RefreshButton.Name = "CurrentLoop_RefreshButton"
        Me.CurrentLoop_RefreshButton.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.CurrentLoop_RefreshButton.Size = New System.Drawing.Size(75, 21)
        Me.CurrentLoop_RefreshButton.TabIndex = 5
        Me.CurrentLoop_RefreshButton.Text = "Refresh"
        'LoopsMetroTabControl
        Me.LoopsMetroTabControl.Controls.Add(Me.CurrentLoopTabPage)
        Me.LoopsMetroTabControl.Controls.Add(Me.MetroTabPage2)
        Me.LoopsMetroTabControl.Controls.Add(Me.MetroTabPage3)
        Me.LoopsMetroTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LoopsMetroTabControl.Location = New System.Drawing.Point(0, 0)
        Me.LoopsMetroTabControl.Name = "LoopsMetroTabControl"
        Me.LoopsMetroTabControl.SelectedIndex = 1
        Me.LoopsMetroTabControl.Size = New System.Drawing.Size(785, 343)
        Me.LoopsMetroTabControl.Style = MetroFramework.MetroColorStyle.Red
        Me.LoopsMetroTabControl.TabIndex = 0
        Me.ControlLoopsToolTip.SetToolTip(Me.LoopsMetroTabControl, "Check ""Setup Scope"" to Enable this function")
        Me.LoopsMetroTabControl.UseSelectable = True
        'ControlLoopsToolTip
        Me.ControlLoopsToolTip.Style = MetroFramework.MetroColorStyle.Blue
        Me.ControlLoopsToolTip.StyleManager = Nothing
        Me.ControlLoopsToolTip.Theme = MetroFramework.MetroThemeStyle.Light
        'Control_Loops
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(785, 343)
        Me.ControlBox = False
        Me.Controls.Add(Me.LoopsMetroTabControl)
        Me.Name = "Control_Loops"
        Me.MetroTabPage3.ResumeLayout(False)
        Me.PosLoopSplitContainer1.Panel1.ResumeLayout(False)
        Me.PosLoopSplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.PosLoopSplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PosLoopSplitContainer1.ResumeLayout(False)
        Me.PosLoopSplitContainer3.Panel1.ResumeLayout(False)
        Me.PosLoopSplitContainer3.Panel2.ResumeLayout(False)
        CType(Me.PosLoopSplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PosLoopSplitContainer3.ResumeLayout(False)
        CType(Me.PosLoopPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PositionLoopTableLayoutPanel4.ResumeLayout(False)
        Me.PositionLoopTableLayoutPanel4.PerformLayout()
        CType(Me.PositionLoop_GlobalGain.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PositionLoop_Kp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PositionLoop_VelocityFeedForward.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.TuningParamGroupBox3.ResumeLayout(False)
        Me.PositionLoopTableLayoutPanel.ResumeLayout(False)
        Me.PositionLoopTableLayoutPanel.PerformLayout()
        CType(Me.PositionLoop_Distance.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PositionLoop_Speed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PositionLoop_Acceleration.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PositionLoop_Deceleration.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PositionLoop_LoadInertia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PositionLoop_Resolution.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PositionLoop_SetupScopeCheckBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PosCustomResEnableCheckBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PositionLoopTableLayoutPanel3.ResumeLayout(False)
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MetroTabPage2.ResumeLayout(False)
        Me.VelocityLoopSplitContainer1.Panel1.ResumeLayout(False)
        Me.VelocityLoopSplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.VelocityLoopSplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VelocityLoopSplitContainer1.ResumeLayout(False)
        Me.VelocityLoopSplitContainer2.Panel1.ResumeLayout(False)
        Me.VelocityLoopSplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.VelocityLoopSplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VelocityLoopSplitContainer2.ResumeLayout(False)
        CType(Me.VelLoopPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VelocityLoopTableLayoutPanel3.ResumeLayout(False)
        Me.VelocityLoopTableLayoutPanel3.PerformLayout()
        CType(Me.VelocityLoop_GlobalGain.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VelocityLoop_OutputFilter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VelocityLoop_Ki.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VelocityLoop_Kp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VelocityLoop_VelocityFilter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VelocityLoop_Friction.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.TuningParamGroupBox2.ResumeLayout(False)
        Me.VelocityLoopTableLayoutPanel.ResumeLayout(False)
        Me.VelocityLoopTableLayoutPanel.PerformLayout()
        CType(Me.VelocityLoop_SetupScopeCheckBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VelocityLoop_Distance.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VelocityLoop_Speed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VelocityLoop_Acceleration.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VelocityLoop_Deceleration.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VelocityLoop_LoadInertia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VelocityLoop_Resolution.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VelCustomResEnableCheckBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VelocityLoopTableLayoutPanel2.ResumeLayout(False)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CurrentLoopTabPage.ResumeLayout(False)
        Me.CurrentLoopSplitContainer1.Panel1.ResumeLayout(False)
        Me.CurrentLoopSplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.CurrentLoopSplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CurrentLoopSplitContainer1.ResumeLayout(False)
        Me.CurrentLoopSplitContainer3.Panel1.ResumeLayout(False)
        Me.CurrentLoopSplitContainer3.Panel2.ResumeLayout(False)
        CType(Me.CurrentLoopSplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CurrentLoopSplitContainer3.ResumeLayout(False)
        CType(Me.CurrLoopPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CurrentLoopTableLayoutPanel4.ResumeLayout(False)
        Me.CurrentLoopTableLayoutPanel4.PerformLayout()
        CType(Me.CurrentLoop_Ki.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrentLoop_Kp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrentLoop_CurrentFilter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CurrentLoopSplitContainer2.Panel1.ResumeLayout(False)
        Me.CurrentLoopSplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.CurrentLoopSplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CurrentLoopSplitContainer2.ResumeLayout(False)
        Me.TuningParamGroupBox1.ResumeLayout(False)
        Me.CurrentLoopTableLayoutPanel1.ResumeLayout(False)
        Me.CurrentLoopTableLayoutPanel1.PerformLayout()
        CType(Me.CurrentLoop_SetupScopeCheckBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrentLoop_Frequency.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrentLoop_DutyCycle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrentLoop_Delay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CurrentLoopTableLayoutPanel3.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LoopsMetroTabControl.ResumeLayout(False)
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
