Partial Class MainForm
    Inherits MetroFramework.Forms.MetroForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim WELVINIA550Node1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Information")
        WELVINIA550Node1.Name = "WELVINIAInformation"
        WELVINIA550Node1.Text = "Information"
        Dim WELVINIA550Node2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Motor Data")
        WELVINIA550Node2.Name = "MotorData1"
        WELVINIA550Node2.Text = "Motor Data"
        Dim WELVINIA550Node3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Control Loops")
        WELVINIA550Node3.Name = "ControlLoops1"
        WELVINIA550Node3.Text = "Control Loops"
        Dim WELVINIA550Node4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Run")
        WELVINIA550Node4.Name = "Run1"
        WELVINIA550Node4.Text = "Run"
        Dim WELVINIA550Node5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Homing")
        WELVINIA550Node5.Name = "Homing1"
        WELVINIA550Node5.Text = "Homing"
        Dim WELVINIA550Node6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("User Parameters")
        WELVINIA550Node6.Name = "M_Param1"
        WELVINIA550Node6.Text = "User Parameters"
        Dim WELVINIA550Node7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Axis #1", New System.Windows.Forms.TreeNode() {WELVINIA550Node2, WELVINIA550Node3, WELVINIA550Node4, WELVINIA550Node5, WELVINIA550Node6})
        WELVINIA550Node7.Name = "Axis1"
        Dim WELVINIA550Node8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Motor Data")
        WELVINIA550Node8.Name = "MotorData2"
        WELVINIA550Node8.Text = "Motor Data"
        Dim WELVINIA550Node9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Control Loops")
        WELVINIA550Node9.Name = "ControlLoops2"
        WELVINIA550Node9.Text = "Control Loops"
        Dim WELVINIA550Node10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Run")
        WELVINIA550Node10.Name = "Run2"
        WELVINIA550Node10.Text = "Run"
        Dim WELVINIA550Node11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Homing")
        WELVINIA550Node11.Name = "Homing2"
        WELVINIA550Node11.Text = "Homing"
        Dim WELVINIA550Node12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("User Parameters")
        WELVINIA550Node12.Name = "M_Param2"
        WELVINIA550Node12.Text = "User Parameters"
        Dim WELVINIA550Node13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Axis #2", New System.Windows.Forms.TreeNode() {WELVINIA550Node8, WELVINIA550Node9, WELVINIA550Node10, WELVINIA550Node11, WELVINIA550Node12})
        WELVINIA550Node13.Name = "Axis2"
        Dim WELVINIA550Node14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("WELVINIA/550", New System.Windows.Forms.TreeNode() {WELVINIA550Node1, WELVINIA550Node7, WELVINIA550Node13})
        WELVINIA550Node14.Name = "WELVINIA5/50"
        Dim WELVINIANode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Information")
        WELVINIANode1.Name = "WELVINIAInformation"
        WELVINIANode1.Text = "Information"
        Dim WELVINIANode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Motor Data")
        WELVINIANode2.Name = "MotorData1"
        WELVINIANode2.Text = "Motor Data"
        Dim WELVINIANode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Control Loops")
        WELVINIANode3.Name = "ControlLoops1"
        WELVINIANode3.Text = "Control Loops"
        Dim WELVINIANode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Run")
        WELVINIANode4.Name = "Run1"
        WELVINIANode4.Text = "Run"
        Dim WELVINIANode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Homing")
        WELVINIANode5.Name = "Homing1"
        WELVINIANode5.Text = "Homing"
        Dim WELVINIANode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("User Parameters")
        WELVINIANode6.Name = "M_Param1"
        WELVINIANode6.Text = "User Parameters"
        Dim WELVINIANode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Axis #1", New System.Windows.Forms.TreeNode() {WELVINIANode2, WELVINIANode3, WELVINIANode4, WELVINIANode5, WELVINIANode6})
        WELVINIANode7.Name = "Axis1"
        Dim WELVINIANode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("WELVINIA", New System.Windows.Forms.TreeNode() {WELVINIANode1, WELVINIANode7})
        WELVINIANode8.Name = "WELVINIA"
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1_1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series1_2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series2_1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series2_2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend3 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series3_1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series3_2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend4 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series4_1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series4_2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.ImageBar = New System.Windows.Forms.ImageList(Me.components)
        Me.ConnectToolTip = New MetroFramework.Components.MetroToolTip()
        Me.ToolStripLabelFile = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabelView = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripDropDownButton3 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDropDownButton4 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ScopeTabPage = New MetroFramework.Controls.MetroTabPage()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.EtherCATTabPage = New MetroFramework.Controls.MetroTabPage()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.ProfinetTabPage = New MetroFramework.Controls.MetroTabPage()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.CanOpenTabPage = New MetroFramework.Controls.MetroTabPage()
        Me.ModbusDebugTabPage = New MetroFramework.Controls.MetroTabPage()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.RealTime_Charts = New MetroFramework.Controls.MetroTabControl()
        Me.ImageTree = New System.Windows.Forms.ImageList(Me.components)
        Me.DeviceTreeView = New System.Windows.Forms.TreeView()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MetroContextMenu1 = New MetroFramework.Controls.MetroContextMenu(Me.components)
        Me.MainMenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConnectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DisconnectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeviceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModbusDebugToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DevicesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MaximizedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConnectionParametersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ScopeToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.FirmwareUpgradeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ParametersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadFromFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToFileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveToEEPROMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LibraryVersionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MotorDetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.WELVINIA550TreeView = New System.Windows.Forms.TreeView()
        Me.DeviceGroupBox = New System.Windows.Forms.GroupBox()
        Me.ConnectionPanel = New MetroFramework.Controls.MetroPanel()
        Me.okPictureBox = New System.Windows.Forms.PictureBox()
        Me.UpgradeButton = New System.Windows.Forms.Button()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.SettingsButton = New System.Windows.Forms.Button()
        Me.DisconnectButton = New System.Windows.Forms.Button()
        Me.ConnectButton = New System.Windows.Forms.Button()
        Me.WELVINIATreeView = New System.Windows.Forms.TreeView()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.AX1Panel = New System.Windows.Forms.Panel()
        Me.Axis1StatusLabel = New MetroFramework.Controls.MetroLabel()
        Me.Ax1StatusPictureBox = New System.Windows.Forms.PictureBox()
        Me.MetroLabel4 = New MetroFramework.Controls.MetroLabel()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.AX2Panel = New System.Windows.Forms.Panel()
        Me.Axis2StatusLabel = New MetroFramework.Controls.MetroLabel()
        Me.Ax2StatusPictureBox = New System.Windows.Forms.PictureBox()
        Me.Axis2Label = New MetroFramework.Controls.MetroLabel()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.StopAxisButton = New System.Windows.Forms.Button()
        Me.TriggerGroupBox = New System.Windows.Forms.GroupBox()
        Me.ChannelsGroupBox = New System.Windows.Forms.GroupBox()
        Me.Scope_Start = New MetroFramework.Controls.MetroButton()
        Me.MetroLabel2 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel1 = New MetroFramework.Controls.MetroLabel()
        Me.Scope_GetLastData = New MetroFramework.Controls.MetroButton()
        Me.TriggerTableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.ChannelsTableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MetroLabel3 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel5 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel6 = New MetroFramework.Controls.MetroLabel()
        Me.Scope_TriggerChannel = New MetroFramework.Controls.MetroComboBox()
        Me.Scope_TriggerMode = New MetroFramework.Controls.MetroComboBox()
        Me.Channel_0 = New MetroFramework.Controls.MetroComboBox()
        Me.Channel_1 = New MetroFramework.Controls.MetroComboBox()
        Me.Channel_2 = New MetroFramework.Controls.MetroComboBox()
        Me.Channel_3 = New MetroFramework.Controls.MetroComboBox()
        Me.Channel0_Value = New MetroFramework.Controls.MetroComboBox()
        Me.Channel1_Value = New MetroFramework.Controls.MetroComboBox()
        Me.Channel2_Value = New MetroFramework.Controls.MetroComboBox()
        Me.Channel3_Value = New MetroFramework.Controls.MetroComboBox()
        Me.Channel_4 = New MetroFramework.Controls.MetroComboBox()
        Me.Channel_5 = New MetroFramework.Controls.MetroComboBox()
        Me.Channel_6 = New MetroFramework.Controls.MetroComboBox()
        Me.Channel_7 = New MetroFramework.Controls.MetroComboBox()
        Me.Channel4_Value = New MetroFramework.Controls.MetroComboBox()
        Me.Channel5_Value = New MetroFramework.Controls.MetroComboBox()
        Me.Channel6_Value = New MetroFramework.Controls.MetroComboBox()
        Me.Channel7_Value = New MetroFramework.Controls.MetroComboBox()
        Me.ScopeSplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.ScopeSplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.ScopeSplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.ScopeTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Scope_Reset = New MetroFramework.Controls.MetroButton()
        Me.ModbusSplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.StopChart = New MetroFramework.Controls.MetroButton()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.CanOpenTab = New MetroFramework.Controls.MetroTabControl()
        Me.CanOpenAX1TabPage = New MetroFramework.Controls.MetroTabPage()
        Me.CanOpenAX2TabPage = New MetroFramework.Controls.MetroTabPage()
        Me.CanAX1SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.AX1InfoGroupBox = New System.Windows.Forms.GroupBox()
        Me.InfoAX1TableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.AX1TabControl = New MetroFramework.Controls.MetroTabControl()
        Me.AX1RPDOMetroTabPage = New MetroFramework.Controls.MetroTabPage()
        Me.CanAX1SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.AX1TPDOMetroTabPage = New MetroFramework.Controls.MetroTabPage()
        Me.RPDO1AX1GroupBox = New System.Windows.Forms.GroupBox()
        Me.RPDO2AX1GroupBox = New System.Windows.Forms.GroupBox()
        Me.CanAX1SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.CanAX1SplitContainer4 = New System.Windows.Forms.SplitContainer()
        Me.CanAX1TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.RPDO1AX1ApplyButton = New System.Windows.Forms.Button()
        Me.RPDO1AX1RemoveButton = New System.Windows.Forms.Button()
        Me.CanAX1TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.AX1RPDO1CobID = New System.Windows.Forms.NumericUpDown()
        Me.AX1RPDO1TType = New System.Windows.Forms.NumericUpDown()
        Me.CanAX1SplitContainer7 = New System.Windows.Forms.SplitContainer()
        Me.TPDO1AX1GroupBox = New System.Windows.Forms.GroupBox()
        Me.TPDO2AX1GroupBox = New System.Windows.Forms.GroupBox()
        Me.CanAX1SplitContainer6 = New System.Windows.Forms.SplitContainer()
        Me.CanAX1TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.RPDO2AX1ApplyButton = New System.Windows.Forms.Button()
        Me.RPDO2AX1RemoveButton = New System.Windows.Forms.Button()
        Me.CanAX1SplitContainer5 = New System.Windows.Forms.SplitContainer()
        Me.CanAX1TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.AX1RPDO2CobID = New System.Windows.Forms.NumericUpDown()
        Me.AX1RPDO2TType = New System.Windows.Forms.NumericUpDown()
        Me.CanAX1SplitContainer8 = New System.Windows.Forms.SplitContainer()
        Me.AX1TPDO1TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.AX1TPDO1CobID = New System.Windows.Forms.NumericUpDown()
        Me.AX1TPDO1TType = New System.Windows.Forms.NumericUpDown()
        Me.AX1TPDO1ITime = New System.Windows.Forms.NumericUpDown()
        Me.AX1TPDO1ETimer = New System.Windows.Forms.NumericUpDown()
        Me.CanAX1SplitContainer9 = New System.Windows.Forms.SplitContainer()
        Me.AX1TPDO1TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TPDO1AX1ApplyButton = New System.Windows.Forms.Button()
        Me.TPDO1AX1RemoveButton = New System.Windows.Forms.Button()
        Me.CanAX1SplitContainer10 = New System.Windows.Forms.SplitContainer()
        Me.AX1TPDO2TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.AX1TPDO2CobID = New System.Windows.Forms.NumericUpDown()
        Me.AX1TPDO2TType = New System.Windows.Forms.NumericUpDown()
        Me.AX1TPDO2ITime = New System.Windows.Forms.NumericUpDown()
        Me.AX1TPDO2ETimer = New System.Windows.Forms.NumericUpDown()
        Me.CanAX1SplitContainer11 = New System.Windows.Forms.SplitContainer()
        Me.AX1TPDO2TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TPDO2AX1ApplyButton = New System.Windows.Forms.Button()
        Me.TPDO2AX1RemoveButton = New System.Windows.Forms.Button()
        Me.CanAX2SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.AX2InfoGroupBox = New System.Windows.Forms.GroupBox()
        Me.InfoAX2TableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.AX2TabControl = New MetroFramework.Controls.MetroTabControl()
        Me.MetroTabPage3 = New MetroFramework.Controls.MetroTabPage()
        Me.CanAX2SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CanAX2SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.AX2RPDO1TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.AX2RPDO1CobID = New System.Windows.Forms.NumericUpDown()
        Me.AX2RPDO1TType = New System.Windows.Forms.NumericUpDown()
        Me.CanAX2SplitContainer4 = New System.Windows.Forms.SplitContainer()
        Me.AX2RPDO1TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.RPDO1AX2ApplyButton = New System.Windows.Forms.Button()
        Me.RPDO1AX2RemoveButton = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.CanAX2SplitContainer5 = New System.Windows.Forms.SplitContainer()
        Me.AX2RPDO2TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.AX2RPDO2CobID = New System.Windows.Forms.NumericUpDown()
        Me.AX2RPDO2TType = New System.Windows.Forms.NumericUpDown()
        Me.CanAX2SplitContainer6 = New System.Windows.Forms.SplitContainer()
        Me.AX2RPDO2TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.RPDO2AX2ApplyButton = New System.Windows.Forms.Button()
        Me.RPDO2AX2RemoveButton = New System.Windows.Forms.Button()
        Me.MetroTabPage4 = New MetroFramework.Controls.MetroTabPage()
        Me.CanAX2SplitContainer7 = New System.Windows.Forms.SplitContainer()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.CanAX2SplitContainer8 = New System.Windows.Forms.SplitContainer()
        Me.AX2TPDO1TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.AX2TPDO1CobID = New System.Windows.Forms.NumericUpDown()
        Me.AX2TPDO1TType = New System.Windows.Forms.NumericUpDown()
        Me.AX2TPDO1ITime = New System.Windows.Forms.NumericUpDown()
        Me.AX2TPDO1ETimer = New System.Windows.Forms.NumericUpDown()
        Me.CanAX2SplitContainer9 = New System.Windows.Forms.SplitContainer()
        Me.AX2TPDO1TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TPDO1AX2ApplyButton = New System.Windows.Forms.Button()
        Me.TPDO1AX2RemoveButton = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.CanAX2SplitContainer10 = New System.Windows.Forms.SplitContainer()
        Me.AX2TPDO2TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.AX2TPDO2CobID = New System.Windows.Forms.NumericUpDown()
        Me.AX2TPDO2TType = New System.Windows.Forms.NumericUpDown()
        Me.AX2TPDO2ITime = New System.Windows.Forms.NumericUpDown()
        Me.AX2TPDO2ETimer = New System.Windows.Forms.NumericUpDown()
        Me.CanAX2SplitContainer11 = New System.Windows.Forms.SplitContainer()
        Me.AX2TPDO2TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TPDO2AX2ApplyButton = New System.Windows.Forms.Button()
        Me.TPDO2AX2RemoveButton = New System.Windows.Forms.Button()
        Me.CanAX1SplitContainer12 = New System.Windows.Forms.SplitContainer()
        Me.COAX1_TableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.COAX1_ResetButton = New MetroFramework.Controls.MetroButton()
        Me.COAX1_ApplyButton = New MetroFramework.Controls.MetroButton()
        Me.CanAX2SplitContainer12 = New System.Windows.Forms.SplitContainer()
        Me.COAX2_TableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.COAX2_ApplyButton = New MetroFramework.Controls.MetroButton()
        Me.COAX2_ResetButton = New MetroFramework.Controls.MetroButton()
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.ChartsTabPage = New MetroFramework.Controls.MetroTabPage()
        Me.RealTimeValue_Chart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.RealTimeValue_Chart2 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.EthernetIPTabPage = New MetroFramework.Controls.MetroTabPage()
        Me.EthercatTab = New MetroFramework.Controls.MetroTabControl()
        Me.EthAX1TabPage = New MetroFramework.Controls.MetroTabPage()
        Me.EthAX2TabPage = New MetroFramework.Controls.MetroTabPage()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.EthInfoAX1TableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.ECAX1_ApplyButton = New MetroFramework.Controls.MetroButton()
        Me.ECAX1_ResetButton = New MetroFramework.Controls.MetroButton()
        Me.EthAX1TabControl = New MetroFramework.Controls.MetroTabControl()
        Me.MetroTabPage1 = New MetroFramework.Controls.MetroTabPage()
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.SplitContainer5 = New System.Windows.Forms.SplitContainer()
        Me.EthAX1RPDO1ListView = New MetroFramework.Controls.MetroListView()
        Me.ColumnHeader22 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader23 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader24 = New System.Windows.Forms.ColumnHeader()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.MetroTabPage2 = New MetroFramework.Controls.MetroTabPage()
        Me.SplitContainer9 = New System.Windows.Forms.SplitContainer()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.EthRPDO1AX1ApplyButton = New System.Windows.Forms.Button()
        Me.EthRPDO1AX1RemoveButton = New System.Windows.Forms.Button()
        Me.SplitContainer6 = New System.Windows.Forms.SplitContainer()
        Me.EthAX1RPDO2ListView = New MetroFramework.Controls.MetroListView()
        Me.ColumnHeader25 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader26 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader27 = New System.Windows.Forms.ColumnHeader()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.EthRPDO2AX1ApplyButton = New System.Windows.Forms.Button()
        Me.EthRPDO2AX1RemoveButton = New System.Windows.Forms.Button()
        Me.SplitContainer7 = New System.Windows.Forms.SplitContainer()
        Me.EthAX1TPDO1ListView = New MetroFramework.Controls.MetroListView()
        Me.ColumnHeader28 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader29 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader30 = New System.Windows.Forms.ColumnHeader()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.EthTPDO1AX1ApplyButton = New System.Windows.Forms.Button()
        Me.EthTPDO1AX1RemoveButton = New System.Windows.Forms.Button()
        Me.SplitContainer8 = New System.Windows.Forms.SplitContainer()
        Me.EthAX1TPDO2ListView = New MetroFramework.Controls.MetroListView()
        Me.ColumnHeader31 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader32 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader33 = New System.Windows.Forms.ColumnHeader()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.EthTPDO2AX1ApplyButton = New System.Windows.Forms.Button()
        Me.EthTPDO2AX1RemoveButton = New System.Windows.Forms.Button()
        Me.SplitContainer10 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer11 = New System.Windows.Forms.SplitContainer()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.EthInfoAX2TableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.ECAX2_ApplyButton = New MetroFramework.Controls.MetroButton()
        Me.ECAX2_ResetButton = New MetroFramework.Controls.MetroButton()
        Me.EthAX2TabControl = New MetroFramework.Controls.MetroTabControl()
        Me.MetroTabPage5 = New MetroFramework.Controls.MetroTabPage()
        Me.SplitContainer12 = New System.Windows.Forms.SplitContainer()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.SplitContainer13 = New System.Windows.Forms.SplitContainer()
        Me.EthAX2RPDO1ListView = New MetroFramework.Controls.MetroListView()
        Me.ColumnHeader34 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader35 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader36 = New System.Windows.Forms.ColumnHeader()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.EthRPDO1AX2ApplyButton = New System.Windows.Forms.Button()
        Me.EthRPDO1AX2RemoveButton = New System.Windows.Forms.Button()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.SplitContainer14 = New System.Windows.Forms.SplitContainer()
        Me.EthAX2RPDO2ListView = New MetroFramework.Controls.MetroListView()
        Me.ColumnHeader37 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader38 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader39 = New System.Windows.Forms.ColumnHeader()
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.EthRPDO2AX2ApplyButton = New System.Windows.Forms.Button()
        Me.EthRPDO2AX2RemoveButton = New System.Windows.Forms.Button()
        Me.MetroTabPage6 = New MetroFramework.Controls.MetroTabPage()
        Me.SplitContainer15 = New System.Windows.Forms.SplitContainer()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.SplitContainer16 = New System.Windows.Forms.SplitContainer()
        Me.EthAX2TPDO1ListView = New MetroFramework.Controls.MetroListView()
        Me.ColumnHeader40 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader41 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader42 = New System.Windows.Forms.ColumnHeader()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.EthTPDO1AX2ApplyButton = New System.Windows.Forms.Button()
        Me.EthTPDO1AX2RemoveButton = New System.Windows.Forms.Button()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.SplitContainer17 = New System.Windows.Forms.SplitContainer()
        Me.EthAX2TPDO2ListView = New MetroFramework.Controls.MetroListView()
        Me.ColumnHeader43 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader44 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader45 = New System.Windows.Forms.ColumnHeader()
        Me.TableLayoutPanel12 = New System.Windows.Forms.TableLayoutPanel()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.EthTPDO2AX2ApplyButton = New System.Windows.Forms.Button()
        Me.EthTPDO2AX2RemoveButton = New System.Windows.Forms.Button()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.ProfiSplitContainer18 = New System.Windows.Forms.SplitContainer()
        Me.ECStatusGroupBox = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ProfiLed0 = New System.Windows.Forms.PictureBox()
        Me.ProfiLed1 = New System.Windows.Forms.PictureBox()
        Me.ProfiLed2 = New System.Windows.Forms.PictureBox()
        Me.ProfiLed4 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ChartTabControl = New MetroFramework.Controls.MetroTabControl()
        Me.AX1ChartTabPage = New MetroFramework.Controls.MetroTabPage()
        Me.AX2ChartTabPage = New MetroFramework.Controls.MetroTabPage()
        Me.ChartSplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.MetroLabel43 = New MetroFramework.Controls.MetroLabel()
        Me.SplitContainer18 = New System.Windows.Forms.SplitContainer()
        Me.MetroLabel37 = New MetroFramework.Controls.MetroLabel()
        Me.StopChartAX2 = New MetroFramework.Controls.MetroButton()
        Me.ChartSettingsButtonAX2 = New MetroFramework.Controls.MetroButton()
        Me.RealTimeValue_ChartAX2 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.RealTimeValue_Chart2AX2 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.ChartSettingsButton = New MetroFramework.Controls.MetroButton()
        Me.SplitterPictureBox = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel()
        Me.MetroLabel38 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel44 = New MetroFramework.Controls.MetroLabel()
        Me.TableLayoutPanel14 = New System.Windows.Forms.TableLayoutPanel()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.LoginToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasswordButton = New System.Windows.Forms.Button()
        Me.Charts_TimerAX1 = New System.Windows.Forms.Timer(Me.components)
        Me.Charts_TimerAX2 = New System.Windows.Forms.Timer(Me.components)
        Me.DriveOptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResetDriveStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartBootloaderStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProfinetSplitContainer = New System.Windows.Forms.SplitContainer()
        Me.EIPStatusGroupBox = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel15 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.EthLed0 = New System.Windows.Forms.PictureBox()
        Me.EthLed1 = New System.Windows.Forms.PictureBox()
        Me.EthLed2 = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.EthLed3 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel16 = New System.Windows.Forms.TableLayoutPanel()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.StartChart = New MetroFramework.Controls.MetroButton()
        Me.StartChartAX2 = New MetroFramework.Controls.MetroButton()
        Me.RestoreDefaultParametersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TemperatureStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Scope_TriggerValue = New DevExpress.XtraEditors.TextEdit()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Scope_TriggerDelay = New DevExpress.XtraEditors.TextEdit()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ConnStatusLabel = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel8 = New MetroFramework.Controls.MetroLabel()
        Me.TableLayoutPanel17 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel18 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanelCANStatus = New System.Windows.Forms.TableLayoutPanel()
        Me.MetroLabel7 = New MetroFramework.Controls.MetroLabel()
        Me.CANOpen_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.InitModePictureBox = New System.Windows.Forms.PictureBox()
        Me.TxPendingPictureBox = New System.Windows.Forms.PictureBox()
        Me.DataOverrPictureBox = New System.Windows.Forms.PictureBox()
        Me.WarningLevelPictureBox = New System.Windows.Forms.PictureBox()
        Me.BusOFFPictureBox = New System.Windows.Forms.PictureBox()
        Me.MetroLabel24 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel23 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel22 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel9 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel39 = New MetroFramework.Controls.MetroLabel()
        Me.TableLayoutPanel19 = New System.Windows.Forms.TableLayoutPanel()
        Me.PRMOfflineReader = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenPRMFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.AX1RPDO1EnCheckBox = New DevExpress.XtraEditors.CheckEdit()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.AX1RPDO2EnCheckBox = New DevExpress.XtraEditors.CheckEdit()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.AX1TPDO1ListView = New System.Windows.Forms.ListView()
        Me.ColumnHeader49 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader50 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader51 = New System.Windows.Forms.ColumnHeader()
        Me.AX1RPDO1ListView = New System.Windows.Forms.ListView()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader()
        Me.AX1RPDO2ListView = New System.Windows.Forms.ListView()
        Me.ColumnHeader46 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader47 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader48 = New System.Windows.Forms.ColumnHeader()
        Me.AX1TPDO2ListView = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.AX2RPDO1ListView = New System.Windows.Forms.ListView()
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader()
        Me.AX2RPDO2ListView = New System.Windows.Forms.ListView()
        Me.ColumnHeader10 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader11 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader12 = New System.Windows.Forms.ColumnHeader()
        Me.AX2TPDO1ListView = New System.Windows.Forms.ListView()
        Me.ColumnHeader13 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader14 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader15 = New System.Windows.Forms.ColumnHeader()
        Me.AX2TPDO2ListView = New System.Windows.Forms.ListView()
        Me.ColumnHeader16 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader17 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader18 = New System.Windows.Forms.ColumnHeader()
        Me.AX1TPDO1EnCheckBox = New DevExpress.XtraEditors.CheckEdit()
        Me.AX1TPDO2EnCheckBox = New DevExpress.XtraEditors.CheckEdit()
        Me.AX2RPDO1EnCheckBox = New DevExpress.XtraEditors.CheckEdit()
        Me.AX2RPDO2EnCheckBox = New DevExpress.XtraEditors.CheckEdit()
        Me.AX2TPDO1EnCheckBox = New DevExpress.XtraEditors.CheckEdit()
        Me.AX2TPDO2EnCheckBox = New DevExpress.XtraEditors.CheckEdit()
        Me.AX1CMMetroTextBox = New System.Windows.Forms.TextBox()
        Me.AX1NIDMetroTextBox = New System.Windows.Forms.TextBox()
        Me.AX1StatusMetroTextBox = New System.Windows.Forms.TextBox()
        Me.AX2CMMetroTextBox = New System.Windows.Forms.TextBox()
        Me.AX2StatusMetroTextBox = New System.Windows.Forms.TextBox()
        Me.AX2NIDMetroTextBox = New System.Windows.Forms.TextBox()
        Me.EthAX1StatusMetroTextBox = New System.Windows.Forms.TextBox()
        Me.EthAX1CMMetroTextBox = New System.Windows.Forms.TextBox()
        Me.EthAX2StatusMetroTextBox = New System.Windows.Forms.TextBox()
        Me.EthAX2CMMetroTextBox = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel20 = New System.Windows.Forms.TableLayoutPanel()
        Me.STOAlertBOX = New System.Windows.Forms.PictureBox()
        Me.STOAlertLabel = New System.Windows.Forms.Label()
        Me.STOAlertPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.Scope_TrackBar = New MetroFramework.Controls.MetroTrackBar()
        Me.Scope_ResolutionLabel = New MetroFramework.Controls.MetroLabel()
        Me.Scope_ProgressBar = New MetroFramework.Controls.MetroProgressBar()
        Me.Scope_TriggerStatusLabel = New MetroFramework.Controls.MetroLabel()
        Me.Scope_TriggerStatusPictureBox = New System.Windows.Forms.PictureBox()
        Me.ModbusTextBox = New MetroFramework.Controls.MetroTextBox()
        Me.FaultHistoryButton = New System.Windows.Forms.ToolStripMenuItem()
        Me.ScopeTabPage.SuspendLayout()
        Me.EtherCATTabPage.SuspendLayout()
        Me.ProfinetTabPage.SuspendLayout()
        Me.CanOpenTabPage.SuspendLayout()
        Me.ModbusDebugTabPage.SuspendLayout()
        Me.RealTime_Charts.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.MainMenuStrip1.SuspendLayout()
        Me.DeviceGroupBox.SuspendLayout()
        Me.ConnectionPanel.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.AX1Panel.SuspendLayout()
        Me.AX2Panel.SuspendLayout()
        Me.TriggerGroupBox.SuspendLayout()
        Me.ChannelsGroupBox.SuspendLayout()
        Me.TriggerTableLayoutPanel.SuspendLayout()
        Me.ChannelsTableLayoutPanel.SuspendLayout()
        Me.ScopeSplitContainer1.Panel1.SuspendLayout()
        Me.ScopeSplitContainer1.Panel2.SuspendLayout()
        Me.ScopeSplitContainer1.SuspendLayout()
        Me.ScopeSplitContainer2.Panel1.SuspendLayout()
        Me.ScopeSplitContainer2.Panel2.SuspendLayout()
        Me.ScopeSplitContainer2.SuspendLayout()
        Me.ScopeSplitContainer3.Panel1.SuspendLayout()
        Me.ScopeSplitContainer3.Panel2.SuspendLayout()
        Me.ScopeSplitContainer3.SuspendLayout()
        Me.ModbusSplitContainer1.Panel1.SuspendLayout()
        Me.ModbusSplitContainer1.Panel2.SuspendLayout()
        Me.ModbusSplitContainer1.SuspendLayout()
        Me.CanOpenTab.SuspendLayout()
        Me.CanOpenAX1TabPage.SuspendLayout()
        Me.CanOpenAX2TabPage.SuspendLayout()
        Me.CanAX1SplitContainer1.Panel1.SuspendLayout()
        Me.CanAX1SplitContainer1.Panel2.SuspendLayout()
        Me.CanAX1SplitContainer1.SuspendLayout()
        Me.AX1InfoGroupBox.SuspendLayout()
        Me.InfoAX1TableLayoutPanel.SuspendLayout()
        Me.AX1TabControl.SuspendLayout()
        Me.AX1RPDOMetroTabPage.SuspendLayout()
        Me.CanAX1SplitContainer2.Panel1.SuspendLayout()
        Me.CanAX1SplitContainer2.Panel2.SuspendLayout()
        Me.CanAX1SplitContainer2.SuspendLayout()
        Me.AX1TPDOMetroTabPage.SuspendLayout()
        Me.RPDO1AX1GroupBox.SuspendLayout()
        Me.RPDO2AX1GroupBox.SuspendLayout()
        Me.CanAX1SplitContainer3.Panel1.SuspendLayout()
        Me.CanAX1SplitContainer3.Panel2.SuspendLayout()
        Me.CanAX1SplitContainer3.SuspendLayout()
        Me.CanAX1SplitContainer4.Panel1.SuspendLayout()
        Me.CanAX1SplitContainer4.Panel2.SuspendLayout()
        Me.CanAX1SplitContainer4.SuspendLayout()
        Me.CanAX1TableLayoutPanel2.SuspendLayout()
        Me.CanAX1TableLayoutPanel3.SuspendLayout()
        Me.CanAX1SplitContainer7.Panel1.SuspendLayout()
        Me.CanAX1SplitContainer7.Panel2.SuspendLayout()
        Me.CanAX1SplitContainer7.SuspendLayout()
        Me.TPDO1AX1GroupBox.SuspendLayout()
        Me.TPDO2AX1GroupBox.SuspendLayout()
        Me.CanAX1SplitContainer6.Panel1.SuspendLayout()
        Me.CanAX1SplitContainer6.Panel2.SuspendLayout()
        Me.CanAX1SplitContainer6.SuspendLayout()
        Me.CanAX1TableLayoutPanel4.SuspendLayout()
        Me.CanAX1SplitContainer5.Panel1.SuspendLayout()
        Me.CanAX1SplitContainer5.Panel2.SuspendLayout()
        Me.CanAX1SplitContainer5.SuspendLayout()
        Me.CanAX1TableLayoutPanel5.SuspendLayout()
        Me.CanAX1SplitContainer8.Panel1.SuspendLayout()
        Me.CanAX1SplitContainer8.Panel2.SuspendLayout()
        Me.CanAX1SplitContainer8.SuspendLayout()
        Me.AX1TPDO1TableLayoutPanel1.SuspendLayout()
        Me.CanAX1SplitContainer9.Panel1.SuspendLayout()
        Me.CanAX1SplitContainer9.Panel2.SuspendLayout()
        Me.CanAX1SplitContainer9.SuspendLayout()
        Me.AX1TPDO1TableLayoutPanel2.SuspendLayout()
        Me.CanAX1SplitContainer10.Panel1.SuspendLayout()
        Me.CanAX1SplitContainer10.Panel2.SuspendLayout()
        Me.CanAX1SplitContainer10.SuspendLayout()
        Me.AX1TPDO2TableLayoutPanel1.SuspendLayout()
        Me.CanAX1SplitContainer11.Panel1.SuspendLayout()
        Me.CanAX1SplitContainer11.Panel2.SuspendLayout()
        Me.CanAX1SplitContainer11.SuspendLayout()
        Me.AX1TPDO2TableLayoutPanel2.SuspendLayout()
        Me.CanAX2SplitContainer1.Panel1.SuspendLayout()
        Me.CanAX2SplitContainer1.Panel2.SuspendLayout()
        Me.CanAX2SplitContainer1.SuspendLayout()
        Me.AX2InfoGroupBox.SuspendLayout()
        Me.InfoAX2TableLayoutPanel.SuspendLayout()
        Me.AX2TabControl.SuspendLayout()
        Me.MetroTabPage3.SuspendLayout()
        Me.CanAX2SplitContainer2.Panel1.SuspendLayout()
        Me.CanAX2SplitContainer2.Panel2.SuspendLayout()
        Me.CanAX2SplitContainer2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.CanAX2SplitContainer3.Panel1.SuspendLayout()
        Me.CanAX2SplitContainer3.Panel2.SuspendLayout()
        Me.CanAX2SplitContainer3.SuspendLayout()
        Me.AX2RPDO1TableLayoutPanel1.SuspendLayout()
        Me.CanAX2SplitContainer4.Panel1.SuspendLayout()
        Me.CanAX2SplitContainer4.Panel2.SuspendLayout()
        Me.CanAX2SplitContainer4.SuspendLayout()
        Me.AX2RPDO1TableLayoutPanel2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.CanAX2SplitContainer5.Panel1.SuspendLayout()
        Me.CanAX2SplitContainer5.Panel2.SuspendLayout()
        Me.CanAX2SplitContainer5.SuspendLayout()
        Me.AX2RPDO2TableLayoutPanel1.SuspendLayout()
        Me.CanAX2SplitContainer6.Panel1.SuspendLayout()
        Me.CanAX2SplitContainer6.Panel2.SuspendLayout()
        Me.CanAX2SplitContainer6.SuspendLayout()
        Me.AX2RPDO2TableLayoutPanel2.SuspendLayout()
        Me.MetroTabPage4.SuspendLayout()
        Me.CanAX2SplitContainer7.Panel1.SuspendLayout()
        Me.CanAX2SplitContainer7.Panel2.SuspendLayout()
        Me.CanAX2SplitContainer7.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.CanAX2SplitContainer8.Panel1.SuspendLayout()
        Me.CanAX2SplitContainer8.Panel2.SuspendLayout()
        Me.CanAX2SplitContainer8.SuspendLayout()
        Me.AX2TPDO1TableLayoutPanel1.SuspendLayout()
        Me.CanAX2SplitContainer9.Panel1.SuspendLayout()
        Me.CanAX2SplitContainer9.Panel2.SuspendLayout()
        Me.CanAX2SplitContainer9.SuspendLayout()
        Me.AX2TPDO1TableLayoutPanel2.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.CanAX2SplitContainer10.Panel1.SuspendLayout()
        Me.CanAX2SplitContainer10.Panel2.SuspendLayout()
        Me.CanAX2SplitContainer10.SuspendLayout()
        Me.AX2TPDO2TableLayoutPanel1.SuspendLayout()
        Me.CanAX2SplitContainer11.Panel1.SuspendLayout()
        Me.CanAX2SplitContainer11.Panel2.SuspendLayout()
        Me.CanAX2SplitContainer11.SuspendLayout()
        Me.AX2TPDO2TableLayoutPanel2.SuspendLayout()
        Me.CanAX1SplitContainer12.Panel1.SuspendLayout()
        Me.CanAX1SplitContainer12.Panel2.SuspendLayout()
        Me.CanAX1SplitContainer12.SuspendLayout()
        Me.COAX1_TableLayoutPanel.SuspendLayout()
        Me.CanAX2SplitContainer12.Panel1.SuspendLayout()
        Me.CanAX2SplitContainer12.Panel2.SuspendLayout()
        Me.CanAX2SplitContainer12.SuspendLayout()
        Me.COAX2_TableLayoutPanel.SuspendLayout()
        Me.ChartsTabPage.SuspendLayout()
        Me.EthernetIPTabPage.SuspendLayout()
        Me.EthercatTab.SuspendLayout()
        Me.EthAX1TabPage.SuspendLayout()
        Me.EthAX2TabPage.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.EthInfoAX1TableLayoutPanel.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.EthAX1TabControl.SuspendLayout()
        Me.MetroTabPage1.SuspendLayout()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SplitContainer5.Panel1.SuspendLayout()
        Me.SplitContainer5.Panel2.SuspendLayout()
        Me.SplitContainer5.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.MetroTabPage2.SuspendLayout()
        Me.SplitContainer9.Panel1.SuspendLayout()
        Me.SplitContainer9.Panel2.SuspendLayout()
        Me.SplitContainer9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.SplitContainer6.Panel1.SuspendLayout()
        Me.SplitContainer6.Panel2.SuspendLayout()
        Me.SplitContainer6.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.SplitContainer7.Panel1.SuspendLayout()
        Me.SplitContainer7.Panel2.SuspendLayout()
        Me.SplitContainer7.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.SplitContainer8.Panel1.SuspendLayout()
        Me.SplitContainer8.Panel2.SuspendLayout()
        Me.SplitContainer8.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.SplitContainer10.Panel1.SuspendLayout()
        Me.SplitContainer10.Panel2.SuspendLayout()
        Me.SplitContainer10.SuspendLayout()
        Me.SplitContainer11.Panel1.SuspendLayout()
        Me.SplitContainer11.Panel2.SuspendLayout()
        Me.SplitContainer11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.EthInfoAX2TableLayoutPanel.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.EthAX2TabControl.SuspendLayout()
        Me.MetroTabPage5.SuspendLayout()
        Me.SplitContainer12.Panel1.SuspendLayout()
        Me.SplitContainer12.Panel2.SuspendLayout()
        Me.SplitContainer12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.SplitContainer13.Panel1.SuspendLayout()
        Me.SplitContainer13.Panel2.SuspendLayout()
        Me.SplitContainer13.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.SplitContainer14.Panel1.SuspendLayout()
        Me.SplitContainer14.Panel2.SuspendLayout()
        Me.SplitContainer14.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.MetroTabPage6.SuspendLayout()
        Me.SplitContainer15.Panel1.SuspendLayout()
        Me.SplitContainer15.Panel2.SuspendLayout()
        Me.SplitContainer15.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.SplitContainer16.Panel1.SuspendLayout()
        Me.SplitContainer16.Panel2.SuspendLayout()
        Me.SplitContainer16.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.SplitContainer17.Panel1.SuspendLayout()
        Me.SplitContainer17.Panel2.SuspendLayout()
        Me.SplitContainer17.SuspendLayout()
        Me.TableLayoutPanel12.SuspendLayout()
        Me.ProfiSplitContainer18.Panel1.SuspendLayout()
        Me.ProfiSplitContainer18.Panel2.SuspendLayout()
        Me.ProfiSplitContainer18.SuspendLayout()
        Me.ECStatusGroupBox.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.ChartTabControl.SuspendLayout()
        Me.AX1ChartTabPage.SuspendLayout()
        Me.AX2ChartTabPage.SuspendLayout()
        Me.ChartSplitContainer1.Panel1.SuspendLayout()
        Me.ChartSplitContainer1.Panel2.SuspendLayout()
        Me.ChartSplitContainer1.SuspendLayout()
        Me.SplitContainer18.Panel1.SuspendLayout()
        Me.SplitContainer18.Panel2.SuspendLayout()
        Me.SplitContainer18.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.TableLayoutPanel13.SuspendLayout()
        Me.TableLayoutPanel14.SuspendLayout()
        Me.ProfinetSplitContainer.Panel1.SuspendLayout()
        Me.ProfinetSplitContainer.Panel2.SuspendLayout()
        Me.ProfinetSplitContainer.SuspendLayout()
        Me.EIPStatusGroupBox.SuspendLayout()
        Me.TableLayoutPanel15.SuspendLayout()
        Me.TableLayoutPanel16.SuspendLayout()
        Me.TableLayoutPanel17.SuspendLayout()
        Me.TableLayoutPanel18.SuspendLayout()
        Me.TableLayoutPanelCANStatus.SuspendLayout()
        Me.TableLayoutPanel19.SuspendLayout()
        Me.TableLayoutPanel20.SuspendLayout()
        Me.STOAlertPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.DeviceGroupBox)
        Me.SplitContainer1.Size = New System.Drawing.Size(1200, 800)
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.SplitterDistance = 260
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'DeviceGroupBox
        '
        Me.DeviceGroupBox.Controls.Add(Me.WELVINIA550TreeView)
        Me.DeviceGroupBox.Controls.Add(Me.WELVINIATreeView)
        Me.DeviceGroupBox.Controls.Add(Me.DeviceTreeView)
        Me.DeviceGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DeviceGroupBox.Text = "Device"
        Me.DeviceGroupBox.Name = "DeviceGroupBox"
        '
        'WELVINIA550TreeView
        '
        Me.WELVINIA550TreeView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WELVINIA550TreeView.ImageList = Me.ImageTree
        Me.WELVINIA550TreeView.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.WELVINIA550TreeView.Visible = False
        Me.WELVINIA550TreeView.Nodes.AddRange(New System.Windows.Forms.TreeNode() {WELVINIA550Node14})
        Me.WELVINIA550TreeView.Name = "WELVINIA550TreeView"
        '
        'WELVINIATreeView
        '
        Me.WELVINIATreeView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WELVINIATreeView.ImageList = Me.ImageTree
        Me.WELVINIATreeView.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.WELVINIATreeView.Visible = False
        Me.WELVINIATreeView.Nodes.AddRange(New System.Windows.Forms.TreeNode() {WELVINIANode8})
        Me.WELVINIATreeView.Name = "WELVINIATreeView"
        '
        'DeviceTreeView
        '
        Me.DeviceTreeView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DeviceTreeView.ImageList = Me.ImageTree
        Me.DeviceTreeView.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.DeviceTreeView.Name = "DeviceTreeView"
        '
        'RealTime_Charts
        '
        Me.RealTime_Charts.Controls.Add(Me.ModbusDebugTabPage)
        Me.RealTime_Charts.Controls.Add(Me.ChartsTabPage)
        Me.RealTime_Charts.Controls.Add(Me.ScopeTabPage)
        Me.RealTime_Charts.Controls.Add(Me.CanOpenTabPage)
        Me.RealTime_Charts.Controls.Add(Me.EtherCATTabPage)
        Me.RealTime_Charts.Controls.Add(Me.ProfinetTabPage)
        Me.RealTime_Charts.Controls.Add(Me.EthernetIPTabPage)
        Me.RealTime_Charts.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RealTime_Charts.Size = New System.Drawing.Size(1200, 300)
        Me.RealTime_Charts.Name = "RealTime_Charts"
        '
        'ModbusDebugTabPage
        '
        Me.ModbusDebugTabPage.Controls.Add(Me.ModbusSplitContainer1)
        Me.ModbusDebugTabPage.Text = "Modbus Debug"
        Me.ModbusDebugTabPage.Name = "ModbusDebugTabPage"
        '
        'ModbusSplitContainer1
        '
        Me.ModbusSplitContainer1.Panel1.Controls.Add(Me.PictureBox2)
        Me.ModbusSplitContainer1.Panel2.Controls.Add(Me.ModbusTextBox)
        Me.ModbusSplitContainer1.Size = New System.Drawing.Size(1200, 800)
        Me.ModbusSplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ModbusSplitContainer1.SplitterDistance = 60
        Me.ModbusSplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.ModbusSplitContainer1.Name = "ModbusSplitContainer1"
        '
        'PictureBox2
        '
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.Image = Global.TelneLio.My.Resources.Resources.modbus_icon
        Me.PictureBox2.Name = "PictureBox2"
        '
        'ModbusTextBox
        '
        Me.ModbusTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ModbusTextBox.Multiline = True
        Me.ModbusTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ModbusTextBox.ReadOnly = True
        Me.ModbusTextBox.Name = "ModbusTextBox"
        '
        'ChartsTabPage
        '
        Me.ChartsTabPage.Controls.Add(Me.ChartTabControl)
        Me.ChartsTabPage.Controls.Add(Me.PictureBox15)
        Me.ChartsTabPage.Text = "Charts"
        Me.ChartsTabPage.Name = "ChartsTabPage"
        '
        'ChartTabControl
        '
        Me.ChartTabControl.Controls.Add(Me.AX1ChartTabPage)
        Me.ChartTabControl.Controls.Add(Me.AX2ChartTabPage)
        Me.ChartTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartTabControl.Name = "ChartTabControl"
        '
        'AX1ChartTabPage
        '
        Me.AX1ChartTabPage.Controls.Add(Me.ChartSplitContainer1)
        Me.AX1ChartTabPage.Text = "Axis #1"
        Me.AX1ChartTabPage.Name = "AX1ChartTabPage"
        '
        'ChartSplitContainer1
        '
        Me.ChartSplitContainer1.Panel1.Controls.Add(Me.TableLayoutPanel7)
        Me.ChartSplitContainer1.Panel2.Controls.Add(Me.TableLayoutPanel13)
        Me.ChartSplitContainer1.Size = New System.Drawing.Size(1200, 800)
        Me.ChartSplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartSplitContainer1.SplitterDistance = 130
        Me.ChartSplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.ChartSplitContainer1.Name = "ChartSplitContainer1"
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.Controls.Add(Me.StartChart, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.StopChart, 0, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.ChartSettingsButton, 0, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.PictureBox8, 0, 3)
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.ColumnCount = 1
        Me.TableLayoutPanel7.RowCount = 4
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        '
        'StartChart
        '
        Me.StartChart.Size = New System.Drawing.Size(110, 30)
        Me.StartChart.Text = "Start"
        Me.StartChart.Name = "StartChart"
        '
        'StopChart
        '
        Me.StopChart.Size = New System.Drawing.Size(110, 30)
        Me.StopChart.Text = "Stop"
        Me.StopChart.Name = "StopChart"
        '
        'ChartSettingsButton
        '
        Me.ChartSettingsButton.Size = New System.Drawing.Size(110, 30)
        Me.ChartSettingsButton.Text = "Settings"
        Me.ChartSettingsButton.Name = "ChartSettingsButton"
        '
        'PictureBox8
        '
        Me.PictureBox8.Size = New System.Drawing.Size(4, 4)
        Me.PictureBox8.Name = "PictureBox8"
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.Controls.Add(Me.MetroLabel43, 0, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.MetroLabel38, 1, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.RealTimeValue_Chart, 0, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.RealTimeValue_Chart2, 1, 1)
        Me.TableLayoutPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel13.ColumnCount = 2
        Me.TableLayoutPanel13.RowCount = 2
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        '
        'MetroLabel43
        '
        Me.MetroLabel43.AutoSize = True
        Me.MetroLabel43.Text = "Chart 1"
        Me.MetroLabel43.Name = "MetroLabel43"
        '
        'MetroLabel38
        '
        Me.MetroLabel38.AutoSize = True
        Me.MetroLabel38.Text = "Chart 2"
        Me.MetroLabel38.Name = "MetroLabel38"
        '
        'RealTimeValue_Chart
        '
        Me.RealTimeValue_Chart.Dock = System.Windows.Forms.DockStyle.Fill
        ChartArea1.Name = "Default"
        Me.RealTimeValue_Chart.ChartAreas.Add(ChartArea1)
        Legend1.Name = "Legend1"
        Me.RealTimeValue_Chart.Legends.Add(Legend1)
        Series1_1.ChartArea = "Default"
        Series1_1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series1_1.Legend = "Legend1"
        Series1_1.Name = "Actual"
        Me.RealTimeValue_Chart.Series.Add(Series1_1)
        Series1_2.ChartArea = "Default"
        Series1_2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series1_2.Legend = "Legend1"
        Series1_2.Name = "Demand"
        Me.RealTimeValue_Chart.Series.Add(Series1_2)
        Me.RealTimeValue_Chart.Name = "RealTimeValue_Chart"
        '
        'RealTimeValue_Chart2
        '
        Me.RealTimeValue_Chart2.Dock = System.Windows.Forms.DockStyle.Fill
        ChartArea2.Name = "Default"
        Me.RealTimeValue_Chart2.ChartAreas.Add(ChartArea2)
        Legend2.Name = "Legend1"
        Me.RealTimeValue_Chart2.Legends.Add(Legend2)
        Series2_1.ChartArea = "Default"
        Series2_1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series2_1.Legend = "Legend1"
        Series2_1.Name = "Actual"
        Me.RealTimeValue_Chart2.Series.Add(Series2_1)
        Series2_2.ChartArea = "Default"
        Series2_2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series2_2.Legend = "Legend1"
        Series2_2.Name = "Demand"
        Me.RealTimeValue_Chart2.Series.Add(Series2_2)
        Me.RealTimeValue_Chart2.Name = "RealTimeValue_Chart2"
        '
        'AX2ChartTabPage
        '
        Me.AX2ChartTabPage.Controls.Add(Me.SplitContainer18)
        Me.AX2ChartTabPage.Controls.Add(Me.PictureBox21)
        Me.AX2ChartTabPage.Text = "Axis #2"
        Me.AX2ChartTabPage.Name = "AX2ChartTabPage"
        '
        'SplitContainer18
        '
        Me.SplitContainer18.Panel1.Controls.Add(Me.TableLayoutPanel14)
        Me.SplitContainer18.Panel2.Controls.Add(Me.TableLayoutPanel16)
        Me.SplitContainer18.Size = New System.Drawing.Size(1200, 800)
        Me.SplitContainer18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer18.SplitterDistance = 130
        Me.SplitContainer18.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer18.Name = "SplitContainer18"
        '
        'TableLayoutPanel14
        '
        Me.TableLayoutPanel14.Controls.Add(Me.StartChartAX2, 0, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.StopChartAX2, 0, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.ChartSettingsButtonAX2, 0, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.PictureBox18, 0, 3)
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel14.ColumnCount = 1
        Me.TableLayoutPanel14.RowCount = 4
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        '
        'StartChartAX2
        '
        Me.StartChartAX2.Size = New System.Drawing.Size(110, 30)
        Me.StartChartAX2.Text = "Start"
        Me.StartChartAX2.Name = "StartChartAX2"
        '
        'StopChartAX2
        '
        Me.StopChartAX2.Size = New System.Drawing.Size(110, 30)
        Me.StopChartAX2.Text = "Stop"
        Me.StopChartAX2.Name = "StopChartAX2"
        '
        'ChartSettingsButtonAX2
        '
        Me.ChartSettingsButtonAX2.Size = New System.Drawing.Size(110, 30)
        Me.ChartSettingsButtonAX2.Text = "Settings"
        Me.ChartSettingsButtonAX2.Name = "ChartSettingsButtonAX2"
        '
        'PictureBox18
        '
        Me.PictureBox18.Size = New System.Drawing.Size(4, 4)
        Me.PictureBox18.Name = "PictureBox18"
        '
        'TableLayoutPanel16
        '
        Me.TableLayoutPanel16.Controls.Add(Me.MetroLabel37, 0, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.MetroLabel44, 1, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.RealTimeValue_ChartAX2, 0, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.RealTimeValue_Chart2AX2, 1, 1)
        Me.TableLayoutPanel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel16.ColumnCount = 2
        Me.TableLayoutPanel16.RowCount = 2
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel16.Name = "TableLayoutPanel16"
        '
        'MetroLabel37
        '
        Me.MetroLabel37.AutoSize = True
        Me.MetroLabel37.Text = "Chart 1"
        Me.MetroLabel37.Name = "MetroLabel37"
        '
        'MetroLabel44
        '
        Me.MetroLabel44.AutoSize = True
        Me.MetroLabel44.Text = "Chart 2"
        Me.MetroLabel44.Name = "MetroLabel44"
        '
        'RealTimeValue_ChartAX2
        '
        Me.RealTimeValue_ChartAX2.Dock = System.Windows.Forms.DockStyle.Fill
        ChartArea3.Name = "Default"
        Me.RealTimeValue_ChartAX2.ChartAreas.Add(ChartArea3)
        Legend3.Name = "Legend1"
        Me.RealTimeValue_ChartAX2.Legends.Add(Legend3)
        Series3_1.ChartArea = "Default"
        Series3_1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series3_1.Legend = "Legend1"
        Series3_1.Name = "Actual"
        Me.RealTimeValue_ChartAX2.Series.Add(Series3_1)
        Series3_2.ChartArea = "Default"
        Series3_2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series3_2.Legend = "Legend1"
        Series3_2.Name = "Demand"
        Me.RealTimeValue_ChartAX2.Series.Add(Series3_2)
        Me.RealTimeValue_ChartAX2.Name = "RealTimeValue_ChartAX2"
        '
        'RealTimeValue_Chart2AX2
        '
        Me.RealTimeValue_Chart2AX2.Dock = System.Windows.Forms.DockStyle.Fill
        ChartArea4.Name = "Default"
        Me.RealTimeValue_Chart2AX2.ChartAreas.Add(ChartArea4)
        Legend4.Name = "Legend1"
        Me.RealTimeValue_Chart2AX2.Legends.Add(Legend4)
        Series4_1.ChartArea = "Default"
        Series4_1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series4_1.Legend = "Legend1"
        Series4_1.Name = "Actual"
        Me.RealTimeValue_Chart2AX2.Series.Add(Series4_1)
        Series4_2.ChartArea = "Default"
        Series4_2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series4_2.Legend = "Legend1"
        Series4_2.Name = "Demand"
        Me.RealTimeValue_Chart2AX2.Series.Add(Series4_2)
        Me.RealTimeValue_Chart2AX2.Name = "RealTimeValue_Chart2AX2"
        '
        'PictureBox21
        '
        Me.PictureBox21.Size = New System.Drawing.Size(4, 4)
        Me.PictureBox21.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PictureBox21.Name = "PictureBox21"
        '
        'PictureBox15
        '
        Me.PictureBox15.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PictureBox15.Size = New System.Drawing.Size(4, 4)
        Me.PictureBox15.Name = "PictureBox15"
        '
        'ScopeTabPage
        '
        Me.ScopeTabPage.Controls.Add(Me.ScopeSplitContainer1)
        Me.ScopeTabPage.Controls.Add(Me.PictureBox16)
        Me.ScopeTabPage.Text = "Scope"
        Me.ScopeTabPage.Name = "ScopeTabPage"
        '
        'ScopeSplitContainer1
        '
        Me.ScopeSplitContainer1.Panel1.Controls.Add(Me.TableLayoutPanel18)
        Me.ScopeSplitContainer1.Panel2.Controls.Add(Me.ScopeSplitContainer2)
        Me.ScopeSplitContainer1.Size = New System.Drawing.Size(1200, 800)
        Me.ScopeSplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ScopeSplitContainer1.SplitterDistance = 260
        Me.ScopeSplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.ScopeSplitContainer1.Name = "ScopeSplitContainer1"
        '
        'TableLayoutPanel18
        '
        Me.TableLayoutPanel18.Controls.Add(Me.PictureBox1, 0, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.Scope_Start, 0, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.Scope_GetLastData, 0, 2)
        Me.TableLayoutPanel18.Controls.Add(Me.Scope_Reset, 0, 3)
        Me.TableLayoutPanel18.Controls.Add(Me.MetroLabel1, 0, 4)
        Me.TableLayoutPanel18.Controls.Add(Me.Scope_TrackBar, 0, 5)
        Me.TableLayoutPanel18.Controls.Add(Me.TableLayoutPanel19, 0, 6)
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel18.ColumnCount = 1
        Me.TableLayoutPanel18.RowCount = 7
        Me.TableLayoutPanel18.Name = "TableLayoutPanel18"
        '
        'PictureBox1
        '
        Me.PictureBox1.Size = New System.Drawing.Size(4, 4)
        Me.PictureBox1.Name = "PictureBox1"
        '
        'Scope_Start
        '
        Me.Scope_Start.Text = "Start"
        Me.Scope_Start.Size = New System.Drawing.Size(200, 26)
        Me.Scope_Start.Name = "Scope_Start"
        '
        'Scope_GetLastData
        '
        Me.Scope_GetLastData.Text = "Get Last Data"
        Me.Scope_GetLastData.Size = New System.Drawing.Size(200, 26)
        Me.Scope_GetLastData.Name = "Scope_GetLastData"
        '
        'Scope_Reset
        '
        Me.Scope_Reset.Text = "Reset"
        Me.Scope_Reset.Size = New System.Drawing.Size(200, 26)
        Me.Scope_Reset.Name = "Scope_Reset"
        '
        'MetroLabel1
        '
        Me.MetroLabel1.Text = "Decimation"
        Me.MetroLabel1.AutoSize = True
        Me.MetroLabel1.Name = "MetroLabel1"
        '
        'Scope_TrackBar
        '
        Me.Scope_TrackBar.Size = New System.Drawing.Size(200, 24)
        Me.Scope_TrackBar.Minimum = 0
        Me.Scope_TrackBar.Maximum = 255
        Me.Scope_TrackBar.Value = 0
        Me.Scope_TrackBar.Name = "Scope_TrackBar"
        '
        'TableLayoutPanel19
        '
        Me.TableLayoutPanel19.Controls.Add(Me.Scope_ResolutionLabel, 0, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.Scope_ProgressBar, 0, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.Scope_TriggerStatusLabel, 0, 2)
        Me.TableLayoutPanel19.Controls.Add(Me.Scope_TriggerStatusPictureBox, 1, 2)
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel19.ColumnCount = 2
        Me.TableLayoutPanel19.RowCount = 3
        Me.TableLayoutPanel19.Size = New System.Drawing.Size(250, 80)
        Me.TableLayoutPanel19.SetColumnSpan(Me.Scope_ResolutionLabel, 2)
        Me.TableLayoutPanel19.SetColumnSpan(Me.Scope_ProgressBar, 2)
        Me.TableLayoutPanel19.Name = "TableLayoutPanel19"
        '
        'Scope_ResolutionLabel
        '
        Me.Scope_ResolutionLabel.AutoSize = True
        Me.Scope_ResolutionLabel.Text = " Resolution"
        Me.Scope_ResolutionLabel.Name = "Scope_ResolutionLabel"
        '
        'Scope_ProgressBar
        '
        Me.Scope_ProgressBar.Size = New System.Drawing.Size(240, 12)
        Me.Scope_ProgressBar.Minimum = 0
        Me.Scope_ProgressBar.Maximum = 256
        Me.Scope_ProgressBar.Value = 0
        Me.Scope_ProgressBar.Name = "Scope_ProgressBar"
        '
        'Scope_TriggerStatusLabel
        '
        Me.Scope_TriggerStatusLabel.AutoSize = True
        Me.Scope_TriggerStatusLabel.Text = "Inactive"
        Me.Scope_TriggerStatusLabel.Name = "Scope_TriggerStatusLabel"
        '
        'Scope_TriggerStatusPictureBox
        '
        Me.Scope_TriggerStatusPictureBox.Size = New System.Drawing.Size(16, 16)
        Me.Scope_TriggerStatusPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Scope_TriggerStatusPictureBox.Name = "Scope_TriggerStatusPictureBox"
        '
        'ScopeSplitContainer2
        '
        Me.ScopeSplitContainer2.Panel1.Controls.Add(Me.TriggerGroupBox)
        Me.ScopeSplitContainer2.Panel2.Controls.Add(Me.ScopeSplitContainer3)
        Me.ScopeSplitContainer2.Size = New System.Drawing.Size(1200, 800)
        Me.ScopeSplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ScopeSplitContainer2.SplitterDistance = 300
        Me.ScopeSplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.ScopeSplitContainer2.Name = "ScopeSplitContainer2"
        '
        'TriggerGroupBox
        '
        Me.TriggerGroupBox.Controls.Add(Me.TriggerTableLayoutPanel)
        Me.TriggerGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TriggerGroupBox.Text = "Trigger"
        Me.TriggerGroupBox.Name = "TriggerGroupBox"
        '
        'TriggerTableLayoutPanel
        '
        Me.TriggerTableLayoutPanel.Controls.Add(Me.Label1, 0, 0)
        Me.TriggerTableLayoutPanel.Controls.Add(Me.Scope_TriggerChannel, 1, 0)
        Me.TriggerTableLayoutPanel.Controls.Add(Me.Label2, 0, 1)
        Me.TriggerTableLayoutPanel.Controls.Add(Me.Scope_TriggerMode, 1, 1)
        Me.TriggerTableLayoutPanel.Controls.Add(Me.Label3, 0, 2)
        Me.TriggerTableLayoutPanel.Controls.Add(Me.Scope_TriggerValue, 1, 2)
        Me.TriggerTableLayoutPanel.Controls.Add(Me.Label4, 0, 3)
        Me.TriggerTableLayoutPanel.Controls.Add(Me.Scope_TriggerDelay, 1, 3)
        Me.TriggerTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TriggerTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TriggerTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TriggerTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TriggerTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TriggerTableLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TriggerTableLayoutPanel.ColumnCount = 2
        Me.TriggerTableLayoutPanel.RowCount = 5
        Me.TriggerTableLayoutPanel.Name = "TriggerTableLayoutPanel"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Text = "Channel"
        Me.Label1.Name = "Label1"
        '
        'Scope_TriggerChannel
        '
        Me.Scope_TriggerChannel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Scope_TriggerChannel.Name = "Scope_TriggerChannel"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Text = "Mode"
        Me.Label2.Name = "Label2"
        '
        'Scope_TriggerMode
        '
        Me.Scope_TriggerMode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Scope_TriggerMode.Name = "Scope_TriggerMode"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Text = "Value"
        Me.Label3.Name = "Label3"
        '
        'Scope_TriggerValue
        '
        Me.Scope_TriggerValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Scope_TriggerValue.Text = "0"
        Me.Scope_TriggerValue.Name = "Scope_TriggerValue"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Text = "Delay"
        Me.Label4.Name = "Label4"
        '
        'Scope_TriggerDelay
        '
        Me.Scope_TriggerDelay.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Scope_TriggerDelay.Text = "0"
        Me.Scope_TriggerDelay.Name = "Scope_TriggerDelay"
        '
        'ScopeSplitContainer3
        '
        Me.ScopeSplitContainer3.Panel1.Controls.Add(Me.ChannelsGroupBox)
        Me.ScopeSplitContainer3.Panel2.Controls.Add(Me.MetroLabel2)
        Me.ScopeSplitContainer3.Size = New System.Drawing.Size(1200, 800)
        Me.ScopeSplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ScopeSplitContainer3.SplitterDistance = 560
        Me.ScopeSplitContainer3.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.ScopeSplitContainer3.Name = "ScopeSplitContainer3"
        '
        'ChannelsGroupBox
        '
        Me.ChannelsGroupBox.Controls.Add(Me.ChannelsTableLayoutPanel)
        Me.ChannelsGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChannelsGroupBox.Text = "Channels"
        Me.ChannelsGroupBox.Name = "ChannelsGroupBox"
        '
        'ChannelsTableLayoutPanel
        '
        Me.ChannelsTableLayoutPanel.Controls.Add(Me.Channel_0, 2, 1)
        Me.ChannelsTableLayoutPanel.Controls.Add(Me.Channel_1, 2, 2)
        Me.ChannelsTableLayoutPanel.Controls.Add(Me.Channel_2, 2, 3)
        Me.ChannelsTableLayoutPanel.Controls.Add(Me.Channel_3, 2, 4)
        Me.ChannelsTableLayoutPanel.Controls.Add(Me.Channel_4, 5, 1)
        Me.ChannelsTableLayoutPanel.Controls.Add(Me.Channel_5, 5, 2)
        Me.ChannelsTableLayoutPanel.Controls.Add(Me.Channel_6, 5, 3)
        Me.ChannelsTableLayoutPanel.Controls.Add(Me.Channel_7, 5, 4)
        Me.ChannelsTableLayoutPanel.Controls.Add(Me.Channel0_Value, 1, 1)
        Me.ChannelsTableLayoutPanel.Controls.Add(Me.Channel1_Value, 1, 2)
        Me.ChannelsTableLayoutPanel.Controls.Add(Me.Channel2_Value, 1, 3)
        Me.ChannelsTableLayoutPanel.Controls.Add(Me.Channel3_Value, 1, 4)
        Me.ChannelsTableLayoutPanel.Controls.Add(Me.Channel4_Value, 4, 1)
        Me.ChannelsTableLayoutPanel.Controls.Add(Me.Channel5_Value, 4, 2)
        Me.ChannelsTableLayoutPanel.Controls.Add(Me.Channel6_Value, 4, 3)
        Me.ChannelsTableLayoutPanel.Controls.Add(Me.Channel7_Value, 4, 4)
        Me.ChannelsTableLayoutPanel.Controls.Add(Me.Label14, 0, 1)
        Me.ChannelsTableLayoutPanel.Controls.Add(Me.Label15, 0, 2)
        Me.ChannelsTableLayoutPanel.Controls.Add(Me.Label16, 0, 3)
        Me.ChannelsTableLayoutPanel.Controls.Add(Me.Label17, 0, 4)
        Me.ChannelsTableLayoutPanel.Controls.Add(Me.Label18, 3, 1)
        Me.ChannelsTableLayoutPanel.Controls.Add(Me.Label19, 3, 2)
        Me.ChannelsTableLayoutPanel.Controls.Add(Me.Label20, 3, 3)
        Me.ChannelsTableLayoutPanel.Controls.Add(Me.Label21, 3, 4)
        Me.ChannelsTableLayoutPanel.Controls.Add(Me.Label13, 0, 0)
        Me.ChannelsTableLayoutPanel.Controls.Add(Me.Label22, 1, 0)
        Me.ChannelsTableLayoutPanel.Controls.Add(Me.Label23, 2, 0)
        Me.ChannelsTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.ChannelsTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.ChannelsTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.ChannelsTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.ChannelsTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.ChannelsTableLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChannelsTableLayoutPanel.ColumnCount = 6
        Me.ChannelsTableLayoutPanel.RowCount = 5
        Me.ChannelsTableLayoutPanel.Name = "ChannelsTableLayoutPanel"
        '
        'Channel0_Value
        '
        Me.Channel0_Value.TabIndex = 1
        Me.Channel0_Value.Size = New System.Drawing.Size(170, 29)
        Me.Channel0_Value.Name = "Channel0_Value"
        '
        'Channel1_Value
        '
        Me.Channel1_Value.TabIndex = 2
        Me.Channel1_Value.Size = New System.Drawing.Size(170, 29)
        Me.Channel1_Value.Name = "Channel1_Value"
        '
        'Channel2_Value
        '
        Me.Channel2_Value.TabIndex = 3
        Me.Channel2_Value.Size = New System.Drawing.Size(170, 29)
        Me.Channel2_Value.Name = "Channel2_Value"
        '
        'Channel3_Value
        '
        Me.Channel3_Value.TabIndex = 4
        Me.Channel3_Value.Size = New System.Drawing.Size(170, 29)
        Me.Channel3_Value.Name = "Channel3_Value"
        '
        'Channel4_Value
        '
        Me.Channel4_Value.TabIndex = 5
        Me.Channel4_Value.Size = New System.Drawing.Size(170, 29)
        Me.Channel4_Value.Name = "Channel4_Value"
        '
        'Channel5_Value
        '
        Me.Channel5_Value.TabIndex = 6
        Me.Channel5_Value.Size = New System.Drawing.Size(170, 29)
        Me.Channel5_Value.Name = "Channel5_Value"
        '
        'Channel6_Value
        '
        Me.Channel6_Value.TabIndex = 7
        Me.Channel6_Value.Size = New System.Drawing.Size(170, 29)
        Me.Channel6_Value.Name = "Channel6_Value"
        '
        'Channel7_Value
        '
        Me.Channel7_Value.TabIndex = 8
        Me.Channel7_Value.Size = New System.Drawing.Size(170, 29)
        Me.Channel7_Value.Name = "Channel7_Value"
        '
        'Channel_0
        '
        Me.Channel_0.TabIndex = 9
        Me.Channel_0.Size = New System.Drawing.Size(60, 29)
        Me.Channel_0.Name = "Channel_0"
        '
        'Channel_1
        '
        Me.Channel_1.TabIndex = 10
        Me.Channel_1.Size = New System.Drawing.Size(60, 29)
        Me.Channel_1.Name = "Channel_1"
        '
        'Channel_2
        '
        Me.Channel_2.TabIndex = 11
        Me.Channel_2.Size = New System.Drawing.Size(60, 29)
        Me.Channel_2.Name = "Channel_2"
        '
        'Channel_3
        '
        Me.Channel_3.TabIndex = 12
        Me.Channel_3.Size = New System.Drawing.Size(60, 29)
        Me.Channel_3.Name = "Channel_3"
        '
        'Channel_4
        '
        Me.Channel_4.TabIndex = 13
        Me.Channel_4.Size = New System.Drawing.Size(60, 29)
        Me.Channel_4.Name = "Channel_4"
        '
        'Channel_5
        '
        Me.Channel_5.TabIndex = 14
        Me.Channel_5.Size = New System.Drawing.Size(60, 29)
        Me.Channel_5.Name = "Channel_5"
        '
        'Channel_6
        '
        Me.Channel_6.TabIndex = 15
        Me.Channel_6.Size = New System.Drawing.Size(60, 29)
        Me.Channel_6.Name = "Channel_6"
        '
        'Channel_7
        '
        Me.Channel_7.TabIndex = 16
        Me.Channel_7.Size = New System.Drawing.Size(60, 29)
        Me.Channel_7.Name = "Channel_7"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Text = "Ch 1"
        Me.Label14.Name = "Label14"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Text = "Ch 2"
        Me.Label15.Name = "Label15"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Text = "Ch 3"
        Me.Label16.Name = "Label16"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Text = "Ch 4"
        Me.Label17.Name = "Label17"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Text = "Ch 5"
        Me.Label18.Name = "Label18"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Text = "Ch 6"
        Me.Label19.Name = "Label19"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Text = "Ch 7"
        Me.Label20.Name = "Label20"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Text = "Ch 8"
        Me.Label21.Name = "Label21"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Text = ""
        Me.Label13.Name = "Label13"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Text = "Signal"
        Me.Label22.Name = "Label22"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Text = "Slot"
        Me.Label23.Name = "Label23"
        '
        'MetroLabel2
        '
        Me.MetroLabel2.AutoSize = True
        Me.MetroLabel2.Text = ""
        Me.MetroLabel2.Name = "MetroLabel2"
        '
        'PictureBox16
        '
        Me.PictureBox16.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PictureBox16.Size = New System.Drawing.Size(4, 4)
        Me.PictureBox16.Name = "PictureBox16"
        '
        'CanOpenTabPage
        '
        Me.CanOpenTabPage.Controls.Add(Me.CanOpenTab)
        Me.CanOpenTabPage.Controls.Add(Me.PictureBox13)
        Me.CanOpenTabPage.Text = "CANopen"
        Me.CanOpenTabPage.Name = "CanOpenTabPage"
        '
        'CanOpenTab
        '
        Me.CanOpenTab.Controls.Add(Me.CanOpenAX1TabPage)
        Me.CanOpenTab.Controls.Add(Me.CanOpenAX2TabPage)
        Me.CanOpenTab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CanOpenTab.Name = "CanOpenTab"
        '
        'CanOpenAX1TabPage
        '
        Me.CanOpenAX1TabPage.Controls.Add(Me.CanAX1SplitContainer1)
        Me.CanOpenAX1TabPage.Text = "Axis #1"
        Me.CanOpenAX1TabPage.Name = "CanOpenAX1TabPage"
        '
        'CanAX1SplitContainer1
        '
        Me.CanAX1SplitContainer1.Panel1.Controls.Add(Me.CanAX1SplitContainer12)
        Me.CanAX1SplitContainer1.Panel2.Controls.Add(Me.AX1TabControl)
        Me.CanAX1SplitContainer1.Size = New System.Drawing.Size(1200, 800)
        Me.CanAX1SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CanAX1SplitContainer1.SplitterDistance = 260
        Me.CanAX1SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.CanAX1SplitContainer1.Name = "CanAX1SplitContainer1"
        '
        'CanAX1SplitContainer12
        '
        Me.CanAX1SplitContainer12.Panel1.Controls.Add(Me.AX1InfoGroupBox)
        Me.CanAX1SplitContainer12.Panel2.Controls.Add(Me.COAX1_TableLayoutPanel)
        Me.CanAX1SplitContainer12.Size = New System.Drawing.Size(1200, 800)
        Me.CanAX1SplitContainer12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CanAX1SplitContainer12.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.CanAX1SplitContainer12.SplitterDistance = 150
        Me.CanAX1SplitContainer12.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.CanAX1SplitContainer12.Name = "CanAX1SplitContainer12"
        '
        'AX1InfoGroupBox
        '
        Me.AX1InfoGroupBox.Controls.Add(Me.InfoAX1TableLayoutPanel)
        Me.AX1InfoGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AX1InfoGroupBox.Text = "Info"
        Me.AX1InfoGroupBox.Name = "AX1InfoGroupBox"
        '
        'InfoAX1TableLayoutPanel
        '
        Me.InfoAX1TableLayoutPanel.Controls.Add(Me.MetroLabel39, 0, 0)
        Me.InfoAX1TableLayoutPanel.Controls.Add(Me.AX1CMMetroTextBox, 1, 0)
        Me.InfoAX1TableLayoutPanel.Controls.Add(Me.MetroLabel3, 0, 1)
        Me.InfoAX1TableLayoutPanel.Controls.Add(Me.AX1NIDMetroTextBox, 1, 1)
        Me.InfoAX1TableLayoutPanel.Controls.Add(Me.MetroLabel5, 0, 2)
        Me.InfoAX1TableLayoutPanel.Controls.Add(Me.AX1StatusMetroTextBox, 1, 2)
        Me.InfoAX1TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.InfoAX1TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.InfoAX1TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.InfoAX1TableLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InfoAX1TableLayoutPanel.ColumnCount = 2
        Me.InfoAX1TableLayoutPanel.RowCount = 3
        Me.InfoAX1TableLayoutPanel.Name = "InfoAX1TableLayoutPanel"
        '
        'MetroLabel39
        '
        Me.MetroLabel39.AutoSize = True
        Me.MetroLabel39.Text = "Control Mode"
        Me.MetroLabel39.Name = "MetroLabel39"
        '
        'AX1CMMetroTextBox
        '
        Me.AX1CMMetroTextBox.ReadOnly = True
        Me.AX1CMMetroTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AX1CMMetroTextBox.Name = "AX1CMMetroTextBox"
        '
        'MetroLabel3
        '
        Me.MetroLabel3.AutoSize = True
        Me.MetroLabel3.Text = "Node ID"
        Me.MetroLabel3.Name = "MetroLabel3"
        '
        'AX1NIDMetroTextBox
        '
        Me.AX1NIDMetroTextBox.ReadOnly = True
        Me.AX1NIDMetroTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AX1NIDMetroTextBox.Name = "AX1NIDMetroTextBox"
        '
        'MetroLabel5
        '
        Me.MetroLabel5.AutoSize = True
        Me.MetroLabel5.Text = "NMT State"
        Me.MetroLabel5.Name = "MetroLabel5"
        '
        'AX1StatusMetroTextBox
        '
        Me.AX1StatusMetroTextBox.ReadOnly = True
        Me.AX1StatusMetroTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AX1StatusMetroTextBox.Name = "AX1StatusMetroTextBox"
        '
        'COAX1_TableLayoutPanel
        '
        Me.COAX1_TableLayoutPanel.Controls.Add(Me.COAX1_ApplyButton, 0, 0)
        Me.COAX1_TableLayoutPanel.Controls.Add(Me.COAX1_ResetButton, 1, 0)
        Me.COAX1_TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.COAX1_TableLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.COAX1_TableLayoutPanel.ColumnCount = 2
        Me.COAX1_TableLayoutPanel.RowCount = 1
        Me.COAX1_TableLayoutPanel.Name = "COAX1_TableLayoutPanel"
        '
        'COAX1_ApplyButton
        '
        Me.COAX1_ApplyButton.Text = "Apply"
        Me.COAX1_ApplyButton.Size = New System.Drawing.Size(100, 30)
        Me.COAX1_ApplyButton.Name = "COAX1_ApplyButton"
        '
        'COAX1_ResetButton
        '
        Me.COAX1_ResetButton.Text = "Reset"
        Me.COAX1_ResetButton.Size = New System.Drawing.Size(100, 30)
        Me.COAX1_ResetButton.Name = "COAX1_ResetButton"
        '
        'AX1TabControl
        '
        Me.AX1TabControl.Controls.Add(Me.AX1RPDOMetroTabPage)
        Me.AX1TabControl.Controls.Add(Me.AX1TPDOMetroTabPage)
        Me.AX1TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AX1TabControl.Name = "AX1TabControl"
        '
        'AX1RPDOMetroTabPage
        '
        Me.AX1RPDOMetroTabPage.Controls.Add(Me.CanAX1SplitContainer2)
        Me.AX1RPDOMetroTabPage.Text = "RPDO"
        Me.AX1RPDOMetroTabPage.Name = "AX1RPDOMetroTabPage"
        '
        'CanAX1SplitContainer2
        '
        Me.CanAX1SplitContainer2.Panel1.Controls.Add(Me.RPDO1AX1GroupBox)
        Me.CanAX1SplitContainer2.Panel2.Controls.Add(Me.RPDO2AX1GroupBox)
        Me.CanAX1SplitContainer2.Size = New System.Drawing.Size(1200, 800)
        Me.CanAX1SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CanAX1SplitContainer2.SplitterDistance = 600
        Me.CanAX1SplitContainer2.Name = "CanAX1SplitContainer2"
        '
        'RPDO1AX1GroupBox
        '
        Me.RPDO1AX1GroupBox.Controls.Add(Me.CanAX1SplitContainer3)
        Me.RPDO1AX1GroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RPDO1AX1GroupBox.Text = "RPDO1"
        Me.RPDO1AX1GroupBox.Name = "RPDO1AX1GroupBox"
        '
        'CanAX1SplitContainer3
        '
        Me.CanAX1SplitContainer3.Panel1.Controls.Add(Me.CanAX1TableLayoutPanel3)
        Me.CanAX1SplitContainer3.Panel2.Controls.Add(Me.CanAX1SplitContainer4)
        Me.CanAX1SplitContainer3.Size = New System.Drawing.Size(1200, 800)
        Me.CanAX1SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CanAX1SplitContainer3.SplitterDistance = 200
        Me.CanAX1SplitContainer3.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.CanAX1SplitContainer3.Name = "CanAX1SplitContainer3"
        '
        'CanAX1TableLayoutPanel3
        '
        Me.CanAX1TableLayoutPanel3.Controls.Add(Me.AX1RPDO1EnCheckBox, 1, 0)
        Me.CanAX1TableLayoutPanel3.Controls.Add(Me.Label24, 0, 1)
        Me.CanAX1TableLayoutPanel3.Controls.Add(Me.AX1RPDO1CobID, 1, 1)
        Me.CanAX1TableLayoutPanel3.Controls.Add(Me.Label25, 0, 2)
        Me.CanAX1TableLayoutPanel3.Controls.Add(Me.AX1RPDO1TType, 1, 2)
        Me.CanAX1TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.CanAX1TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.CanAX1TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.CanAX1TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CanAX1TableLayoutPanel3.ColumnCount = 2
        Me.CanAX1TableLayoutPanel3.RowCount = 3
        Me.CanAX1TableLayoutPanel3.Name = "CanAX1TableLayoutPanel3"
        '
        'AX1RPDO1EnCheckBox
        '
        Me.AX1RPDO1EnCheckBox.Properties.Caption = "Enabled"
        Me.AX1RPDO1EnCheckBox.Size = New System.Drawing.Size(120, 20)
        Me.AX1RPDO1EnCheckBox.Name = "AX1RPDO1EnCheckBox"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Text = "COB-ID"
        Me.Label24.Name = "Label24"
        '
        'AX1RPDO1CobID
        '
        Me.AX1RPDO1CobID.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.AX1RPDO1CobID.Size = New System.Drawing.Size(100, 22)
        Me.AX1RPDO1CobID.Hexadecimal = True
        Me.AX1RPDO1CobID.Name = "AX1RPDO1CobID"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Text = "Type"
        Me.Label25.Name = "Label25"
        '
        'AX1RPDO1TType
        '
        Me.AX1RPDO1TType.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.AX1RPDO1TType.Size = New System.Drawing.Size(100, 22)
        Me.AX1RPDO1TType.Name = "AX1RPDO1TType"
        '
        'CanAX1SplitContainer4
        '
        Me.CanAX1SplitContainer4.Panel1.Controls.Add(Me.AX1RPDO1ListView)
        Me.CanAX1SplitContainer4.Panel2.Controls.Add(Me.CanAX1TableLayoutPanel2)
        Me.CanAX1SplitContainer4.Size = New System.Drawing.Size(1200, 800)
        Me.CanAX1SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CanAX1SplitContainer4.SplitterDistance = 150
        Me.CanAX1SplitContainer4.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.CanAX1SplitContainer4.Name = "CanAX1SplitContainer4"
        '
        'AX1RPDO1ListView
        '
        Me.AX1RPDO1ListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6})
        Me.AX1RPDO1ListView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AX1RPDO1ListView.View = System.Windows.Forms.View.Details
        Me.AX1RPDO1ListView.FullRowSelect = True
        Me.AX1RPDO1ListView.HideSelection = False
        Me.AX1RPDO1ListView.Name = "AX1RPDO1ListView"
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Index"
        Me.ColumnHeader4.Width = 70
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "SubIndex"
        Me.ColumnHeader5.Width = 70
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Size"
        Me.ColumnHeader6.Width = 70
        '
        'CanAX1TableLayoutPanel2
        '
        Me.CanAX1TableLayoutPanel2.Controls.Add(Me.RPDO1AX1ApplyButton, 0, 0)
        Me.CanAX1TableLayoutPanel2.Controls.Add(Me.RPDO1AX1RemoveButton, 0, 1)
        Me.CanAX1TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.CanAX1TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.CanAX1TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CanAX1TableLayoutPanel2.ColumnCount = 1
        Me.CanAX1TableLayoutPanel2.RowCount = 2
        Me.CanAX1TableLayoutPanel2.Name = "CanAX1TableLayoutPanel2"
        '
        'RPDO1AX1ApplyButton
        '
        Me.RPDO1AX1ApplyButton.Text = "Add"
        Me.RPDO1AX1ApplyButton.Size = New System.Drawing.Size(80, 26)
        Me.RPDO1AX1ApplyButton.Name = "RPDO1AX1ApplyButton"
        '
        'RPDO1AX1RemoveButton
        '
        Me.RPDO1AX1RemoveButton.Text = "Remove"
        Me.RPDO1AX1RemoveButton.Size = New System.Drawing.Size(80, 26)
        Me.RPDO1AX1RemoveButton.Name = "RPDO1AX1RemoveButton"
        '
        'RPDO2AX1GroupBox
        '
        Me.RPDO2AX1GroupBox.Controls.Add(Me.CanAX1SplitContainer5)
        Me.RPDO2AX1GroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RPDO2AX1GroupBox.Text = "RPDO2"
        Me.RPDO2AX1GroupBox.Name = "RPDO2AX1GroupBox"
        '
        'CanAX1SplitContainer5
        '
        Me.CanAX1SplitContainer5.Panel1.Controls.Add(Me.CanAX1TableLayoutPanel5)
        Me.CanAX1SplitContainer5.Panel2.Controls.Add(Me.CanAX1SplitContainer6)
        Me.CanAX1SplitContainer5.Size = New System.Drawing.Size(1200, 800)
        Me.CanAX1SplitContainer5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CanAX1SplitContainer5.SplitterDistance = 200
        Me.CanAX1SplitContainer5.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.CanAX1SplitContainer5.Name = "CanAX1SplitContainer5"
        '
        'CanAX1TableLayoutPanel5
        '
        Me.CanAX1TableLayoutPanel5.Controls.Add(Me.AX1RPDO2EnCheckBox, 1, 0)
        Me.CanAX1TableLayoutPanel5.Controls.Add(Me.Label26, 0, 1)
        Me.CanAX1TableLayoutPanel5.Controls.Add(Me.AX1RPDO2CobID, 1, 1)
        Me.CanAX1TableLayoutPanel5.Controls.Add(Me.Label27, 0, 2)
        Me.CanAX1TableLayoutPanel5.Controls.Add(Me.AX1RPDO2TType, 1, 2)
        Me.CanAX1TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.CanAX1TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.CanAX1TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.CanAX1TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CanAX1TableLayoutPanel5.ColumnCount = 2
        Me.CanAX1TableLayoutPanel5.RowCount = 3
        Me.CanAX1TableLayoutPanel5.Name = "CanAX1TableLayoutPanel5"
        '
        'AX1RPDO2EnCheckBox
        '
        Me.AX1RPDO2EnCheckBox.Properties.Caption = "Enabled"
        Me.AX1RPDO2EnCheckBox.Size = New System.Drawing.Size(120, 20)
        Me.AX1RPDO2EnCheckBox.Name = "AX1RPDO2EnCheckBox"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Text = "COB-ID"
        Me.Label26.Name = "Label26"
        '
        'AX1RPDO2CobID
        '
        Me.AX1RPDO2CobID.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.AX1RPDO2CobID.Size = New System.Drawing.Size(100, 22)
        Me.AX1RPDO2CobID.Hexadecimal = True
        Me.AX1RPDO2CobID.Name = "AX1RPDO2CobID"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Text = "Type"
        Me.Label27.Name = "Label27"
        '
        'AX1RPDO2TType
        '
        Me.AX1RPDO2TType.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.AX1RPDO2TType.Size = New System.Drawing.Size(100, 22)
        Me.AX1RPDO2TType.Name = "AX1RPDO2TType"
        '
        'CanAX1SplitContainer6
        '
        Me.CanAX1SplitContainer6.Panel1.Controls.Add(Me.AX1RPDO2ListView)
        Me.CanAX1SplitContainer6.Panel2.Controls.Add(Me.CanAX1TableLayoutPanel4)
        Me.CanAX1SplitContainer6.Size = New System.Drawing.Size(1200, 800)
        Me.CanAX1SplitContainer6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CanAX1SplitContainer6.SplitterDistance = 150
        Me.CanAX1SplitContainer6.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.CanAX1SplitContainer6.Name = "CanAX1SplitContainer6"
        '
        'AX1RPDO2ListView
        '
        Me.AX1RPDO2ListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader46, Me.ColumnHeader47, Me.ColumnHeader48})
        Me.AX1RPDO2ListView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AX1RPDO2ListView.View = System.Windows.Forms.View.Details
        Me.AX1RPDO2ListView.FullRowSelect = True
        Me.AX1RPDO2ListView.HideSelection = False
        Me.AX1RPDO2ListView.Name = "AX1RPDO2ListView"
        '
        'ColumnHeader46
        '
        Me.ColumnHeader46.Text = "Index"
        Me.ColumnHeader46.Width = 70
        '
        'ColumnHeader47
        '
        Me.ColumnHeader47.Text = "SubIndex"
        Me.ColumnHeader47.Width = 70
        '
        'ColumnHeader48
        '
        Me.ColumnHeader48.Text = "Size"
        Me.ColumnHeader48.Width = 70
        '
        'CanAX1TableLayoutPanel4
        '
        Me.CanAX1TableLayoutPanel4.Controls.Add(Me.RPDO2AX1ApplyButton, 0, 0)
        Me.CanAX1TableLayoutPanel4.Controls.Add(Me.RPDO2AX1RemoveButton, 0, 1)
        Me.CanAX1TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.CanAX1TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.CanAX1TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CanAX1TableLayoutPanel4.ColumnCount = 1
        Me.CanAX1TableLayoutPanel4.RowCount = 2
        Me.CanAX1TableLayoutPanel4.Name = "CanAX1TableLayoutPanel4"
        '
        'RPDO2AX1ApplyButton
        '
        Me.RPDO2AX1ApplyButton.Text = "Add"
        Me.RPDO2AX1ApplyButton.Size = New System.Drawing.Size(80, 26)
        Me.RPDO2AX1ApplyButton.Name = "RPDO2AX1ApplyButton"
        '
        'RPDO2AX1RemoveButton
        '
        Me.RPDO2AX1RemoveButton.Text = "Remove"
        Me.RPDO2AX1RemoveButton.Size = New System.Drawing.Size(80, 26)
        Me.RPDO2AX1RemoveButton.Name = "RPDO2AX1RemoveButton"
        '
        'AX1TPDOMetroTabPage
        '
        Me.AX1TPDOMetroTabPage.Controls.Add(Me.CanAX1SplitContainer7)
        Me.AX1TPDOMetroTabPage.Text = "TPDO"
        Me.AX1TPDOMetroTabPage.Name = "AX1TPDOMetroTabPage"
        '
        'CanAX1SplitContainer7
        '
        Me.CanAX1SplitContainer7.Panel1.Controls.Add(Me.TPDO1AX1GroupBox)
        Me.CanAX1SplitContainer7.Panel2.Controls.Add(Me.TPDO2AX1GroupBox)
        Me.CanAX1SplitContainer7.Size = New System.Drawing.Size(1200, 800)
        Me.CanAX1SplitContainer7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CanAX1SplitContainer7.SplitterDistance = 600
        Me.CanAX1SplitContainer7.Name = "CanAX1SplitContainer7"
        '
        'TPDO1AX1GroupBox
        '
        Me.TPDO1AX1GroupBox.Controls.Add(Me.CanAX1SplitContainer8)
        Me.TPDO1AX1GroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TPDO1AX1GroupBox.Text = "TPDO1"
        Me.TPDO1AX1GroupBox.Name = "TPDO1AX1GroupBox"
        '
        'CanAX1SplitContainer8
        '
        Me.CanAX1SplitContainer8.Panel1.Controls.Add(Me.AX1TPDO1TableLayoutPanel1)
        Me.CanAX1SplitContainer8.Panel2.Controls.Add(Me.CanAX1SplitContainer9)
        Me.CanAX1SplitContainer8.Size = New System.Drawing.Size(1200, 800)
        Me.CanAX1SplitContainer8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CanAX1SplitContainer8.SplitterDistance = 200
        Me.CanAX1SplitContainer8.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.CanAX1SplitContainer8.Name = "CanAX1SplitContainer8"
        '
        'AX1TPDO1TableLayoutPanel1
        '
        Me.AX1TPDO1TableLayoutPanel1.Controls.Add(Me.AX1TPDO1EnCheckBox, 1, 0)
        Me.AX1TPDO1TableLayoutPanel1.Controls.Add(Me.Label28, 0, 1)
        Me.AX1TPDO1TableLayoutPanel1.Controls.Add(Me.AX1TPDO1CobID, 1, 1)
        Me.AX1TPDO1TableLayoutPanel1.Controls.Add(Me.Label29, 0, 2)
        Me.AX1TPDO1TableLayoutPanel1.Controls.Add(Me.AX1TPDO1TType, 1, 2)
        Me.AX1TPDO1TableLayoutPanel1.Controls.Add(Me.Label30, 0, 3)
        Me.AX1TPDO1TableLayoutPanel1.Controls.Add(Me.AX1TPDO1ITime, 1, 3)
        Me.AX1TPDO1TableLayoutPanel1.Controls.Add(Me.Label31, 0, 4)
        Me.AX1TPDO1TableLayoutPanel1.Controls.Add(Me.AX1TPDO1ETimer, 1, 4)
        Me.AX1TPDO1TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.AX1TPDO1TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.AX1TPDO1TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.AX1TPDO1TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.AX1TPDO1TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.AX1TPDO1TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AX1TPDO1TableLayoutPanel1.ColumnCount = 2
        Me.AX1TPDO1TableLayoutPanel1.RowCount = 5
        Me.AX1TPDO1TableLayoutPanel1.Name = "AX1TPDO1TableLayoutPanel1"
        '
        'AX1TPDO1EnCheckBox
        '
        Me.AX1TPDO1EnCheckBox.Properties.Caption = "Enabled"
        Me.AX1TPDO1EnCheckBox.Size = New System.Drawing.Size(120, 20)
        Me.AX1TPDO1EnCheckBox.Name = "AX1TPDO1EnCheckBox"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Text = "COB-ID"
        Me.Label28.Name = "Label28"
        '
        'AX1TPDO1CobID
        '
        Me.AX1TPDO1CobID.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.AX1TPDO1CobID.Size = New System.Drawing.Size(100, 22)
        Me.AX1TPDO1CobID.Hexadecimal = True
        Me.AX1TPDO1CobID.Name = "AX1TPDO1CobID"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Text = "Type"
        Me.Label29.Name = "Label29"
        '
        'AX1TPDO1TType
        '
        Me.AX1TPDO1TType.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.AX1TPDO1TType.Size = New System.Drawing.Size(100, 22)
        Me.AX1TPDO1TType.Name = "AX1TPDO1TType"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Text = "Inhibit Time"
        Me.Label30.Name = "Label30"
        '
        'AX1TPDO1ITime
        '
        Me.AX1TPDO1ITime.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.AX1TPDO1ITime.Size = New System.Drawing.Size(100, 22)
        Me.AX1TPDO1ITime.Name = "AX1TPDO1ITime"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Text = "Event Timer"
        Me.Label31.Name = "Label31"
        '
        'AX1TPDO1ETimer
        '
        Me.AX1TPDO1ETimer.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.AX1TPDO1ETimer.Size = New System.Drawing.Size(100, 22)
        Me.AX1TPDO1ETimer.Name = "AX1TPDO1ETimer"
        '
        'CanAX1SplitContainer9
        '
        Me.CanAX1SplitContainer9.Panel1.Controls.Add(Me.AX1TPDO1ListView)
        Me.CanAX1SplitContainer9.Panel2.Controls.Add(Me.AX1TPDO1TableLayoutPanel2)
        Me.CanAX1SplitContainer9.Size = New System.Drawing.Size(1200, 800)
        Me.CanAX1SplitContainer9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CanAX1SplitContainer9.SplitterDistance = 150
        Me.CanAX1SplitContainer9.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.CanAX1SplitContainer9.Name = "CanAX1SplitContainer9"
        '
        'AX1TPDO1ListView
        '
        Me.AX1TPDO1ListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader49, Me.ColumnHeader50, Me.ColumnHeader51})
        Me.AX1TPDO1ListView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AX1TPDO1ListView.View = System.Windows.Forms.View.Details
        Me.AX1TPDO1ListView.FullRowSelect = True
        Me.AX1TPDO1ListView.HideSelection = False
        Me.AX1TPDO1ListView.Name = "AX1TPDO1ListView"
        '
        'ColumnHeader49
        '
        Me.ColumnHeader49.Text = "Index"
        Me.ColumnHeader49.Width = 70
        '
        'ColumnHeader50
        '
        Me.ColumnHeader50.Text = "SubIndex"
        Me.ColumnHeader50.Width = 70
        '
        'ColumnHeader51
        '
        Me.ColumnHeader51.Text = "Size"
        Me.ColumnHeader51.Width = 70
        '
        'AX1TPDO1TableLayoutPanel2
        '
        Me.AX1TPDO1TableLayoutPanel2.Controls.Add(Me.TPDO1AX1ApplyButton, 0, 0)
        Me.AX1TPDO1TableLayoutPanel2.Controls.Add(Me.TPDO1AX1RemoveButton, 0, 1)
        Me.AX1TPDO1TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.AX1TPDO1TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.AX1TPDO1TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AX1TPDO1TableLayoutPanel2.ColumnCount = 1
        Me.AX1TPDO1TableLayoutPanel2.RowCount = 2
        Me.AX1TPDO1TableLayoutPanel2.Name = "AX1TPDO1TableLayoutPanel2"
        '
        'TPDO1AX1ApplyButton
        '
        Me.TPDO1AX1ApplyButton.Text = "Add"
        Me.TPDO1AX1ApplyButton.Size = New System.Drawing.Size(80, 26)
        Me.TPDO1AX1ApplyButton.Name = "TPDO1AX1ApplyButton"
        '
        'TPDO1AX1RemoveButton
        '
        Me.TPDO1AX1RemoveButton.Text = "Remove"
        Me.TPDO1AX1RemoveButton.Size = New System.Drawing.Size(80, 26)
        Me.TPDO1AX1RemoveButton.Name = "TPDO1AX1RemoveButton"
        '
        'TPDO2AX1GroupBox
        '
        Me.TPDO2AX1GroupBox.Controls.Add(Me.CanAX1SplitContainer10)
        Me.TPDO2AX1GroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TPDO2AX1GroupBox.Text = "TPDO2"
        Me.TPDO2AX1GroupBox.Name = "TPDO2AX1GroupBox"
        '
        'CanAX1SplitContainer10
        '
        Me.CanAX1SplitContainer10.Panel1.Controls.Add(Me.AX1TPDO2TableLayoutPanel1)
        Me.CanAX1SplitContainer10.Panel2.Controls.Add(Me.CanAX1SplitContainer11)
        Me.CanAX1SplitContainer10.Size = New System.Drawing.Size(1200, 800)
        Me.CanAX1SplitContainer10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CanAX1SplitContainer10.SplitterDistance = 200
        Me.CanAX1SplitContainer10.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.CanAX1SplitContainer10.Name = "CanAX1SplitContainer10"
        '
        'AX1TPDO2TableLayoutPanel1
        '
        Me.AX1TPDO2TableLayoutPanel1.Controls.Add(Me.AX1TPDO2EnCheckBox, 1, 0)
        Me.AX1TPDO2TableLayoutPanel1.Controls.Add(Me.Label32, 0, 1)
        Me.AX1TPDO2TableLayoutPanel1.Controls.Add(Me.AX1TPDO2CobID, 1, 1)
        Me.AX1TPDO2TableLayoutPanel1.Controls.Add(Me.Label33, 0, 2)
        Me.AX1TPDO2TableLayoutPanel1.Controls.Add(Me.AX1TPDO2TType, 1, 2)
        Me.AX1TPDO2TableLayoutPanel1.Controls.Add(Me.Label34, 0, 3)
        Me.AX1TPDO2TableLayoutPanel1.Controls.Add(Me.AX1TPDO2ITime, 1, 3)
        Me.AX1TPDO2TableLayoutPanel1.Controls.Add(Me.Label35, 0, 4)
        Me.AX1TPDO2TableLayoutPanel1.Controls.Add(Me.AX1TPDO2ETimer, 1, 4)
        Me.AX1TPDO2TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.AX1TPDO2TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.AX1TPDO2TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.AX1TPDO2TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.AX1TPDO2TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.AX1TPDO2TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AX1TPDO2TableLayoutPanel1.ColumnCount = 2
        Me.AX1TPDO2TableLayoutPanel1.RowCount = 5
        Me.AX1TPDO2TableLayoutPanel1.Name = "AX1TPDO2TableLayoutPanel1"
        '
        'AX1TPDO2EnCheckBox
        '
        Me.AX1TPDO2EnCheckBox.Properties.Caption = "Enabled"
        Me.AX1TPDO2EnCheckBox.Size = New System.Drawing.Size(120, 20)
        Me.AX1TPDO2EnCheckBox.Name = "AX1TPDO2EnCheckBox"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Text = "COB-ID"
        Me.Label32.Name = "Label32"
        '
        'AX1TPDO2CobID
        '
        Me.AX1TPDO2CobID.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.AX1TPDO2CobID.Size = New System.Drawing.Size(100, 22)
        Me.AX1TPDO2CobID.Hexadecimal = True
        Me.AX1TPDO2CobID.Name = "AX1TPDO2CobID"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Text = "Type"
        Me.Label33.Name = "Label33"
        '
        'AX1TPDO2TType
        '
        Me.AX1TPDO2TType.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.AX1TPDO2TType.Size = New System.Drawing.Size(100, 22)
        Me.AX1TPDO2TType.Name = "AX1TPDO2TType"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Text = "Inhibit Time"
        Me.Label34.Name = "Label34"
        '
        'AX1TPDO2ITime
        '
        Me.AX1TPDO2ITime.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.AX1TPDO2ITime.Size = New System.Drawing.Size(100, 22)
        Me.AX1TPDO2ITime.Name = "AX1TPDO2ITime"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Text = "Event Timer"
        Me.Label35.Name = "Label35"
        '
        'AX1TPDO2ETimer
        '
        Me.AX1TPDO2ETimer.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.AX1TPDO2ETimer.Size = New System.Drawing.Size(100, 22)
        Me.AX1TPDO2ETimer.Name = "AX1TPDO2ETimer"
        '
        'CanAX1SplitContainer11
        '
        Me.CanAX1SplitContainer11.Panel1.Controls.Add(Me.AX1TPDO2ListView)
        Me.CanAX1SplitContainer11.Panel2.Controls.Add(Me.AX1TPDO2TableLayoutPanel2)
        Me.CanAX1SplitContainer11.Size = New System.Drawing.Size(1200, 800)
        Me.CanAX1SplitContainer11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CanAX1SplitContainer11.SplitterDistance = 150
        Me.CanAX1SplitContainer11.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.CanAX1SplitContainer11.Name = "CanAX1SplitContainer11"
        '
        'AX1TPDO2ListView
        '
        Me.AX1TPDO2ListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.AX1TPDO2ListView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AX1TPDO2ListView.View = System.Windows.Forms.View.Details
        Me.AX1TPDO2ListView.FullRowSelect = True
        Me.AX1TPDO2ListView.HideSelection = False
        Me.AX1TPDO2ListView.Name = "AX1TPDO2ListView"
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Index"
        Me.ColumnHeader1.Width = 70
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "SubIndex"
        Me.ColumnHeader2.Width = 70
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Size"
        Me.ColumnHeader3.Width = 70
        '
        'AX1TPDO2TableLayoutPanel2
        '
        Me.AX1TPDO2TableLayoutPanel2.Controls.Add(Me.TPDO2AX1ApplyButton, 0, 0)
        Me.AX1TPDO2TableLayoutPanel2.Controls.Add(Me.TPDO2AX1RemoveButton, 0, 1)
        Me.AX1TPDO2TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.AX1TPDO2TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.AX1TPDO2TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AX1TPDO2TableLayoutPanel2.ColumnCount = 1
        Me.AX1TPDO2TableLayoutPanel2.RowCount = 2
        Me.AX1TPDO2TableLayoutPanel2.Name = "AX1TPDO2TableLayoutPanel2"
        '
        'TPDO2AX1ApplyButton
        '
        Me.TPDO2AX1ApplyButton.Text = "Add"
        Me.TPDO2AX1ApplyButton.Size = New System.Drawing.Size(80, 26)
        Me.TPDO2AX1ApplyButton.Name = "TPDO2AX1ApplyButton"
        '
        'TPDO2AX1RemoveButton
        '
        Me.TPDO2AX1RemoveButton.Text = "Remove"
        Me.TPDO2AX1RemoveButton.Size = New System.Drawing.Size(80, 26)
        Me.TPDO2AX1RemoveButton.Name = "TPDO2AX1RemoveButton"
        '
        'CanOpenAX2TabPage
        '
        Me.CanOpenAX2TabPage.Controls.Add(Me.CanAX2SplitContainer1)
        Me.CanOpenAX2TabPage.Text = "Axis #2"
        Me.CanOpenAX2TabPage.Name = "CanOpenAX2TabPage"
        '
        'CanAX2SplitContainer1
        '
        Me.CanAX2SplitContainer1.Panel1.Controls.Add(Me.CanAX2SplitContainer12)
        Me.CanAX2SplitContainer1.Panel2.Controls.Add(Me.AX2TabControl)
        Me.CanAX2SplitContainer1.Size = New System.Drawing.Size(1200, 800)
        Me.CanAX2SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CanAX2SplitContainer1.SplitterDistance = 260
        Me.CanAX2SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.CanAX2SplitContainer1.Name = "CanAX2SplitContainer1"
        '
        'CanAX2SplitContainer12
        '
        Me.CanAX2SplitContainer12.Panel1.Controls.Add(Me.AX2InfoGroupBox)
        Me.CanAX2SplitContainer12.Panel2.Controls.Add(Me.COAX2_TableLayoutPanel)
        Me.CanAX2SplitContainer12.Size = New System.Drawing.Size(1200, 800)
        Me.CanAX2SplitContainer12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CanAX2SplitContainer12.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.CanAX2SplitContainer12.SplitterDistance = 150
        Me.CanAX2SplitContainer12.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.CanAX2SplitContainer12.Name = "CanAX2SplitContainer12"
        '
        'AX2InfoGroupBox
        '
        Me.AX2InfoGroupBox.Controls.Add(Me.InfoAX2TableLayoutPanel)
        Me.AX2InfoGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AX2InfoGroupBox.Text = "Info"
        Me.AX2InfoGroupBox.Name = "AX2InfoGroupBox"
        '
        'InfoAX2TableLayoutPanel
        '
        Me.InfoAX2TableLayoutPanel.Controls.Add(Me.MetroLabel6, 0, 0)
        Me.InfoAX2TableLayoutPanel.Controls.Add(Me.AX2CMMetroTextBox, 1, 0)
        Me.InfoAX2TableLayoutPanel.Controls.Add(Me.AX2NIDMetroTextBox, 1, 1)
        Me.InfoAX2TableLayoutPanel.Controls.Add(Me.AX2StatusMetroTextBox, 1, 2)
        Me.InfoAX2TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.InfoAX2TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.InfoAX2TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.InfoAX2TableLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InfoAX2TableLayoutPanel.ColumnCount = 2
        Me.InfoAX2TableLayoutPanel.RowCount = 3
        Me.InfoAX2TableLayoutPanel.Name = "InfoAX2TableLayoutPanel"
        '
        'MetroLabel6
        '
        Me.MetroLabel6.AutoSize = True
        Me.MetroLabel6.Text = "Control Mode"
        Me.MetroLabel6.Name = "MetroLabel6"
        '
        'AX2CMMetroTextBox
        '
        Me.AX2CMMetroTextBox.ReadOnly = True
        Me.AX2CMMetroTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AX2CMMetroTextBox.Name = "AX2CMMetroTextBox"
        '
        'AX2NIDMetroTextBox
        '
        Me.AX2NIDMetroTextBox.ReadOnly = True
        Me.AX2NIDMetroTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AX2NIDMetroTextBox.Name = "AX2NIDMetroTextBox"
        '
        'AX2StatusMetroTextBox
        '
        Me.AX2StatusMetroTextBox.ReadOnly = True
        Me.AX2StatusMetroTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AX2StatusMetroTextBox.Name = "AX2StatusMetroTextBox"
        '
        'COAX2_TableLayoutPanel
        '
        Me.COAX2_TableLayoutPanel.Controls.Add(Me.COAX2_ApplyButton, 0, 0)
        Me.COAX2_TableLayoutPanel.Controls.Add(Me.COAX2_ResetButton, 1, 0)
        Me.COAX2_TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.COAX2_TableLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.COAX2_TableLayoutPanel.ColumnCount = 2
        Me.COAX2_TableLayoutPanel.RowCount = 1
        Me.COAX2_TableLayoutPanel.Name = "COAX2_TableLayoutPanel"
        '
        'COAX2_ApplyButton
        '
        Me.COAX2_ApplyButton.Text = "Apply"
        Me.COAX2_ApplyButton.Size = New System.Drawing.Size(100, 30)
        Me.COAX2_ApplyButton.Name = "COAX2_ApplyButton"
        '
        'COAX2_ResetButton
        '
        Me.COAX2_ResetButton.Text = "Reset"
        Me.COAX2_ResetButton.Size = New System.Drawing.Size(100, 30)
        Me.COAX2_ResetButton.Name = "COAX2_ResetButton"
        '
        'AX2TabControl
        '
        Me.AX2TabControl.Controls.Add(Me.MetroTabPage3)
        Me.AX2TabControl.Controls.Add(Me.MetroTabPage4)
        Me.AX2TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AX2TabControl.Name = "AX2TabControl"
        '
        'MetroTabPage3
        '
        Me.MetroTabPage3.Controls.Add(Me.CanAX2SplitContainer2)
        Me.MetroTabPage3.Text = "RPDO"
        Me.MetroTabPage3.Name = "MetroTabPage3"
        '
        'CanAX2SplitContainer2
        '
        Me.CanAX2SplitContainer2.Panel1.Controls.Add(Me.GroupBox3)
        Me.CanAX2SplitContainer2.Panel2.Controls.Add(Me.GroupBox4)
        Me.CanAX2SplitContainer2.Size = New System.Drawing.Size(1200, 800)
        Me.CanAX2SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CanAX2SplitContainer2.SplitterDistance = 600
        Me.CanAX2SplitContainer2.Name = "CanAX2SplitContainer2"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CanAX2SplitContainer3)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox3.Text = "RPDO1"
        Me.GroupBox3.Name = "GroupBox3"
        '
        'CanAX2SplitContainer3
        '
        Me.CanAX2SplitContainer3.Panel1.Controls.Add(Me.AX2RPDO1TableLayoutPanel1)
        Me.CanAX2SplitContainer3.Panel2.Controls.Add(Me.CanAX2SplitContainer4)
        Me.CanAX2SplitContainer3.Size = New System.Drawing.Size(1200, 800)
        Me.CanAX2SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CanAX2SplitContainer3.SplitterDistance = 200
        Me.CanAX2SplitContainer3.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.CanAX2SplitContainer3.Name = "CanAX2SplitContainer3"
        '
        'AX2RPDO1TableLayoutPanel1
        '
        Me.AX2RPDO1TableLayoutPanel1.Controls.Add(Me.AX2RPDO1EnCheckBox, 1, 0)
        Me.AX2RPDO1TableLayoutPanel1.Controls.Add(Me.Label36, 0, 1)
        Me.AX2RPDO1TableLayoutPanel1.Controls.Add(Me.AX2RPDO1CobID, 1, 1)
        Me.AX2RPDO1TableLayoutPanel1.Controls.Add(Me.Label37, 0, 2)
        Me.AX2RPDO1TableLayoutPanel1.Controls.Add(Me.AX2RPDO1TType, 1, 2)
        Me.AX2RPDO1TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.AX2RPDO1TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.AX2RPDO1TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.AX2RPDO1TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AX2RPDO1TableLayoutPanel1.ColumnCount = 2
        Me.AX2RPDO1TableLayoutPanel1.RowCount = 3
        Me.AX2RPDO1TableLayoutPanel1.Name = "AX2RPDO1TableLayoutPanel1"
        '
        'AX2RPDO1EnCheckBox
        '
        Me.AX2RPDO1EnCheckBox.Properties.Caption = "Enabled"
        Me.AX2RPDO1EnCheckBox.Size = New System.Drawing.Size(120, 20)
        Me.AX2RPDO1EnCheckBox.Name = "AX2RPDO1EnCheckBox"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Text = "COB-ID"
        Me.Label36.Name = "Label36"
        '
        'AX2RPDO1CobID
        '
        Me.AX2RPDO1CobID.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.AX2RPDO1CobID.Size = New System.Drawing.Size(100, 22)
        Me.AX2RPDO1CobID.Hexadecimal = True
        Me.AX2RPDO1CobID.Name = "AX2RPDO1CobID"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Text = "Type"
        Me.Label37.Name = "Label37"
        '
        'AX2RPDO1TType
        '
        Me.AX2RPDO1TType.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.AX2RPDO1TType.Size = New System.Drawing.Size(100, 22)
        Me.AX2RPDO1TType.Name = "AX2RPDO1TType"
        '
        'CanAX2SplitContainer4
        '
        Me.CanAX2SplitContainer4.Panel1.Controls.Add(Me.AX2RPDO1ListView)
        Me.CanAX2SplitContainer4.Panel2.Controls.Add(Me.AX2RPDO1TableLayoutPanel2)
        Me.CanAX2SplitContainer4.Size = New System.Drawing.Size(1200, 800)
        Me.CanAX2SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CanAX2SplitContainer4.SplitterDistance = 150
        Me.CanAX2SplitContainer4.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.CanAX2SplitContainer4.Name = "CanAX2SplitContainer4"
        '
        'AX2RPDO1ListView
        '
        Me.AX2RPDO1ListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9})
        Me.AX2RPDO1ListView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AX2RPDO1ListView.View = System.Windows.Forms.View.Details
        Me.AX2RPDO1ListView.FullRowSelect = True
        Me.AX2RPDO1ListView.HideSelection = False
        Me.AX2RPDO1ListView.Name = "AX2RPDO1ListView"
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Index"
        Me.ColumnHeader7.Width = 70
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "SubIndex"
        Me.ColumnHeader8.Width = 70
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Size"
        Me.ColumnHeader9.Width = 70
        '
        'AX2RPDO1TableLayoutPanel2
        '
        Me.AX2RPDO1TableLayoutPanel2.Controls.Add(Me.RPDO1AX2ApplyButton, 0, 0)
        Me.AX2RPDO1TableLayoutPanel2.Controls.Add(Me.RPDO1AX2RemoveButton, 0, 1)
        Me.AX2RPDO1TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.AX2RPDO1TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.AX2RPDO1TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AX2RPDO1TableLayoutPanel2.ColumnCount = 1
        Me.AX2RPDO1TableLayoutPanel2.RowCount = 2
        Me.AX2RPDO1TableLayoutPanel2.Name = "AX2RPDO1TableLayoutPanel2"
        '
        'RPDO1AX2ApplyButton
        '
        Me.RPDO1AX2ApplyButton.Text = "Add"
        Me.RPDO1AX2ApplyButton.Size = New System.Drawing.Size(80, 26)
        Me.RPDO1AX2ApplyButton.Name = "RPDO1AX2ApplyButton"
        '
        'RPDO1AX2RemoveButton
        '
        Me.RPDO1AX2RemoveButton.Text = "Remove"
        Me.RPDO1AX2RemoveButton.Size = New System.Drawing.Size(80, 26)
        Me.RPDO1AX2RemoveButton.Name = "RPDO1AX2RemoveButton"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.CanAX2SplitContainer5)
        Me.GroupBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox4.Text = "RPDO2"
        Me.GroupBox4.Name = "GroupBox4"
        '
        'CanAX2SplitContainer5
        '
        Me.CanAX2SplitContainer5.Panel1.Controls.Add(Me.AX2RPDO2TableLayoutPanel1)
        Me.CanAX2SplitContainer5.Panel2.Controls.Add(Me.CanAX2SplitContainer6)
        Me.CanAX2SplitContainer5.Size = New System.Drawing.Size(1200, 800)
        Me.CanAX2SplitContainer5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CanAX2SplitContainer5.SplitterDistance = 200
        Me.CanAX2SplitContainer5.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.CanAX2SplitContainer5.Name = "CanAX2SplitContainer5"
        '
        'AX2RPDO2TableLayoutPanel1
        '
        Me.AX2RPDO2TableLayoutPanel1.Controls.Add(Me.AX2RPDO2EnCheckBox, 1, 0)
        Me.AX2RPDO2TableLayoutPanel1.Controls.Add(Me.Label38, 0, 1)
        Me.AX2RPDO2TableLayoutPanel1.Controls.Add(Me.AX2RPDO2CobID, 1, 1)
        Me.AX2RPDO2TableLayoutPanel1.Controls.Add(Me.Label39, 0, 2)
        Me.AX2RPDO2TableLayoutPanel1.Controls.Add(Me.AX2RPDO2TType, 1, 2)
        Me.AX2RPDO2TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.AX2RPDO2TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.AX2RPDO2TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.AX2RPDO2TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AX2RPDO2TableLayoutPanel1.ColumnCount = 2
        Me.AX2RPDO2TableLayoutPanel1.RowCount = 3
        Me.AX2RPDO2TableLayoutPanel1.Name = "AX2RPDO2TableLayoutPanel1"
        '
        'AX2RPDO2EnCheckBox
        '
        Me.AX2RPDO2EnCheckBox.Properties.Caption = "Enabled"
        Me.AX2RPDO2EnCheckBox.Size = New System.Drawing.Size(120, 20)
        Me.AX2RPDO2EnCheckBox.Name = "AX2RPDO2EnCheckBox"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Text = "COB-ID"
        Me.Label38.Name = "Label38"
        '
        'AX2RPDO2CobID
        '
        Me.AX2RPDO2CobID.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.AX2RPDO2CobID.Size = New System.Drawing.Size(100, 22)
        Me.AX2RPDO2CobID.Hexadecimal = True
        Me.AX2RPDO2CobID.Name = "AX2RPDO2CobID"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Text = "Type"
        Me.Label39.Name = "Label39"
        '
        'AX2RPDO2TType
        '
        Me.AX2RPDO2TType.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.AX2RPDO2TType.Size = New System.Drawing.Size(100, 22)
        Me.AX2RPDO2TType.Name = "AX2RPDO2TType"
        '
        'CanAX2SplitContainer6
        '
        Me.CanAX2SplitContainer6.Panel1.Controls.Add(Me.AX2RPDO2ListView)
        Me.CanAX2SplitContainer6.Panel2.Controls.Add(Me.AX2RPDO2TableLayoutPanel2)
        Me.CanAX2SplitContainer6.Size = New System.Drawing.Size(1200, 800)
        Me.CanAX2SplitContainer6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CanAX2SplitContainer6.SplitterDistance = 150
        Me.CanAX2SplitContainer6.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.CanAX2SplitContainer6.Name = "CanAX2SplitContainer6"
        '
        'AX2RPDO2ListView
        '
        Me.AX2RPDO2ListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12})
        Me.AX2RPDO2ListView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AX2RPDO2ListView.View = System.Windows.Forms.View.Details
        Me.AX2RPDO2ListView.FullRowSelect = True
        Me.AX2RPDO2ListView.HideSelection = False
        Me.AX2RPDO2ListView.Name = "AX2RPDO2ListView"
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Index"
        Me.ColumnHeader10.Width = 70
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "SubIndex"
        Me.ColumnHeader11.Width = 70
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "Size"
        Me.ColumnHeader12.Width = 70
        '
        'AX2RPDO2TableLayoutPanel2
        '
        Me.AX2RPDO2TableLayoutPanel2.Controls.Add(Me.RPDO2AX2ApplyButton, 0, 0)
        Me.AX2RPDO2TableLayoutPanel2.Controls.Add(Me.RPDO2AX2RemoveButton, 0, 1)
        Me.AX2RPDO2TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.AX2RPDO2TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.AX2RPDO2TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AX2RPDO2TableLayoutPanel2.ColumnCount = 1
        Me.AX2RPDO2TableLayoutPanel2.RowCount = 2
        Me.AX2RPDO2TableLayoutPanel2.Name = "AX2RPDO2TableLayoutPanel2"
        '
        'RPDO2AX2ApplyButton
        '
        Me.RPDO2AX2ApplyButton.Text = "Add"
        Me.RPDO2AX2ApplyButton.Size = New System.Drawing.Size(80, 26)
        Me.RPDO2AX2ApplyButton.Name = "RPDO2AX2ApplyButton"
        '
        'RPDO2AX2RemoveButton
        '
        Me.RPDO2AX2RemoveButton.Text = "Remove"
        Me.RPDO2AX2RemoveButton.Size = New System.Drawing.Size(80, 26)
        Me.RPDO2AX2RemoveButton.Name = "RPDO2AX2RemoveButton"
        '
        'MetroTabPage4
        '
        Me.MetroTabPage4.Controls.Add(Me.CanAX2SplitContainer7)
        Me.MetroTabPage4.Text = "TPDO"
        Me.MetroTabPage4.Name = "MetroTabPage4"
        '
        'CanAX2SplitContainer7
        '
        Me.CanAX2SplitContainer7.Panel1.Controls.Add(Me.GroupBox5)
        Me.CanAX2SplitContainer7.Panel2.Controls.Add(Me.GroupBox6)
        Me.CanAX2SplitContainer7.Size = New System.Drawing.Size(1200, 800)
        Me.CanAX2SplitContainer7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CanAX2SplitContainer7.SplitterDistance = 600
        Me.CanAX2SplitContainer7.Name = "CanAX2SplitContainer7"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.CanAX2SplitContainer8)
        Me.GroupBox5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox5.Text = "TPDO1"
        Me.GroupBox5.Name = "GroupBox5"
        '
        'CanAX2SplitContainer8
        '
        Me.CanAX2SplitContainer8.Panel1.Controls.Add(Me.AX2TPDO1TableLayoutPanel1)
        Me.CanAX2SplitContainer8.Panel2.Controls.Add(Me.CanAX2SplitContainer9)
        Me.CanAX2SplitContainer8.Size = New System.Drawing.Size(1200, 800)
        Me.CanAX2SplitContainer8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CanAX2SplitContainer8.SplitterDistance = 200
        Me.CanAX2SplitContainer8.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.CanAX2SplitContainer8.Name = "CanAX2SplitContainer8"
        '
        'AX2TPDO1TableLayoutPanel1
        '
        Me.AX2TPDO1TableLayoutPanel1.Controls.Add(Me.AX2TPDO1EnCheckBox, 1, 0)
        Me.AX2TPDO1TableLayoutPanel1.Controls.Add(Me.Label40, 0, 1)
        Me.AX2TPDO1TableLayoutPanel1.Controls.Add(Me.AX2TPDO1CobID, 1, 1)
        Me.AX2TPDO1TableLayoutPanel1.Controls.Add(Me.Label41, 0, 2)
        Me.AX2TPDO1TableLayoutPanel1.Controls.Add(Me.AX2TPDO1TType, 1, 2)
        Me.AX2TPDO1TableLayoutPanel1.Controls.Add(Me.Label42, 0, 3)
        Me.AX2TPDO1TableLayoutPanel1.Controls.Add(Me.AX2TPDO1ITime, 1, 3)
        Me.AX2TPDO1TableLayoutPanel1.Controls.Add(Me.Label43, 0, 4)
        Me.AX2TPDO1TableLayoutPanel1.Controls.Add(Me.AX2TPDO1ETimer, 1, 4)
        Me.AX2TPDO1TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.AX2TPDO1TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.AX2TPDO1TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.AX2TPDO1TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.AX2TPDO1TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.AX2TPDO1TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AX2TPDO1TableLayoutPanel1.ColumnCount = 2
        Me.AX2TPDO1TableLayoutPanel1.RowCount = 5
        Me.AX2TPDO1TableLayoutPanel1.Name = "AX2TPDO1TableLayoutPanel1"
        '
        'AX2TPDO1EnCheckBox
        '
        Me.AX2TPDO1EnCheckBox.Properties.Caption = "Enabled"
        Me.AX2TPDO1EnCheckBox.Size = New System.Drawing.Size(120, 20)
        Me.AX2TPDO1EnCheckBox.Name = "AX2TPDO1EnCheckBox"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Text = "COB-ID"
        Me.Label40.Name = "Label40"
        '
        'AX2TPDO1CobID
        '
        Me.AX2TPDO1CobID.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.AX2TPDO1CobID.Size = New System.Drawing.Size(100, 22)
        Me.AX2TPDO1CobID.Hexadecimal = True
        Me.AX2TPDO1CobID.Name = "AX2TPDO1CobID"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Text = "Type"
        Me.Label41.Name = "Label41"
        '
        'AX2TPDO1TType
        '
        Me.AX2TPDO1TType.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.AX2TPDO1TType.Size = New System.Drawing.Size(100, 22)
        Me.AX2TPDO1TType.Name = "AX2TPDO1TType"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Text = "Inhibit Time"
        Me.Label42.Name = "Label42"
        '
        'AX2TPDO1ITime
        '
        Me.AX2TPDO1ITime.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.AX2TPDO1ITime.Size = New System.Drawing.Size(100, 22)
        Me.AX2TPDO1ITime.Name = "AX2TPDO1ITime"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Text = "Event Timer"
        Me.Label43.Name = "Label43"
        '
        'AX2TPDO1ETimer
        '
        Me.AX2TPDO1ETimer.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.AX2TPDO1ETimer.Size = New System.Drawing.Size(100, 22)
        Me.AX2TPDO1ETimer.Name = "AX2TPDO1ETimer"
        '
        'CanAX2SplitContainer9
        '
        Me.CanAX2SplitContainer9.Panel1.Controls.Add(Me.AX2TPDO1ListView)
        Me.CanAX2SplitContainer9.Panel2.Controls.Add(Me.AX2TPDO1TableLayoutPanel2)
        Me.CanAX2SplitContainer9.Size = New System.Drawing.Size(1200, 800)
        Me.CanAX2SplitContainer9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CanAX2SplitContainer9.SplitterDistance = 150
        Me.CanAX2SplitContainer9.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.CanAX2SplitContainer9.Name = "CanAX2SplitContainer9"
        '
        'AX2TPDO1ListView
        '
        Me.AX2TPDO1ListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader15})
        Me.AX2TPDO1ListView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AX2TPDO1ListView.View = System.Windows.Forms.View.Details
        Me.AX2TPDO1ListView.FullRowSelect = True
        Me.AX2TPDO1ListView.HideSelection = False
        Me.AX2TPDO1ListView.Name = "AX2TPDO1ListView"
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "Index"
        Me.ColumnHeader13.Width = 70
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "SubIndex"
        Me.ColumnHeader14.Width = 70
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "Size"
        Me.ColumnHeader15.Width = 70
        '
        'AX2TPDO1TableLayoutPanel2
        '
        Me.AX2TPDO1TableLayoutPanel2.Controls.Add(Me.TPDO1AX2ApplyButton, 0, 0)
        Me.AX2TPDO1TableLayoutPanel2.Controls.Add(Me.TPDO1AX2RemoveButton, 0, 1)
        Me.AX2TPDO1TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.AX2TPDO1TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.AX2TPDO1TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AX2TPDO1TableLayoutPanel2.ColumnCount = 1
        Me.AX2TPDO1TableLayoutPanel2.RowCount = 2
        Me.AX2TPDO1TableLayoutPanel2.Name = "AX2TPDO1TableLayoutPanel2"
        '
        'TPDO1AX2ApplyButton
        '
        Me.TPDO1AX2ApplyButton.Text = "Add"
        Me.TPDO1AX2ApplyButton.Size = New System.Drawing.Size(80, 26)
        Me.TPDO1AX2ApplyButton.Name = "TPDO1AX2ApplyButton"
        '
        'TPDO1AX2RemoveButton
        '
        Me.TPDO1AX2RemoveButton.Text = "Remove"
        Me.TPDO1AX2RemoveButton.Size = New System.Drawing.Size(80, 26)
        Me.TPDO1AX2RemoveButton.Name = "TPDO1AX2RemoveButton"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.CanAX2SplitContainer10)
        Me.GroupBox6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox6.Text = "TPDO2"
        Me.GroupBox6.Name = "GroupBox6"
        '
        'CanAX2SplitContainer10
        '
        Me.CanAX2SplitContainer10.Panel1.Controls.Add(Me.AX2TPDO2TableLayoutPanel1)
        Me.CanAX2SplitContainer10.Panel2.Controls.Add(Me.CanAX2SplitContainer11)
        Me.CanAX2SplitContainer10.Size = New System.Drawing.Size(1200, 800)
        Me.CanAX2SplitContainer10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CanAX2SplitContainer10.SplitterDistance = 200
        Me.CanAX2SplitContainer10.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.CanAX2SplitContainer10.Name = "CanAX2SplitContainer10"
        '
        'AX2TPDO2TableLayoutPanel1
        '
        Me.AX2TPDO2TableLayoutPanel1.Controls.Add(Me.AX2TPDO2EnCheckBox, 1, 0)
        Me.AX2TPDO2TableLayoutPanel1.Controls.Add(Me.Label44, 0, 1)
        Me.AX2TPDO2TableLayoutPanel1.Controls.Add(Me.AX2TPDO2CobID, 1, 1)
        Me.AX2TPDO2TableLayoutPanel1.Controls.Add(Me.Label45, 0, 2)
        Me.AX2TPDO2TableLayoutPanel1.Controls.Add(Me.AX2TPDO2TType, 1, 2)
        Me.AX2TPDO2TableLayoutPanel1.Controls.Add(Me.Label46, 0, 3)
        Me.AX2TPDO2TableLayoutPanel1.Controls.Add(Me.AX2TPDO2ITime, 1, 3)
        Me.AX2TPDO2TableLayoutPanel1.Controls.Add(Me.Label47, 0, 4)
        Me.AX2TPDO2TableLayoutPanel1.Controls.Add(Me.AX2TPDO2ETimer, 1, 4)
        Me.AX2TPDO2TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.AX2TPDO2TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.AX2TPDO2TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.AX2TPDO2TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.AX2TPDO2TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.AX2TPDO2TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AX2TPDO2TableLayoutPanel1.ColumnCount = 2
        Me.AX2TPDO2TableLayoutPanel1.RowCount = 5
        Me.AX2TPDO2TableLayoutPanel1.Name = "AX2TPDO2TableLayoutPanel1"
        '
        'AX2TPDO2EnCheckBox
        '
        Me.AX2TPDO2EnCheckBox.Properties.Caption = "Enabled"
        Me.AX2TPDO2EnCheckBox.Size = New System.Drawing.Size(120, 20)
        Me.AX2TPDO2EnCheckBox.Name = "AX2TPDO2EnCheckBox"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Text = "COB-ID"
        Me.Label44.Name = "Label44"
        '
        'AX2TPDO2CobID
        '
        Me.AX2TPDO2CobID.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.AX2TPDO2CobID.Size = New System.Drawing.Size(100, 22)
        Me.AX2TPDO2CobID.Hexadecimal = True
        Me.AX2TPDO2CobID.Name = "AX2TPDO2CobID"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Text = "Type"
        Me.Label45.Name = "Label45"
        '
        'AX2TPDO2TType
        '
        Me.AX2TPDO2TType.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.AX2TPDO2TType.Size = New System.Drawing.Size(100, 22)
        Me.AX2TPDO2TType.Name = "AX2TPDO2TType"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Text = "Inhibit Time"
        Me.Label46.Name = "Label46"
        '
        'AX2TPDO2ITime
        '
        Me.AX2TPDO2ITime.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.AX2TPDO2ITime.Size = New System.Drawing.Size(100, 22)
        Me.AX2TPDO2ITime.Name = "AX2TPDO2ITime"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Text = "Event Timer"
        Me.Label47.Name = "Label47"
        '
        'AX2TPDO2ETimer
        '
        Me.AX2TPDO2ETimer.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.AX2TPDO2ETimer.Size = New System.Drawing.Size(100, 22)
        Me.AX2TPDO2ETimer.Name = "AX2TPDO2ETimer"
        '
        'CanAX2SplitContainer11
        '
        Me.CanAX2SplitContainer11.Panel1.Controls.Add(Me.AX2TPDO2ListView)
        Me.CanAX2SplitContainer11.Panel2.Controls.Add(Me.AX2TPDO2TableLayoutPanel2)
        Me.CanAX2SplitContainer11.Size = New System.Drawing.Size(1200, 800)
        Me.CanAX2SplitContainer11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CanAX2SplitContainer11.SplitterDistance = 150
        Me.CanAX2SplitContainer11.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.CanAX2SplitContainer11.Name = "CanAX2SplitContainer11"
        '
        'AX2TPDO2ListView
        '
        Me.AX2TPDO2ListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader16, Me.ColumnHeader17, Me.ColumnHeader18})
        Me.AX2TPDO2ListView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AX2TPDO2ListView.View = System.Windows.Forms.View.Details
        Me.AX2TPDO2ListView.FullRowSelect = True
        Me.AX2TPDO2ListView.HideSelection = False
        Me.AX2TPDO2ListView.Name = "AX2TPDO2ListView"
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "Index"
        Me.ColumnHeader16.Width = 70
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Text = "SubIndex"
        Me.ColumnHeader17.Width = 70
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "Size"
        Me.ColumnHeader18.Width = 70
        '
        'AX2TPDO2TableLayoutPanel2
        '
        Me.AX2TPDO2TableLayoutPanel2.Controls.Add(Me.TPDO2AX2ApplyButton, 0, 0)
        Me.AX2TPDO2TableLayoutPanel2.Controls.Add(Me.TPDO2AX2RemoveButton, 0, 1)
        Me.AX2TPDO2TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.AX2TPDO2TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.AX2TPDO2TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AX2TPDO2TableLayoutPanel2.ColumnCount = 1
        Me.AX2TPDO2TableLayoutPanel2.RowCount = 2
        Me.AX2TPDO2TableLayoutPanel2.Name = "AX2TPDO2TableLayoutPanel2"
        '
        'TPDO2AX2ApplyButton
        '
        Me.TPDO2AX2ApplyButton.Text = "Add"
        Me.TPDO2AX2ApplyButton.Size = New System.Drawing.Size(80, 26)
        Me.TPDO2AX2ApplyButton.Name = "TPDO2AX2ApplyButton"
        '
        'TPDO2AX2RemoveButton
        '
        Me.TPDO2AX2RemoveButton.Text = "Remove"
        Me.TPDO2AX2RemoveButton.Size = New System.Drawing.Size(80, 26)
        Me.TPDO2AX2RemoveButton.Name = "TPDO2AX2RemoveButton"
        '
        'PictureBox13
        '
        Me.PictureBox13.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PictureBox13.Size = New System.Drawing.Size(4, 4)
        Me.PictureBox13.Name = "PictureBox13"
        '
        'EtherCATTabPage
        '
        Me.EtherCATTabPage.Controls.Add(Me.EthercatTab)
        Me.EtherCATTabPage.Controls.Add(Me.PictureBox5)
        Me.EtherCATTabPage.Text = "EtherCAT"
        Me.EtherCATTabPage.Name = "EtherCATTabPage"
        '
        'EthercatTab
        '
        Me.EthercatTab.Controls.Add(Me.EthAX1TabPage)
        Me.EthercatTab.Controls.Add(Me.EthAX2TabPage)
        Me.EthercatTab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EthercatTab.Name = "EthercatTab"
        '
        'EthAX1TabPage
        '
        Me.EthAX1TabPage.Controls.Add(Me.SplitContainer2)
        Me.EthAX1TabPage.Text = "Axis #1"
        Me.EthAX1TabPage.Name = "EthAX1TabPage"
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.SplitContainer3)
        Me.SplitContainer2.Panel2.Controls.Add(Me.EthAX1TabControl)
        Me.SplitContainer2.Size = New System.Drawing.Size(1200, 800)
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.SplitterDistance = 260
        Me.SplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.GroupBox1)
        Me.SplitContainer3.Panel2.Controls.Add(Me.TableLayoutPanel2)
        Me.SplitContainer3.Size = New System.Drawing.Size(1200, 800)
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainer3.SplitterDistance = 150
        Me.SplitContainer3.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer3.Name = "SplitContainer3"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.EthInfoAX1TableLayoutPanel)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Text = "Info"
        Me.GroupBox1.Name = "GroupBox1"
        '
        'EthInfoAX1TableLayoutPanel
        '
        Me.EthInfoAX1TableLayoutPanel.Controls.Add(Me.EthAX1CMMetroTextBox, 1, 0)
        Me.EthInfoAX1TableLayoutPanel.Controls.Add(Me.EthAX1StatusMetroTextBox, 1, 1)
        Me.EthInfoAX1TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.EthInfoAX1TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.EthInfoAX1TableLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EthInfoAX1TableLayoutPanel.ColumnCount = 2
        Me.EthInfoAX1TableLayoutPanel.RowCount = 2
        Me.EthInfoAX1TableLayoutPanel.Name = "EthInfoAX1TableLayoutPanel"
        '
        'EthAX1CMMetroTextBox
        '
        Me.EthAX1CMMetroTextBox.ReadOnly = True
        Me.EthAX1CMMetroTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EthAX1CMMetroTextBox.Name = "EthAX1CMMetroTextBox"
        '
        'EthAX1StatusMetroTextBox
        '
        Me.EthAX1StatusMetroTextBox.ReadOnly = True
        Me.EthAX1StatusMetroTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EthAX1StatusMetroTextBox.Name = "EthAX1StatusMetroTextBox"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Controls.Add(Me.ECAX1_ApplyButton, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ECAX1_ResetButton, 1, 0)
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'ECAX1_ApplyButton
        '
        Me.ECAX1_ApplyButton.Text = "Apply"
        Me.ECAX1_ApplyButton.Size = New System.Drawing.Size(100, 30)
        Me.ECAX1_ApplyButton.Name = "ECAX1_ApplyButton"
        '
        'ECAX1_ResetButton
        '
        Me.ECAX1_ResetButton.Text = "Reset"
        Me.ECAX1_ResetButton.Size = New System.Drawing.Size(100, 30)
        Me.ECAX1_ResetButton.Name = "ECAX1_ResetButton"
        '
        'EthAX1TabControl
        '
        Me.EthAX1TabControl.Controls.Add(Me.MetroTabPage1)
        Me.EthAX1TabControl.Controls.Add(Me.MetroTabPage2)
        Me.EthAX1TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EthAX1TabControl.Name = "EthAX1TabControl"
        '
        'MetroTabPage1
        '
        Me.MetroTabPage1.Controls.Add(Me.SplitContainer4)
        Me.MetroTabPage1.Text = "RxPDO"
        Me.MetroTabPage1.Name = "MetroTabPage1"
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Panel1.Controls.Add(Me.GroupBox2)
        Me.SplitContainer4.Panel2.Controls.Add(Me.GroupBox7)
        Me.SplitContainer4.Size = New System.Drawing.Size(1200, 800)
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.SplitterDistance = 600
        Me.SplitContainer4.Name = "SplitContainer4"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.SplitContainer5)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Text = "RPDO1"
        Me.GroupBox2.Name = "GroupBox2"
        '
        'SplitContainer5
        '
        Me.SplitContainer5.Panel1.Controls.Add(Me.EthAX1RPDO1ListView)
        Me.SplitContainer5.Panel2.Controls.Add(Me.TableLayoutPanel3)
        Me.SplitContainer5.Size = New System.Drawing.Size(1200, 800)
        Me.SplitContainer5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer5.SplitterDistance = 300
        Me.SplitContainer5.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer5.Name = "SplitContainer5"
        '
        'EthAX1RPDO1ListView
        '
        Me.EthAX1RPDO1ListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader22, Me.ColumnHeader23, Me.ColumnHeader24})
        Me.EthAX1RPDO1ListView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EthAX1RPDO1ListView.View = System.Windows.Forms.View.Details
        Me.EthAX1RPDO1ListView.FullRowSelect = True
        Me.EthAX1RPDO1ListView.HideSelection = False
        Me.EthAX1RPDO1ListView.Name = "EthAX1RPDO1ListView"
        '
        'ColumnHeader22
        '
        Me.ColumnHeader22.Text = "Index"
        Me.ColumnHeader22.Width = 70
        '
        'ColumnHeader23
        '
        Me.ColumnHeader23.Text = "SubIndex"
        Me.ColumnHeader23.Width = 70
        '
        'ColumnHeader24
        '
        Me.ColumnHeader24.Text = "Size"
        Me.ColumnHeader24.Width = 70
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.Controls.Add(Me.EthRPDO1AX1ApplyButton, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.EthRPDO1AX1RemoveButton, 0, 1)
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.RowCount = 3
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        '
        'EthRPDO1AX1ApplyButton
        '
        Me.EthRPDO1AX1ApplyButton.Text = "Add"
        Me.EthRPDO1AX1ApplyButton.Size = New System.Drawing.Size(80, 26)
        Me.EthRPDO1AX1ApplyButton.Name = "EthRPDO1AX1ApplyButton"
        '
        'EthRPDO1AX1RemoveButton
        '
        Me.EthRPDO1AX1RemoveButton.Text = "Remove"
        Me.EthRPDO1AX1RemoveButton.Size = New System.Drawing.Size(80, 26)
        Me.EthRPDO1AX1RemoveButton.Name = "EthRPDO1AX1RemoveButton"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.SplitContainer6)
        Me.GroupBox7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox7.Text = "RPDO2"
        Me.GroupBox7.Name = "GroupBox7"
        '
        'SplitContainer6
        '
        Me.SplitContainer6.Panel1.Controls.Add(Me.EthAX1RPDO2ListView)
        Me.SplitContainer6.Panel2.Controls.Add(Me.TableLayoutPanel4)
        Me.SplitContainer6.Size = New System.Drawing.Size(1200, 800)
        Me.SplitContainer6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer6.SplitterDistance = 300
        Me.SplitContainer6.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer6.Name = "SplitContainer6"
        '
        'EthAX1RPDO2ListView
        '
        Me.EthAX1RPDO2ListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader25, Me.ColumnHeader26, Me.ColumnHeader27})
        Me.EthAX1RPDO2ListView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EthAX1RPDO2ListView.View = System.Windows.Forms.View.Details
        Me.EthAX1RPDO2ListView.FullRowSelect = True
        Me.EthAX1RPDO2ListView.HideSelection = False
        Me.EthAX1RPDO2ListView.Name = "EthAX1RPDO2ListView"
        '
        'ColumnHeader25
        '
        Me.ColumnHeader25.Text = "Index"
        Me.ColumnHeader25.Width = 70
        '
        'ColumnHeader26
        '
        Me.ColumnHeader26.Text = "SubIndex"
        Me.ColumnHeader26.Width = 70
        '
        'ColumnHeader27
        '
        Me.ColumnHeader27.Text = "Size"
        Me.ColumnHeader27.Width = 70
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.Controls.Add(Me.EthRPDO2AX1ApplyButton, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.EthRPDO2AX1RemoveButton, 0, 1)
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.RowCount = 3
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        '
        'EthRPDO2AX1ApplyButton
        '
        Me.EthRPDO2AX1ApplyButton.Text = "Add"
        Me.EthRPDO2AX1ApplyButton.Size = New System.Drawing.Size(80, 26)
        Me.EthRPDO2AX1ApplyButton.Name = "EthRPDO2AX1ApplyButton"
        '
        'EthRPDO2AX1RemoveButton
        '
        Me.EthRPDO2AX1RemoveButton.Text = "Remove"
        Me.EthRPDO2AX1RemoveButton.Size = New System.Drawing.Size(80, 26)
        Me.EthRPDO2AX1RemoveButton.Name = "EthRPDO2AX1RemoveButton"
        '
        'MetroTabPage2
        '
        Me.MetroTabPage2.Controls.Add(Me.SplitContainer9)
        Me.MetroTabPage2.Text = "TxPDO"
        Me.MetroTabPage2.Name = "MetroTabPage2"
        '
        'SplitContainer9
        '
        Me.SplitContainer9.Panel1.Controls.Add(Me.GroupBox8)
        Me.SplitContainer9.Panel2.Controls.Add(Me.GroupBox9)
        Me.SplitContainer9.Size = New System.Drawing.Size(1200, 800)
        Me.SplitContainer9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer9.SplitterDistance = 600
        Me.SplitContainer9.Name = "SplitContainer9"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.SplitContainer7)
        Me.GroupBox8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox8.Text = "TPDO1"
        Me.GroupBox8.Name = "GroupBox8"
        '
        'SplitContainer7
        '
        Me.SplitContainer7.Panel1.Controls.Add(Me.EthAX1TPDO1ListView)
        Me.SplitContainer7.Panel2.Controls.Add(Me.TableLayoutPanel5)
        Me.SplitContainer7.Size = New System.Drawing.Size(1200, 800)
        Me.SplitContainer7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer7.SplitterDistance = 300
        Me.SplitContainer7.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer7.Name = "SplitContainer7"
        '
        'EthAX1TPDO1ListView
        '
        Me.EthAX1TPDO1ListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader28, Me.ColumnHeader29, Me.ColumnHeader30})
        Me.EthAX1TPDO1ListView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EthAX1TPDO1ListView.View = System.Windows.Forms.View.Details
        Me.EthAX1TPDO1ListView.FullRowSelect = True
        Me.EthAX1TPDO1ListView.HideSelection = False
        Me.EthAX1TPDO1ListView.Name = "EthAX1TPDO1ListView"
        '
        'ColumnHeader28
        '
        Me.ColumnHeader28.Text = "Index"
        Me.ColumnHeader28.Width = 70
        '
        'ColumnHeader29
        '
        Me.ColumnHeader29.Text = "SubIndex"
        Me.ColumnHeader29.Width = 70
        '
        'ColumnHeader30
        '
        Me.ColumnHeader30.Text = "Size"
        Me.ColumnHeader30.Width = 70
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.Controls.Add(Me.EthTPDO1AX1ApplyButton, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.EthTPDO1AX1RemoveButton, 0, 1)
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.ColumnCount = 1
        Me.TableLayoutPanel5.RowCount = 3
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        '
        'EthTPDO1AX1ApplyButton
        '
        Me.EthTPDO1AX1ApplyButton.Text = "Add"
        Me.EthTPDO1AX1ApplyButton.Size = New System.Drawing.Size(80, 26)
        Me.EthTPDO1AX1ApplyButton.Name = "EthTPDO1AX1ApplyButton"
        '
        'EthTPDO1AX1RemoveButton
        '
        Me.EthTPDO1AX1RemoveButton.Text = "Remove"
        Me.EthTPDO1AX1RemoveButton.Size = New System.Drawing.Size(80, 26)
        Me.EthTPDO1AX1RemoveButton.Name = "EthTPDO1AX1RemoveButton"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.SplitContainer8)
        Me.GroupBox9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox9.Text = "TPDO2"
        Me.GroupBox9.Name = "GroupBox9"
        '
        'SplitContainer8
        '
        Me.SplitContainer8.Panel1.Controls.Add(Me.EthAX1TPDO2ListView)
        Me.SplitContainer8.Panel2.Controls.Add(Me.TableLayoutPanel6)
        Me.SplitContainer8.Size = New System.Drawing.Size(1200, 800)
        Me.SplitContainer8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer8.SplitterDistance = 300
        Me.SplitContainer8.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer8.Name = "SplitContainer8"
        '
        'EthAX1TPDO2ListView
        '
        Me.EthAX1TPDO2ListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader31, Me.ColumnHeader32, Me.ColumnHeader33})
        Me.EthAX1TPDO2ListView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EthAX1TPDO2ListView.View = System.Windows.Forms.View.Details
        Me.EthAX1TPDO2ListView.FullRowSelect = True
        Me.EthAX1TPDO2ListView.HideSelection = False
        Me.EthAX1TPDO2ListView.Name = "EthAX1TPDO2ListView"
        '
        'ColumnHeader31
        '
        Me.ColumnHeader31.Text = "Index"
        Me.ColumnHeader31.Width = 70
        '
        'ColumnHeader32
        '
        Me.ColumnHeader32.Text = "SubIndex"
        Me.ColumnHeader32.Width = 70
        '
        'ColumnHeader33
        '
        Me.ColumnHeader33.Text = "Size"
        Me.ColumnHeader33.Width = 70
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.Controls.Add(Me.EthTPDO2AX1ApplyButton, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.EthTPDO2AX1RemoveButton, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.PictureBox9, 0, 2)
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.ColumnCount = 1
        Me.TableLayoutPanel6.RowCount = 3
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        '
        'EthTPDO2AX1ApplyButton
        '
        Me.EthTPDO2AX1ApplyButton.Text = "Add"
        Me.EthTPDO2AX1ApplyButton.Size = New System.Drawing.Size(80, 26)
        Me.EthTPDO2AX1ApplyButton.Name = "EthTPDO2AX1ApplyButton"
        '
        'EthTPDO2AX1RemoveButton
        '
        Me.EthTPDO2AX1RemoveButton.Text = "Remove"
        Me.EthTPDO2AX1RemoveButton.Size = New System.Drawing.Size(80, 26)
        Me.EthTPDO2AX1RemoveButton.Name = "EthTPDO2AX1RemoveButton"
        '
        'PictureBox9
        '
        Me.PictureBox9.Size = New System.Drawing.Size(4, 4)
        Me.PictureBox9.Name = "PictureBox9"
        '
        'EthAX2TabPage
        '
        Me.EthAX2TabPage.Controls.Add(Me.SplitContainer10)
        Me.EthAX2TabPage.Text = "Axis #2"
        Me.EthAX2TabPage.Name = "EthAX2TabPage"
        '
        'SplitContainer10
        '
        Me.SplitContainer10.Panel1.Controls.Add(Me.SplitContainer11)
        Me.SplitContainer10.Panel2.Controls.Add(Me.EthAX2TabControl)
        Me.SplitContainer10.Size = New System.Drawing.Size(1200, 800)
        Me.SplitContainer10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer10.SplitterDistance = 260
        Me.SplitContainer10.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer10.Name = "SplitContainer10"
        '
        'SplitContainer11
        '
        Me.SplitContainer11.Panel1.Controls.Add(Me.GroupBox10)
        Me.SplitContainer11.Panel2.Controls.Add(Me.TableLayoutPanel8)
        Me.SplitContainer11.Size = New System.Drawing.Size(1200, 800)
        Me.SplitContainer11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer11.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainer11.SplitterDistance = 150
        Me.SplitContainer11.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer11.Name = "SplitContainer11"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.EthInfoAX2TableLayoutPanel)
        Me.GroupBox10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox10.Text = "Info"
        Me.GroupBox10.Name = "GroupBox10"
        '
        'EthInfoAX2TableLayoutPanel
        '
        Me.EthInfoAX2TableLayoutPanel.Controls.Add(Me.EthAX2CMMetroTextBox, 1, 0)
        Me.EthInfoAX2TableLayoutPanel.Controls.Add(Me.EthAX2StatusMetroTextBox, 1, 1)
        Me.EthInfoAX2TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.EthInfoAX2TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.EthInfoAX2TableLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EthInfoAX2TableLayoutPanel.ColumnCount = 2
        Me.EthInfoAX2TableLayoutPanel.RowCount = 2
        Me.EthInfoAX2TableLayoutPanel.Name = "EthInfoAX2TableLayoutPanel"
        '
        'EthAX2CMMetroTextBox
        '
        Me.EthAX2CMMetroTextBox.ReadOnly = True
        Me.EthAX2CMMetroTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EthAX2CMMetroTextBox.Name = "EthAX2CMMetroTextBox"
        '
        'EthAX2StatusMetroTextBox
        '
        Me.EthAX2StatusMetroTextBox.ReadOnly = True
        Me.EthAX2StatusMetroTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EthAX2StatusMetroTextBox.Name = "EthAX2StatusMetroTextBox"
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.Controls.Add(Me.ECAX2_ApplyButton, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.ECAX2_ResetButton, 1, 0)
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.ColumnCount = 2
        Me.TableLayoutPanel8.RowCount = 1
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        '
        'ECAX2_ApplyButton
        '
        Me.ECAX2_ApplyButton.Text = "Apply"
        Me.ECAX2_ApplyButton.Size = New System.Drawing.Size(100, 30)
        Me.ECAX2_ApplyButton.Name = "ECAX2_ApplyButton"
        '
        'ECAX2_ResetButton
        '
        Me.ECAX2_ResetButton.Text = "Reset"
        Me.ECAX2_ResetButton.Size = New System.Drawing.Size(100, 30)
        Me.ECAX2_ResetButton.Name = "ECAX2_ResetButton"
        '
        'EthAX2TabControl
        '
        Me.EthAX2TabControl.Controls.Add(Me.MetroTabPage5)
        Me.EthAX2TabControl.Controls.Add(Me.MetroTabPage6)
        Me.EthAX2TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EthAX2TabControl.Name = "EthAX2TabControl"
        '
        'MetroTabPage5
        '
        Me.MetroTabPage5.Controls.Add(Me.SplitContainer12)
        Me.MetroTabPage5.Text = "RxPDO"
        Me.MetroTabPage5.Name = "MetroTabPage5"
        '
        'SplitContainer12
        '
        Me.SplitContainer12.Panel1.Controls.Add(Me.GroupBox11)
        Me.SplitContainer12.Panel2.Controls.Add(Me.GroupBox12)
        Me.SplitContainer12.Size = New System.Drawing.Size(1200, 800)
        Me.SplitContainer12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer12.SplitterDistance = 600
        Me.SplitContainer12.Name = "SplitContainer12"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.SplitContainer13)
        Me.GroupBox11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox11.Text = "RPDO1"
        Me.GroupBox11.Name = "GroupBox11"
        '
        'SplitContainer13
        '
        Me.SplitContainer13.Panel1.Controls.Add(Me.EthAX2RPDO1ListView)
        Me.SplitContainer13.Panel2.Controls.Add(Me.TableLayoutPanel9)
        Me.SplitContainer13.Size = New System.Drawing.Size(1200, 800)
        Me.SplitContainer13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer13.SplitterDistance = 300
        Me.SplitContainer13.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer13.Name = "SplitContainer13"
        '
        'EthAX2RPDO1ListView
        '
        Me.EthAX2RPDO1ListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader34, Me.ColumnHeader35, Me.ColumnHeader36})
        Me.EthAX2RPDO1ListView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EthAX2RPDO1ListView.View = System.Windows.Forms.View.Details
        Me.EthAX2RPDO1ListView.FullRowSelect = True
        Me.EthAX2RPDO1ListView.HideSelection = False
        Me.EthAX2RPDO1ListView.Name = "EthAX2RPDO1ListView"
        '
        'ColumnHeader34
        '
        Me.ColumnHeader34.Text = "Index"
        Me.ColumnHeader34.Width = 70
        '
        'ColumnHeader35
        '
        Me.ColumnHeader35.Text = "SubIndex"
        Me.ColumnHeader35.Width = 70
        '
        'ColumnHeader36
        '
        Me.ColumnHeader36.Text = "Size"
        Me.ColumnHeader36.Width = 70
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.Controls.Add(Me.EthRPDO1AX2ApplyButton, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.EthRPDO1AX2RemoveButton, 0, 1)
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel9.ColumnCount = 1
        Me.TableLayoutPanel9.RowCount = 3
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        '
        'EthRPDO1AX2ApplyButton
        '
        Me.EthRPDO1AX2ApplyButton.Text = "Add"
        Me.EthRPDO1AX2ApplyButton.Size = New System.Drawing.Size(80, 26)
        Me.EthRPDO1AX2ApplyButton.Name = "EthRPDO1AX2ApplyButton"
        '
        'EthRPDO1AX2RemoveButton
        '
        Me.EthRPDO1AX2RemoveButton.Text = "Remove"
        Me.EthRPDO1AX2RemoveButton.Size = New System.Drawing.Size(80, 26)
        Me.EthRPDO1AX2RemoveButton.Name = "EthRPDO1AX2RemoveButton"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.SplitContainer14)
        Me.GroupBox12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox12.Text = "RPDO2"
        Me.GroupBox12.Name = "GroupBox12"
        '
        'SplitContainer14
        '
        Me.SplitContainer14.Panel1.Controls.Add(Me.EthAX2RPDO2ListView)
        Me.SplitContainer14.Panel2.Controls.Add(Me.TableLayoutPanel10)
        Me.SplitContainer14.Size = New System.Drawing.Size(1200, 800)
        Me.SplitContainer14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer14.SplitterDistance = 300
        Me.SplitContainer14.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer14.Name = "SplitContainer14"
        '
        'EthAX2RPDO2ListView
        '
        Me.EthAX2RPDO2ListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader37, Me.ColumnHeader38, Me.ColumnHeader39})
        Me.EthAX2RPDO2ListView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EthAX2RPDO2ListView.View = System.Windows.Forms.View.Details
        Me.EthAX2RPDO2ListView.FullRowSelect = True
        Me.EthAX2RPDO2ListView.HideSelection = False
        Me.EthAX2RPDO2ListView.Name = "EthAX2RPDO2ListView"
        '
        'ColumnHeader37
        '
        Me.ColumnHeader37.Text = "Index"
        Me.ColumnHeader37.Width = 70
        '
        'ColumnHeader38
        '
        Me.ColumnHeader38.Text = "SubIndex"
        Me.ColumnHeader38.Width = 70
        '
        'ColumnHeader39
        '
        Me.ColumnHeader39.Text = "Size"
        Me.ColumnHeader39.Width = 70
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.Controls.Add(Me.EthRPDO2AX2ApplyButton, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.EthRPDO2AX2RemoveButton, 0, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.PictureBox11, 0, 2)
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel10.ColumnCount = 1
        Me.TableLayoutPanel10.RowCount = 3
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        '
        'EthRPDO2AX2ApplyButton
        '
        Me.EthRPDO2AX2ApplyButton.Text = "Add"
        Me.EthRPDO2AX2ApplyButton.Size = New System.Drawing.Size(80, 26)
        Me.EthRPDO2AX2ApplyButton.Name = "EthRPDO2AX2ApplyButton"
        '
        'EthRPDO2AX2RemoveButton
        '
        Me.EthRPDO2AX2RemoveButton.Text = "Remove"
        Me.EthRPDO2AX2RemoveButton.Size = New System.Drawing.Size(80, 26)
        Me.EthRPDO2AX2RemoveButton.Name = "EthRPDO2AX2RemoveButton"
        '
        'PictureBox11
        '
        Me.PictureBox11.Size = New System.Drawing.Size(4, 4)
        Me.PictureBox11.Name = "PictureBox11"
        '
        'MetroTabPage6
        '
        Me.MetroTabPage6.Controls.Add(Me.SplitContainer15)
        Me.MetroTabPage6.Text = "TxPDO"
        Me.MetroTabPage6.Name = "MetroTabPage6"
        '
        'SplitContainer15
        '
        Me.SplitContainer15.Panel1.Controls.Add(Me.GroupBox13)
        Me.SplitContainer15.Panel2.Controls.Add(Me.GroupBox14)
        Me.SplitContainer15.Size = New System.Drawing.Size(1200, 800)
        Me.SplitContainer15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer15.SplitterDistance = 600
        Me.SplitContainer15.Name = "SplitContainer15"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.SplitContainer16)
        Me.GroupBox13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox13.Text = "TPDO1"
        Me.GroupBox13.Name = "GroupBox13"
        '
        'SplitContainer16
        '
        Me.SplitContainer16.Panel1.Controls.Add(Me.EthAX2TPDO1ListView)
        Me.SplitContainer16.Panel2.Controls.Add(Me.TableLayoutPanel11)
        Me.SplitContainer16.Size = New System.Drawing.Size(1200, 800)
        Me.SplitContainer16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer16.SplitterDistance = 300
        Me.SplitContainer16.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer16.Name = "SplitContainer16"
        '
        'EthAX2TPDO1ListView
        '
        Me.EthAX2TPDO1ListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader40, Me.ColumnHeader41, Me.ColumnHeader42})
        Me.EthAX2TPDO1ListView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EthAX2TPDO1ListView.View = System.Windows.Forms.View.Details
        Me.EthAX2TPDO1ListView.FullRowSelect = True
        Me.EthAX2TPDO1ListView.HideSelection = False
        Me.EthAX2TPDO1ListView.Name = "EthAX2TPDO1ListView"
        '
        'ColumnHeader40
        '
        Me.ColumnHeader40.Text = "Index"
        Me.ColumnHeader40.Width = 70
        '
        'ColumnHeader41
        '
        Me.ColumnHeader41.Text = "SubIndex"
        Me.ColumnHeader41.Width = 70
        '
        'ColumnHeader42
        '
        Me.ColumnHeader42.Text = "Size"
        Me.ColumnHeader42.Width = 70
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.Controls.Add(Me.EthTPDO1AX2ApplyButton, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.EthTPDO1AX2RemoveButton, 0, 1)
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel11.ColumnCount = 1
        Me.TableLayoutPanel11.RowCount = 3
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        '
        'EthTPDO1AX2ApplyButton
        '
        Me.EthTPDO1AX2ApplyButton.Text = "Add"
        Me.EthTPDO1AX2ApplyButton.Size = New System.Drawing.Size(80, 26)
        Me.EthTPDO1AX2ApplyButton.Name = "EthTPDO1AX2ApplyButton"
        '
        'EthTPDO1AX2RemoveButton
        '
        Me.EthTPDO1AX2RemoveButton.Text = "Remove"
        Me.EthTPDO1AX2RemoveButton.Size = New System.Drawing.Size(80, 26)
        Me.EthTPDO1AX2RemoveButton.Name = "EthTPDO1AX2RemoveButton"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.SplitContainer17)
        Me.GroupBox14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox14.Text = "TPDO2"
        Me.GroupBox14.Name = "GroupBox14"
        '
        'SplitContainer17
        '
        Me.SplitContainer17.Panel1.Controls.Add(Me.EthAX2TPDO2ListView)
        Me.SplitContainer17.Panel2.Controls.Add(Me.TableLayoutPanel12)
        Me.SplitContainer17.Size = New System.Drawing.Size(1200, 800)
        Me.SplitContainer17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer17.SplitterDistance = 300
        Me.SplitContainer17.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer17.Name = "SplitContainer17"
        '
        'EthAX2TPDO2ListView
        '
        Me.EthAX2TPDO2ListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader43, Me.ColumnHeader44, Me.ColumnHeader45})
        Me.EthAX2TPDO2ListView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EthAX2TPDO2ListView.View = System.Windows.Forms.View.Details
        Me.EthAX2TPDO2ListView.FullRowSelect = True
        Me.EthAX2TPDO2ListView.HideSelection = False
        Me.EthAX2TPDO2ListView.Name = "EthAX2TPDO2ListView"
        '
        'ColumnHeader43
        '
        Me.ColumnHeader43.Text = "Index"
        Me.ColumnHeader43.Width = 70
        '
        'ColumnHeader44
        '
        Me.ColumnHeader44.Text = "SubIndex"
        Me.ColumnHeader44.Width = 70
        '
        'ColumnHeader45
        '
        Me.ColumnHeader45.Text = "Size"
        Me.ColumnHeader45.Width = 70
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.Controls.Add(Me.EthTPDO2AX2ApplyButton, 0, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.EthTPDO2AX2RemoveButton, 0, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.PictureBox12, 0, 2)
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel12.ColumnCount = 1
        Me.TableLayoutPanel12.RowCount = 3
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        '
        'EthTPDO2AX2ApplyButton
        '
        Me.EthTPDO2AX2ApplyButton.Text = "Add"
        Me.EthTPDO2AX2ApplyButton.Size = New System.Drawing.Size(80, 26)
        Me.EthTPDO2AX2ApplyButton.Name = "EthTPDO2AX2ApplyButton"
        '
        'EthTPDO2AX2RemoveButton
        '
        Me.EthTPDO2AX2RemoveButton.Text = "Remove"
        Me.EthTPDO2AX2RemoveButton.Size = New System.Drawing.Size(80, 26)
        Me.EthTPDO2AX2RemoveButton.Name = "EthTPDO2AX2RemoveButton"
        '
        'PictureBox12
        '
        Me.PictureBox12.Size = New System.Drawing.Size(4, 4)
        Me.PictureBox12.Name = "PictureBox12"
        '
        'PictureBox5
        '
        Me.PictureBox5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PictureBox5.Size = New System.Drawing.Size(4, 4)
        Me.PictureBox5.Name = "PictureBox5"
        '
        'ProfinetTabPage
        '
        Me.ProfinetTabPage.Controls.Add(Me.ProfiSplitContainer18)
        Me.ProfinetTabPage.Text = "Profinet"
        Me.ProfinetTabPage.Name = "ProfinetTabPage"
        '
        'ProfiSplitContainer18
        '
        Me.ProfiSplitContainer18.Panel1.Controls.Add(Me.PictureBox4)
        Me.ProfiSplitContainer18.Panel2.Controls.Add(Me.ECStatusGroupBox)
        Me.ProfiSplitContainer18.Size = New System.Drawing.Size(1200, 800)
        Me.ProfiSplitContainer18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProfiSplitContainer18.SplitterDistance = 120
        Me.ProfiSplitContainer18.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.ProfiSplitContainer18.Name = "ProfiSplitContainer18"
        '
        'PictureBox4
        '
        Me.PictureBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.Name = "PictureBox4"
        '
        'ECStatusGroupBox
        '
        Me.ECStatusGroupBox.Controls.Add(Me.TableLayoutPanel1)
        Me.ECStatusGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ECStatusGroupBox.Text = "Profinet Status"
        Me.ECStatusGroupBox.Name = "ECStatusGroupBox"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Controls.Add(Me.ProfiLed0, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ProfiLed1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.ProfiLed2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.ProfiLed4, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 1, 3)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'ProfiLed0
        '
        Me.ProfiLed0.Size = New System.Drawing.Size(24, 24)
        Me.ProfiLed0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ProfiLed0.Image = Global.TelneLio.My.Resources.Resources.Led_Black
        Me.ProfiLed0.Name = "ProfiLed0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Text = "State 0"
        Me.Label5.Name = "Label5"
        '
        'ProfiLed1
        '
        Me.ProfiLed1.Size = New System.Drawing.Size(24, 24)
        Me.ProfiLed1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ProfiLed1.Image = Global.TelneLio.My.Resources.Resources.Led_Black
        Me.ProfiLed1.Name = "ProfiLed1"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Text = "State 1"
        Me.Label6.Name = "Label6"
        '
        'ProfiLed2
        '
        Me.ProfiLed2.Size = New System.Drawing.Size(24, 24)
        Me.ProfiLed2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ProfiLed2.Image = Global.TelneLio.My.Resources.Resources.Led_Black
        Me.ProfiLed2.Name = "ProfiLed2"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Text = "State 2"
        Me.Label7.Name = "Label7"
        '
        'ProfiLed4
        '
        Me.ProfiLed4.Size = New System.Drawing.Size(24, 24)
        Me.ProfiLed4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ProfiLed4.Image = Global.TelneLio.My.Resources.Resources.Led_Black
        Me.ProfiLed4.Name = "ProfiLed4"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Text = "State 4"
        Me.Label9.Name = "Label9"
        '
        'EthernetIPTabPage
        '
        Me.EthernetIPTabPage.Controls.Add(Me.ProfinetSplitContainer)
        Me.EthernetIPTabPage.Text = "EtherNet/IP"
        Me.EthernetIPTabPage.Name = "EthernetIPTabPage"
        '
        'ProfinetSplitContainer
        '
        Me.ProfinetSplitContainer.Panel1.Controls.Add(Me.PictureBox14)
        Me.ProfinetSplitContainer.Panel2.Controls.Add(Me.EIPStatusGroupBox)
        Me.ProfinetSplitContainer.Size = New System.Drawing.Size(1200, 800)
        Me.ProfinetSplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProfinetSplitContainer.SplitterDistance = 120
        Me.ProfinetSplitContainer.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.ProfinetSplitContainer.Name = "ProfinetSplitContainer"
        '
        'PictureBox14
        '
        Me.PictureBox14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox14.Name = "PictureBox14"
        '
        'EIPStatusGroupBox
        '
        Me.EIPStatusGroupBox.Controls.Add(Me.TableLayoutPanel15)
        Me.EIPStatusGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EIPStatusGroupBox.Text = "EtherNet/IP Status"
        Me.EIPStatusGroupBox.Name = "EIPStatusGroupBox"
        '
        'TableLayoutPanel15
        '
        Me.TableLayoutPanel15.Controls.Add(Me.EthLed0, 0, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.Label8, 1, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.EthLed1, 0, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.Label10, 1, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.EthLed2, 0, 2)
        Me.TableLayoutPanel15.Controls.Add(Me.Label11, 1, 2)
        Me.TableLayoutPanel15.Controls.Add(Me.EthLed3, 0, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.Label12, 1, 3)
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel15.ColumnCount = 2
        Me.TableLayoutPanel15.RowCount = 4
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        '
        'EthLed0
        '
        Me.EthLed0.Size = New System.Drawing.Size(24, 24)
        Me.EthLed0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.EthLed0.Image = Global.TelneLio.My.Resources.Resources.Led_Black
        Me.EthLed0.Name = "EthLed0"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Text = "State 3"
        Me.Label8.Name = "Label8"
        '
        'EthLed1
        '
        Me.EthLed1.Size = New System.Drawing.Size(24, 24)
        Me.EthLed1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.EthLed1.Image = Global.TelneLio.My.Resources.Resources.Led_Black
        Me.EthLed1.Name = "EthLed1"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Text = "State 0"
        Me.Label10.Name = "Label10"
        '
        'EthLed2
        '
        Me.EthLed2.Size = New System.Drawing.Size(24, 24)
        Me.EthLed2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.EthLed2.Image = Global.TelneLio.My.Resources.Resources.Led_Black
        Me.EthLed2.Name = "EthLed2"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Text = "State 1-2"
        Me.Label11.Name = "Label11"
        '
        'EthLed3
        '
        Me.EthLed3.Size = New System.Drawing.Size(24, 24)
        Me.EthLed3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.EthLed3.Image = Global.TelneLio.My.Resources.Resources.Led_Black
        Me.EthLed3.Name = "EthLed3"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Text = "State 4"
        Me.Label12.Name = "Label12"
        '
        'ConnectionPanel
        '
        Me.ConnectionPanel.Controls.Add(Me.TableLayoutPanel17)
        Me.ConnectionPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.ConnectionPanel.Size = New System.Drawing.Size(1200, 104)
        Me.ConnectionPanel.Name = "ConnectionPanel"
        '
        'TableLayoutPanel17
        '
        Me.TableLayoutPanel17.Controls.Add(Me.ConnectButton, 0, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.DisconnectButton, 1, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.SettingsButton, 2, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.SaveButton, 3, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.UpgradeButton, 4, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.PasswordButton, 5, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.StopAxisButton, 6, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.SplitterPictureBox, 7, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.okPictureBox, 8, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.TableLayoutPanel20, 9, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.AX1Panel, 0, 1)
        Me.TableLayoutPanel17.Controls.Add(Me.AX2Panel, 3, 1)
        Me.TableLayoutPanel17.Controls.Add(Me.STOAlertPanel, 6, 1)
        Me.TableLayoutPanel17.Controls.Add(Me.TableLayoutPanelCANStatus, 9, 1)
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel17.ColumnCount = 12
        Me.TableLayoutPanel17.RowCount = 2
        Me.TableLayoutPanel17.SetColumnSpan(Me.AX1Panel, 3)
        Me.TableLayoutPanel17.SetColumnSpan(Me.AX2Panel, 3)
        Me.TableLayoutPanel17.SetColumnSpan(Me.STOAlertPanel, 3)
        Me.TableLayoutPanel17.SetColumnSpan(Me.TableLayoutPanelCANStatus, 3)
        Me.TableLayoutPanel17.Name = "TableLayoutPanel17"
        '
        'ConnectButton
        '
        Me.ConnectButton.Size = New System.Drawing.Size(80, 40)
        Me.ConnectButton.Text = "Connect"
        Me.ConnectButton.UseVisualStyleBackColor = True
        Me.ConnectButton.Name = "ConnectButton"
        '
        'DisconnectButton
        '
        Me.DisconnectButton.Size = New System.Drawing.Size(80, 40)
        Me.DisconnectButton.Text = "Disconnect"
        Me.DisconnectButton.UseVisualStyleBackColor = True
        Me.DisconnectButton.Name = "DisconnectButton"
        '
        'SettingsButton
        '
        Me.SettingsButton.Size = New System.Drawing.Size(80, 40)
        Me.SettingsButton.Text = "Settings"
        Me.SettingsButton.UseVisualStyleBackColor = True
        Me.SettingsButton.Name = "SettingsButton"
        '
        'SaveButton
        '
        Me.SaveButton.Size = New System.Drawing.Size(80, 40)
        Me.SaveButton.Text = "Save"
        Me.SaveButton.UseVisualStyleBackColor = True
        Me.SaveButton.Name = "SaveButton"
        '
        'UpgradeButton
        '
        Me.UpgradeButton.Size = New System.Drawing.Size(80, 40)
        Me.UpgradeButton.Text = "Upgrade"
        Me.UpgradeButton.UseVisualStyleBackColor = True
        Me.UpgradeButton.Name = "UpgradeButton"
        '
        'PasswordButton
        '
        Me.PasswordButton.Size = New System.Drawing.Size(80, 40)
        Me.PasswordButton.Text = "Login"
        Me.PasswordButton.UseVisualStyleBackColor = True
        Me.PasswordButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PasswordButton.Name = "PasswordButton"
        '
        'StopAxisButton
        '
        Me.StopAxisButton.Size = New System.Drawing.Size(80, 40)
        Me.StopAxisButton.Text = "Stop Axes"
        Me.StopAxisButton.UseVisualStyleBackColor = True
        Me.StopAxisButton.Visible = False
        Me.StopAxisButton.Name = "StopAxisButton"
        '
        'SplitterPictureBox
        '
        Me.SplitterPictureBox.Visible = False
        Me.SplitterPictureBox.Size = New System.Drawing.Size(4, 40)
        Me.SplitterPictureBox.Name = "SplitterPictureBox"
        '
        'okPictureBox
        '
        Me.okPictureBox.Visible = False
        Me.okPictureBox.Size = New System.Drawing.Size(40, 40)
        Me.okPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.okPictureBox.Image = Global.TelneLio.My.Resources.Resources.icons8_approvato_sblocco_96
        Me.okPictureBox.Name = "okPictureBox"
        '
        'TableLayoutPanel20
        '
        Me.TableLayoutPanel20.Controls.Add(Me.ConnStatusLabel, 0, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.MetroLabel8, 0, 1)
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel20.ColumnCount = 1
        Me.TableLayoutPanel20.RowCount = 2
        Me.TableLayoutPanel20.Size = New System.Drawing.Size(220, 46)
        Me.TableLayoutPanel20.Name = "TableLayoutPanel20"
        '
        'ConnStatusLabel
        '
        Me.ConnStatusLabel.AutoSize = True
        Me.ConnStatusLabel.Text = "Not connected"
        Me.ConnStatusLabel.Name = "ConnStatusLabel"
        '
        'MetroLabel8
        '
        Me.MetroLabel8.AutoSize = True
        Me.MetroLabel8.Text = ""
        Me.MetroLabel8.Name = "MetroLabel8"
        '
        'AX1Panel
        '
        Me.AX1Panel.Controls.Add(Me.PictureBox10)
        Me.AX1Panel.Controls.Add(Me.MetroLabel4)
        Me.AX1Panel.Controls.Add(Me.Ax1StatusPictureBox)
        Me.AX1Panel.Controls.Add(Me.Axis1StatusLabel)
        Me.AX1Panel.Size = New System.Drawing.Size(270, 46)
        Me.AX1Panel.Visible = False
        Me.AX1Panel.Name = "AX1Panel"
        '
        'PictureBox10
        '
        Me.PictureBox10.Location = New System.Drawing.Point(0, 3)
        Me.PictureBox10.Size = New System.Drawing.Size(4, 40)
        Me.PictureBox10.Name = "PictureBox10"
        '
        'MetroLabel4
        '
        Me.MetroLabel4.Location = New System.Drawing.Point(8, 3)
        Me.MetroLabel4.AutoSize = True
        Me.MetroLabel4.Text = "Axis #1"
        Me.MetroLabel4.Name = "MetroLabel4"
        '
        'Ax1StatusPictureBox
        '
        Me.Ax1StatusPictureBox.Location = New System.Drawing.Point(68, 3)
        Me.Ax1StatusPictureBox.Size = New System.Drawing.Size(36, 36)
        Me.Ax1StatusPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Ax1StatusPictureBox.Name = "Ax1StatusPictureBox"
        '
        'Axis1StatusLabel
        '
        Me.Axis1StatusLabel.Location = New System.Drawing.Point(108, 3)
        Me.Axis1StatusLabel.AutoSize = True
        Me.Axis1StatusLabel.Text = ""
        Me.Axis1StatusLabel.Name = "Axis1StatusLabel"
        '
        'AX2Panel
        '
        Me.AX2Panel.Controls.Add(Me.PictureBox6)
        Me.AX2Panel.Controls.Add(Me.Axis2Label)
        Me.AX2Panel.Controls.Add(Me.Ax2StatusPictureBox)
        Me.AX2Panel.Controls.Add(Me.Axis2StatusLabel)
        Me.AX2Panel.Size = New System.Drawing.Size(270, 46)
        Me.AX2Panel.Visible = False
        Me.AX2Panel.Name = "AX2Panel"
        '
        'PictureBox6
        '
        Me.PictureBox6.Location = New System.Drawing.Point(0, 3)
        Me.PictureBox6.Size = New System.Drawing.Size(4, 40)
        Me.PictureBox6.Name = "PictureBox6"
        '
        'Axis2Label
        '
        Me.Axis2Label.Location = New System.Drawing.Point(8, 3)
        Me.Axis2Label.AutoSize = True
        Me.Axis2Label.Text = "Axis #2"
        Me.Axis2Label.Name = "Axis2Label"
        '
        'Ax2StatusPictureBox
        '
        Me.Ax2StatusPictureBox.Location = New System.Drawing.Point(68, 3)
        Me.Ax2StatusPictureBox.Size = New System.Drawing.Size(36, 36)
        Me.Ax2StatusPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Ax2StatusPictureBox.Name = "Ax2StatusPictureBox"
        '
        'Axis2StatusLabel
        '
        Me.Axis2StatusLabel.Location = New System.Drawing.Point(108, 3)
        Me.Axis2StatusLabel.AutoSize = True
        Me.Axis2StatusLabel.Text = ""
        Me.Axis2StatusLabel.Name = "Axis2StatusLabel"
        '
        'STOAlertPanel
        '
        Me.STOAlertPanel.Controls.Add(Me.STOAlertBOX, 0, 0)
        Me.STOAlertPanel.Controls.Add(Me.STOAlertLabel, 1, 0)
        Me.STOAlertPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.STOAlertPanel.ColumnCount = 2
        Me.STOAlertPanel.RowCount = 1
        Me.STOAlertPanel.Size = New System.Drawing.Size(150, 46)
        Me.STOAlertPanel.Visible = False
        Me.STOAlertPanel.Name = "STOAlertPanel"
        '
        'STOAlertBOX
        '
        Me.STOAlertBOX.Size = New System.Drawing.Size(36, 36)
        Me.STOAlertBOX.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.STOAlertBOX.Image = Global.TelneLio.My.Resources.Resources.icons8_errore_96
        Me.STOAlertBOX.Name = "STOAlertBOX"
        '
        'STOAlertLabel
        '
        Me.STOAlertLabel.AutoSize = True
        Me.STOAlertLabel.ForeColor = System.Drawing.Color.Firebrick
        Me.STOAlertLabel.Text = "STO Active"
        Me.STOAlertLabel.Name = "STOAlertLabel"
        '
        'TableLayoutPanelCANStatus
        '
        Me.TableLayoutPanelCANStatus.Controls.Add(Me.MetroLabel7, 0, 0)
        Me.TableLayoutPanelCANStatus.Controls.Add(Me.InitModePictureBox, 0, 1)
        Me.TableLayoutPanelCANStatus.Controls.Add(Me.MetroLabel9, 1, 0)
        Me.TableLayoutPanelCANStatus.Controls.Add(Me.TxPendingPictureBox, 1, 1)
        Me.TableLayoutPanelCANStatus.Controls.Add(Me.MetroLabel22, 2, 0)
        Me.TableLayoutPanelCANStatus.Controls.Add(Me.DataOverrPictureBox, 2, 1)
        Me.TableLayoutPanelCANStatus.Controls.Add(Me.MetroLabel23, 3, 0)
        Me.TableLayoutPanelCANStatus.Controls.Add(Me.WarningLevelPictureBox, 3, 1)
        Me.TableLayoutPanelCANStatus.Controls.Add(Me.MetroLabel24, 4, 0)
        Me.TableLayoutPanelCANStatus.Controls.Add(Me.BusOFFPictureBox, 4, 1)
        Me.TableLayoutPanelCANStatus.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanelCANStatus.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanelCANStatus.ColumnCount = 5
        Me.TableLayoutPanelCANStatus.RowCount = 2
        Me.TableLayoutPanelCANStatus.Size = New System.Drawing.Size(300, 46)
        Me.TableLayoutPanelCANStatus.Name = "TableLayoutPanelCANStatus"
        '
        'MetroLabel7
        '
        Me.MetroLabel7.AutoSize = True
        Me.MetroLabel7.Text = "Init"
        Me.MetroLabel7.Name = "MetroLabel7"
        '
        'InitModePictureBox
        '
        Me.InitModePictureBox.Size = New System.Drawing.Size(16, 16)
        Me.InitModePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.InitModePictureBox.Image = Global.TelneLio.My.Resources.Resources.quadrato_nero
        Me.InitModePictureBox.Name = "InitModePictureBox"
        '
        'MetroLabel9
        '
        Me.MetroLabel9.AutoSize = True
        Me.MetroLabel9.Text = "Tx Pend."
        Me.MetroLabel9.Name = "MetroLabel9"
        '
        'TxPendingPictureBox
        '
        Me.TxPendingPictureBox.Size = New System.Drawing.Size(16, 16)
        Me.TxPendingPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.TxPendingPictureBox.Image = Global.TelneLio.My.Resources.Resources.quadrato_nero
        Me.TxPendingPictureBox.Name = "TxPendingPictureBox"
        '
        'MetroLabel22
        '
        Me.MetroLabel22.AutoSize = True
        Me.MetroLabel22.Text = "Overrun"
        Me.MetroLabel22.Name = "MetroLabel22"
        '
        'DataOverrPictureBox
        '
        Me.DataOverrPictureBox.Size = New System.Drawing.Size(16, 16)
        Me.DataOverrPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.DataOverrPictureBox.Image = Global.TelneLio.My.Resources.Resources.quadrato_nero
        Me.DataOverrPictureBox.Name = "DataOverrPictureBox"
        '
        'MetroLabel23
        '
        Me.MetroLabel23.AutoSize = True
        Me.MetroLabel23.Text = "Warning"
        Me.MetroLabel23.Name = "MetroLabel23"
        '
        'WarningLevelPictureBox
        '
        Me.WarningLevelPictureBox.Size = New System.Drawing.Size(16, 16)
        Me.WarningLevelPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.WarningLevelPictureBox.Image = Global.TelneLio.My.Resources.Resources.quadrato_nero
        Me.WarningLevelPictureBox.Name = "WarningLevelPictureBox"
        '
        'MetroLabel24
        '
        Me.MetroLabel24.AutoSize = True
        Me.MetroLabel24.Text = "Bus Off"
        Me.MetroLabel24.Name = "MetroLabel24"
        '
        'BusOFFPictureBox
        '
        Me.BusOFFPictureBox.Size = New System.Drawing.Size(16, 16)
        Me.BusOFFPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BusOFFPictureBox.Image = Global.TelneLio.My.Resources.Resources.quadrato_nero
        Me.BusOFFPictureBox.Name = "BusOFFPictureBox"
        '
        'MainMenuStrip1
        '
        Me.MainMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.DeviceToolStripMenuItem, Me.ParametersToolStripMenuItem, Me.ToolStripMenuItem, Me.WindowsToolStripMenuItem, Me.AboutStripMenuItem})
        Me.MainMenuStrip1.Dock = System.Windows.Forms.DockStyle.Top
        Me.MainMenuStrip1.Name = "MainMenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConnectToolStripMenuItem, Me.DisconnectToolStripMenuItem, Me.ToolStripSeparator1, Me.LoginToolStripMenuItem})
        Me.FileToolStripMenuItem.Text = "File"
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        '
        'ConnectToolStripMenuItem
        '
        Me.ConnectToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+C"
        Me.ConnectToolStripMenuItem.Text = "Connect"
        Me.ConnectToolStripMenuItem.Name = "ConnectToolStripMenuItem"
        '
        'DisconnectToolStripMenuItem
        '
        Me.DisconnectToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+D"
        Me.DisconnectToolStripMenuItem.Text = "Disconnect"
        Me.DisconnectToolStripMenuItem.Name = "DisconnectToolStripMenuItem"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'LoginToolStripMenuItem
        '
        Me.LoginToolStripMenuItem.Text = "Login"
        Me.LoginToolStripMenuItem.Name = "LoginToolStripMenuItem"
        '
        'DeviceToolStripMenuItem
        '
        Me.DeviceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DevicesToolStripMenuItem, Me.MotorDetailsToolStripMenuItem, Me.DriveOptionsToolStripMenuItem, Me.FaultHistoryButton})
        Me.DeviceToolStripMenuItem.Text = "Device"
        Me.DeviceToolStripMenuItem.Name = "DeviceToolStripMenuItem"
        '
        'DevicesToolStripMenuItem
        '
        Me.DevicesToolStripMenuItem.Text = "Devices"
        Me.DevicesToolStripMenuItem.Name = "DevicesToolStripMenuItem"
        '
        'MotorDetailsToolStripMenuItem
        '
        Me.MotorDetailsToolStripMenuItem.Text = "Drive Details"
        Me.MotorDetailsToolStripMenuItem.Name = "MotorDetailsToolStripMenuItem"
        '
        'DriveOptionsToolStripMenuItem
        '
        Me.DriveOptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ResetDriveStripMenuItem, Me.StartBootloaderStripMenuItem, Me.RestoreDefaultParametersToolStripMenuItem, Me.TemperatureStripMenuItem})
        Me.DriveOptionsToolStripMenuItem.Text = "Drive Options"
        Me.DriveOptionsToolStripMenuItem.Name = "DriveOptionsToolStripMenuItem"
        '
        'ResetDriveStripMenuItem
        '
        Me.ResetDriveStripMenuItem.Text = "Reset Drive"
        Me.ResetDriveStripMenuItem.Name = "ResetDriveStripMenuItem"
        '
        'StartBootloaderStripMenuItem
        '
        Me.StartBootloaderStripMenuItem.Text = "Start Bootloader"
        Me.StartBootloaderStripMenuItem.Name = "StartBootloaderStripMenuItem"
        '
        'RestoreDefaultParametersToolStripMenuItem
        '
        Me.RestoreDefaultParametersToolStripMenuItem.Enabled = False
        Me.RestoreDefaultParametersToolStripMenuItem.Text = "Restore Default Parameters"
        Me.RestoreDefaultParametersToolStripMenuItem.Name = "RestoreDefaultParametersToolStripMenuItem"
        '
        'TemperatureStripMenuItem
        '
        Me.TemperatureStripMenuItem.Text = "Temperature"
        Me.TemperatureStripMenuItem.Name = "TemperatureStripMenuItem"
        '
        'FaultHistoryButton
        '
        Me.FaultHistoryButton.Text = "Fault History"
        Me.FaultHistoryButton.Name = "FaultHistoryButton"
        '
        'ParametersToolStripMenuItem
        '
        Me.ParametersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoadFromFileToolStripMenuItem, Me.SaveToFileToolStripMenuItem1, Me.ToolStripSeparator8, Me.SaveToEEPROMToolStripMenuItem, Me.PRMOfflineReader})
        Me.ParametersToolStripMenuItem.Text = "Parameters"
        Me.ParametersToolStripMenuItem.Name = "ParametersToolStripMenuItem"
        '
        'LoadFromFileToolStripMenuItem
        '
        Me.LoadFromFileToolStripMenuItem.Text = "Load from File"
        Me.LoadFromFileToolStripMenuItem.Name = "LoadFromFileToolStripMenuItem"
        '
        'SaveToFileToolStripMenuItem1
        '
        Me.SaveToFileToolStripMenuItem1.Text = "Save to File"
        Me.SaveToFileToolStripMenuItem1.Name = "SaveToFileToolStripMenuItem1"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        '
        'SaveToEEPROMToolStripMenuItem
        '
        Me.SaveToEEPROMToolStripMenuItem.Text = "Save to Flash"
        Me.SaveToEEPROMToolStripMenuItem.Name = "SaveToEEPROMToolStripMenuItem"
        '
        'PRMOfflineReader
        '
        Me.PRMOfflineReader.Text = "Offline PRM Reader"
        Me.PRMOfflineReader.Name = "PRMOfflineReader"
        '
        'ToolStripMenuItem
        '
        Me.ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConnectionParametersToolStripMenuItem, Me.ScopeToolStripMenuItem2, Me.ToolStripSeparator7, Me.FirmwareUpgradeToolStripMenuItem})
        Me.ToolStripMenuItem.Text = "Tools"
        Me.ToolStripMenuItem.Name = "ToolStripMenuItem"
        '
        'ConnectionParametersToolStripMenuItem
        '
        Me.ConnectionParametersToolStripMenuItem.Text = "Connection Parameters"
        Me.ConnectionParametersToolStripMenuItem.Name = "ConnectionParametersToolStripMenuItem"
        '
        'ScopeToolStripMenuItem2
        '
        Me.ScopeToolStripMenuItem2.Text = "Scope"
        Me.ScopeToolStripMenuItem2.Name = "ScopeToolStripMenuItem2"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        '
        'FirmwareUpgradeToolStripMenuItem
        '
        Me.FirmwareUpgradeToolStripMenuItem.Text = "Firmware Upgrade"
        Me.FirmwareUpgradeToolStripMenuItem.Name = "FirmwareUpgradeToolStripMenuItem"
        '
        'WindowsToolStripMenuItem
        '
        Me.WindowsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ModbusDebugToolStripMenuItem1, Me.MaximizedToolStripMenuItem})
        Me.WindowsToolStripMenuItem.Text = "Windows"
        Me.WindowsToolStripMenuItem.Name = "WindowsToolStripMenuItem"
        '
        'ModbusDebugToolStripMenuItem1
        '
        Me.ModbusDebugToolStripMenuItem1.Text = "Modbus Debug"
        Me.ModbusDebugToolStripMenuItem1.Name = "ModbusDebugToolStripMenuItem1"
        '
        'MaximizedToolStripMenuItem
        '
        Me.MaximizedToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+M"
        Me.MaximizedToolStripMenuItem.Text = "Maximized"
        Me.MaximizedToolStripMenuItem.Name = "MaximizedToolStripMenuItem"
        '
        'AboutStripMenuItem
        '
        Me.AboutStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.LibraryVersionToolStripMenuItem})
        Me.AboutStripMenuItem.Text = "?"
        Me.AboutStripMenuItem.Name = "AboutStripMenuItem"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Text = "About"
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        '
        'LibraryVersionToolStripMenuItem
        '
        Me.LibraryVersionToolStripMenuItem.Text = "Library Version"
        Me.LibraryVersionToolStripMenuItem.Name = "LibraryVersionToolStripMenuItem"
        '
        'ImageBar
        '
        '
        'ConnectToolTip
        '
        '
        'ToolStripLabelFile
        '
        Me.ToolStripLabelFile.Text = "File"
        Me.ToolStripLabelFile.Name = "ToolStripLabelFile"
        '
        'ToolStripLabelView
        '
        Me.ToolStripLabelView.Text = "View"
        Me.ToolStripLabelView.Name = "ToolStripLabelView"
        '
        'ToolStripDropDownButton3
        '
        Me.ToolStripDropDownButton3.Name = "ToolStripDropDownButton3"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Name = "ToolStripButton1"
        '
        'ToolStripDropDownButton4
        '
        Me.ToolStripDropDownButton4.Name = "ToolStripDropDownButton4"
        '
        'ImageTree
        '
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabelFile, Me.ToolStripDropDownButton3, Me.ToolStripLabelView, Me.ToolStripDropDownButton4, Me.ToolStripButton1})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        '
        'ToolStripLabelFile
        '
        Me.ToolStripLabelFile.Text = "File"
        Me.ToolStripLabelFile.Name = "ToolStripLabelFile"
        '
        'ToolStripDropDownButton3
        '
        Me.ToolStripDropDownButton3.Name = "ToolStripDropDownButton3"
        '
        'ToolStripLabelView
        '
        Me.ToolStripLabelView.Text = "View"
        Me.ToolStripLabelView.Name = "ToolStripLabelView"
        '
        'ToolStripDropDownButton4
        '
        Me.ToolStripDropDownButton4.Name = "ToolStripDropDownButton4"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Name = "ToolStripButton1"
        '
        'MetroContextMenu1
        '
        Me.MetroContextMenu1.Name = "MetroContextMenu1"
        '
        'BackgroundWorker1
        '
        '
        'Timer
        '
        '
        'ScopeTimer
        '
        '
        'BackgroundWorker2
        '
        '
        'Charts_TimerAX1
        '
        '
        'Charts_TimerAX2
        '
        '
        'CANOpen_Timer
        '
        '
        'OpenPRMFileDialog
        '
        Me.Timer.Interval = 100
        Me.ScopeTimer.Interval = 100
        Me.Charts_TimerAX1.Interval = 100
        Me.Charts_TimerAX2.Interval = 100
        Me.CANOpen_Timer.Interval = 500
        Me.OpenPRMFileDialog.Filter = "Parameter files (*.prm)|*.prm|All files (*.*)|*.*"
        Me.ImageTree.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageBar.ImageSize = New System.Drawing.Size(16, 16)
        '
        'MainForm
        '
        Me.ClientSize = New System.Drawing.Size(1180, 960)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.RealTime_Charts)
        Me.Controls.Add(Me.ConnectionPanel)
        Me.Controls.Add(Me.MainMenuStrip1)
        Me.MainMenuStrip = Me.MainMenuStrip1
        Me.Name = "MainForm"
        Me.Text = "TelneLio"
        Me.STOAlertPanel.ResumeLayout(False)
        Me.TableLayoutPanel20.ResumeLayout(False)
        Me.TableLayoutPanel19.ResumeLayout(False)
        Me.TableLayoutPanelCANStatus.ResumeLayout(False)
        Me.TableLayoutPanel18.ResumeLayout(False)
        Me.TableLayoutPanel17.ResumeLayout(False)
        Me.TableLayoutPanel16.ResumeLayout(False)
        Me.TableLayoutPanel15.ResumeLayout(False)
        Me.EIPStatusGroupBox.ResumeLayout(False)
        Me.ProfinetSplitContainer.Panel1.ResumeLayout(False)
        Me.ProfinetSplitContainer.Panel2.ResumeLayout(False)
        Me.ProfinetSplitContainer.ResumeLayout(False)
        Me.TableLayoutPanel14.ResumeLayout(False)
        Me.TableLayoutPanel13.ResumeLayout(False)
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.SplitContainer18.Panel1.ResumeLayout(False)
        Me.SplitContainer18.Panel2.ResumeLayout(False)
        Me.SplitContainer18.ResumeLayout(False)
        Me.ChartSplitContainer1.Panel1.ResumeLayout(False)
        Me.ChartSplitContainer1.Panel2.ResumeLayout(False)
        Me.ChartSplitContainer1.ResumeLayout(False)
        Me.AX2ChartTabPage.ResumeLayout(False)
        Me.AX1ChartTabPage.ResumeLayout(False)
        Me.ChartTabControl.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ECStatusGroupBox.ResumeLayout(False)
        Me.ProfiSplitContainer18.Panel1.ResumeLayout(False)
        Me.ProfiSplitContainer18.Panel2.ResumeLayout(False)
        Me.ProfiSplitContainer18.ResumeLayout(False)
        Me.TableLayoutPanel12.ResumeLayout(False)
        Me.SplitContainer17.Panel1.ResumeLayout(False)
        Me.SplitContainer17.Panel2.ResumeLayout(False)
        Me.SplitContainer17.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.SplitContainer16.Panel1.ResumeLayout(False)
        Me.SplitContainer16.Panel2.ResumeLayout(False)
        Me.SplitContainer16.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.SplitContainer15.Panel1.ResumeLayout(False)
        Me.SplitContainer15.Panel2.ResumeLayout(False)
        Me.SplitContainer15.ResumeLayout(False)
        Me.MetroTabPage6.ResumeLayout(False)
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.SplitContainer14.Panel1.ResumeLayout(False)
        Me.SplitContainer14.Panel2.ResumeLayout(False)
        Me.SplitContainer14.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.SplitContainer13.Panel1.ResumeLayout(False)
        Me.SplitContainer13.Panel2.ResumeLayout(False)
        Me.SplitContainer13.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.SplitContainer12.Panel1.ResumeLayout(False)
        Me.SplitContainer12.Panel2.ResumeLayout(False)
        Me.SplitContainer12.ResumeLayout(False)
        Me.MetroTabPage5.ResumeLayout(False)
        Me.EthAX2TabControl.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.EthInfoAX2TableLayoutPanel.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.SplitContainer11.Panel1.ResumeLayout(False)
        Me.SplitContainer11.Panel2.ResumeLayout(False)
        Me.SplitContainer11.ResumeLayout(False)
        Me.SplitContainer10.Panel1.ResumeLayout(False)
        Me.SplitContainer10.Panel2.ResumeLayout(False)
        Me.SplitContainer10.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.SplitContainer8.Panel1.ResumeLayout(False)
        Me.SplitContainer8.Panel2.ResumeLayout(False)
        Me.SplitContainer8.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.SplitContainer7.Panel1.ResumeLayout(False)
        Me.SplitContainer7.Panel2.ResumeLayout(False)
        Me.SplitContainer7.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.SplitContainer6.Panel1.ResumeLayout(False)
        Me.SplitContainer6.Panel2.ResumeLayout(False)
        Me.SplitContainer6.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.SplitContainer9.Panel1.ResumeLayout(False)
        Me.SplitContainer9.Panel2.ResumeLayout(False)
        Me.SplitContainer9.ResumeLayout(False)
        Me.MetroTabPage2.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.SplitContainer5.Panel1.ResumeLayout(False)
        Me.SplitContainer5.Panel2.ResumeLayout(False)
        Me.SplitContainer5.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.ResumeLayout(False)
        Me.MetroTabPage1.ResumeLayout(False)
        Me.EthAX1TabControl.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.EthInfoAX1TableLayoutPanel.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.EthAX2TabPage.ResumeLayout(False)
        Me.EthAX1TabPage.ResumeLayout(False)
        Me.EthercatTab.ResumeLayout(False)
        Me.EthernetIPTabPage.ResumeLayout(False)
        Me.ChartsTabPage.ResumeLayout(False)
        Me.COAX2_TableLayoutPanel.ResumeLayout(False)
        Me.CanAX2SplitContainer12.Panel1.ResumeLayout(False)
        Me.CanAX2SplitContainer12.Panel2.ResumeLayout(False)
        Me.CanAX2SplitContainer12.ResumeLayout(False)
        Me.COAX1_TableLayoutPanel.ResumeLayout(False)
        Me.CanAX1SplitContainer12.Panel1.ResumeLayout(False)
        Me.CanAX1SplitContainer12.Panel2.ResumeLayout(False)
        Me.CanAX1SplitContainer12.ResumeLayout(False)
        Me.AX2TPDO2TableLayoutPanel2.ResumeLayout(False)
        Me.CanAX2SplitContainer11.Panel1.ResumeLayout(False)
        Me.CanAX2SplitContainer11.Panel2.ResumeLayout(False)
        Me.CanAX2SplitContainer11.ResumeLayout(False)
        Me.AX2TPDO2TableLayoutPanel1.ResumeLayout(False)
        Me.CanAX2SplitContainer10.Panel1.ResumeLayout(False)
        Me.CanAX2SplitContainer10.Panel2.ResumeLayout(False)
        Me.CanAX2SplitContainer10.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.AX2TPDO1TableLayoutPanel2.ResumeLayout(False)
        Me.CanAX2SplitContainer9.Panel1.ResumeLayout(False)
        Me.CanAX2SplitContainer9.Panel2.ResumeLayout(False)
        Me.CanAX2SplitContainer9.ResumeLayout(False)
        Me.AX2TPDO1TableLayoutPanel1.ResumeLayout(False)
        Me.CanAX2SplitContainer8.Panel1.ResumeLayout(False)
        Me.CanAX2SplitContainer8.Panel2.ResumeLayout(False)
        Me.CanAX2SplitContainer8.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.CanAX2SplitContainer7.Panel1.ResumeLayout(False)
        Me.CanAX2SplitContainer7.Panel2.ResumeLayout(False)
        Me.CanAX2SplitContainer7.ResumeLayout(False)
        Me.MetroTabPage4.ResumeLayout(False)
        Me.AX2RPDO2TableLayoutPanel2.ResumeLayout(False)
        Me.CanAX2SplitContainer6.Panel1.ResumeLayout(False)
        Me.CanAX2SplitContainer6.Panel2.ResumeLayout(False)
        Me.CanAX2SplitContainer6.ResumeLayout(False)
        Me.AX2RPDO2TableLayoutPanel1.ResumeLayout(False)
        Me.CanAX2SplitContainer5.Panel1.ResumeLayout(False)
        Me.CanAX2SplitContainer5.Panel2.ResumeLayout(False)
        Me.CanAX2SplitContainer5.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.AX2RPDO1TableLayoutPanel2.ResumeLayout(False)
        Me.CanAX2SplitContainer4.Panel1.ResumeLayout(False)
        Me.CanAX2SplitContainer4.Panel2.ResumeLayout(False)
        Me.CanAX2SplitContainer4.ResumeLayout(False)
        Me.AX2RPDO1TableLayoutPanel1.ResumeLayout(False)
        Me.CanAX2SplitContainer3.Panel1.ResumeLayout(False)
        Me.CanAX2SplitContainer3.Panel2.ResumeLayout(False)
        Me.CanAX2SplitContainer3.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.CanAX2SplitContainer2.Panel1.ResumeLayout(False)
        Me.CanAX2SplitContainer2.Panel2.ResumeLayout(False)
        Me.CanAX2SplitContainer2.ResumeLayout(False)
        Me.MetroTabPage3.ResumeLayout(False)
        Me.AX2TabControl.ResumeLayout(False)
        Me.InfoAX2TableLayoutPanel.ResumeLayout(False)
        Me.AX2InfoGroupBox.ResumeLayout(False)
        Me.CanAX2SplitContainer1.Panel1.ResumeLayout(False)
        Me.CanAX2SplitContainer1.Panel2.ResumeLayout(False)
        Me.CanAX2SplitContainer1.ResumeLayout(False)
        Me.AX1TPDO2TableLayoutPanel2.ResumeLayout(False)
        Me.CanAX1SplitContainer11.Panel1.ResumeLayout(False)
        Me.CanAX1SplitContainer11.Panel2.ResumeLayout(False)
        Me.CanAX1SplitContainer11.ResumeLayout(False)
        Me.AX1TPDO2TableLayoutPanel1.ResumeLayout(False)
        Me.CanAX1SplitContainer10.Panel1.ResumeLayout(False)
        Me.CanAX1SplitContainer10.Panel2.ResumeLayout(False)
        Me.CanAX1SplitContainer10.ResumeLayout(False)
        Me.AX1TPDO1TableLayoutPanel2.ResumeLayout(False)
        Me.CanAX1SplitContainer9.Panel1.ResumeLayout(False)
        Me.CanAX1SplitContainer9.Panel2.ResumeLayout(False)
        Me.CanAX1SplitContainer9.ResumeLayout(False)
        Me.AX1TPDO1TableLayoutPanel1.ResumeLayout(False)
        Me.CanAX1SplitContainer8.Panel1.ResumeLayout(False)
        Me.CanAX1SplitContainer8.Panel2.ResumeLayout(False)
        Me.CanAX1SplitContainer8.ResumeLayout(False)
        Me.CanAX1TableLayoutPanel5.ResumeLayout(False)
        Me.CanAX1SplitContainer5.Panel1.ResumeLayout(False)
        Me.CanAX1SplitContainer5.Panel2.ResumeLayout(False)
        Me.CanAX1SplitContainer5.ResumeLayout(False)
        Me.CanAX1TableLayoutPanel4.ResumeLayout(False)
        Me.CanAX1SplitContainer6.Panel1.ResumeLayout(False)
        Me.CanAX1SplitContainer6.Panel2.ResumeLayout(False)
        Me.CanAX1SplitContainer6.ResumeLayout(False)
        Me.TPDO2AX1GroupBox.ResumeLayout(False)
        Me.TPDO1AX1GroupBox.ResumeLayout(False)
        Me.CanAX1SplitContainer7.Panel1.ResumeLayout(False)
        Me.CanAX1SplitContainer7.Panel2.ResumeLayout(False)
        Me.CanAX1SplitContainer7.ResumeLayout(False)
        Me.CanAX1TableLayoutPanel3.ResumeLayout(False)
        Me.CanAX1TableLayoutPanel2.ResumeLayout(False)
        Me.CanAX1SplitContainer4.Panel1.ResumeLayout(False)
        Me.CanAX1SplitContainer4.Panel2.ResumeLayout(False)
        Me.CanAX1SplitContainer4.ResumeLayout(False)
        Me.CanAX1SplitContainer3.Panel1.ResumeLayout(False)
        Me.CanAX1SplitContainer3.Panel2.ResumeLayout(False)
        Me.CanAX1SplitContainer3.ResumeLayout(False)
        Me.RPDO2AX1GroupBox.ResumeLayout(False)
        Me.RPDO1AX1GroupBox.ResumeLayout(False)
        Me.AX1TPDOMetroTabPage.ResumeLayout(False)
        Me.CanAX1SplitContainer2.Panel1.ResumeLayout(False)
        Me.CanAX1SplitContainer2.Panel2.ResumeLayout(False)
        Me.CanAX1SplitContainer2.ResumeLayout(False)
        Me.AX1RPDOMetroTabPage.ResumeLayout(False)
        Me.AX1TabControl.ResumeLayout(False)
        Me.InfoAX1TableLayoutPanel.ResumeLayout(False)
        Me.AX1InfoGroupBox.ResumeLayout(False)
        Me.CanAX1SplitContainer1.Panel1.ResumeLayout(False)
        Me.CanAX1SplitContainer1.Panel2.ResumeLayout(False)
        Me.CanAX1SplitContainer1.ResumeLayout(False)
        Me.CanOpenAX2TabPage.ResumeLayout(False)
        Me.CanOpenAX1TabPage.ResumeLayout(False)
        Me.CanOpenTab.ResumeLayout(False)
        Me.ModbusSplitContainer1.Panel1.ResumeLayout(False)
        Me.ModbusSplitContainer1.Panel2.ResumeLayout(False)
        Me.ModbusSplitContainer1.ResumeLayout(False)
        Me.ScopeSplitContainer3.Panel1.ResumeLayout(False)
        Me.ScopeSplitContainer3.Panel2.ResumeLayout(False)
        Me.ScopeSplitContainer3.ResumeLayout(False)
        Me.ScopeSplitContainer2.Panel1.ResumeLayout(False)
        Me.ScopeSplitContainer2.Panel2.ResumeLayout(False)
        Me.ScopeSplitContainer2.ResumeLayout(False)
        Me.ScopeSplitContainer1.Panel1.ResumeLayout(False)
        Me.ScopeSplitContainer1.Panel2.ResumeLayout(False)
        Me.ScopeSplitContainer1.ResumeLayout(False)
        Me.ChannelsTableLayoutPanel.ResumeLayout(False)
        Me.TriggerTableLayoutPanel.ResumeLayout(False)
        Me.ChannelsGroupBox.ResumeLayout(False)
        Me.TriggerGroupBox.ResumeLayout(False)
        Me.AX2Panel.ResumeLayout(False)
        Me.AX1Panel.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.ConnectionPanel.ResumeLayout(False)
        Me.DeviceGroupBox.ResumeLayout(False)
        Me.MainMenuStrip1.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.RealTime_Charts.ResumeLayout(False)
        Me.ModbusDebugTabPage.ResumeLayout(False)
        Me.CanOpenTabPage.ResumeLayout(False)
        Me.ProfinetTabPage.ResumeLayout(False)
        Me.EtherCATTabPage.ResumeLayout(False)
        Me.ScopeTabPage.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
