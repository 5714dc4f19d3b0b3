' Shared state and helpers for a WinForms tool that talks to a motor drive and keeps a local copy
' of its register map. Reads and writes go over Modbus holding registers, or over CANopen SDO
' transfers when Can_Open.CanCOM_Active is set. One of the Enable_* routines has to run first: it
' fixes each block's size and start address (parameters from 0, inputs from 512, outputs from
' 640), the axis count AxisNo and a device flag, and enables or hides parts of MainForm.
' LoadParameters and LoadInputs then pull those blocks in chunks through ReadRegisters into the
' module's Integer arrays. WriteSingleRegister and WriteMultipleRegisters send values out and copy
' them into the same arrays by address range. Param_RevSelection combines RevNumber and the device
' flags into SQLite column names, which Read_DriveScaler and Read_FaultType use to fill the scaler
' arrays and the fault text list.
Imports System.Data.SqlClient
Imports System.Data.SQLite
Imports System.Data.DataTable
Imports System.Data.DataColumn
Imports System.Net.Mime.MediaTypeNames
Imports System.Threading

''' <summary>
''' Because this is a Module, every Public field and routine here exists once for the whole program
''' and can be used unqualified from any form, so a flag or cached register changed by one form is
''' seen by all the others.
''' </summary>
Module FunctionsAndVariable

    ''' <summary>
    ''' Each field holds one form or panel instance, created when the module is first touched. The
    ''' Axis1/Axis2 pairs are separate instances of the same class, so each axis keeps its own
    ''' controls and its own state.
    ''' </summary>
    Public About As AboutForm = New AboutForm()                                                                 'Istanziate About form class
    Public m_Details As Motor_Details = New Motor_Details()                                                    'Istanziate Motor Details class
    Public ConnPar As Connection_Parameters = New Connection_Parameters()                                       'Istanziate Connection Parameters class
    Public Info As Informations = New Informations()                                                            'Istanziate Informations class
    Public MemoryReg As Dump = New Dump()                                                                       'Istanziate Dump class
    Public DeviceOut As DeviceOutput = New DeviceOutput()                                                       'Istanziate Device Output class     
    Public Axis1Output As DeviceOutput = New DeviceOutput()                                                     'Istanziate  Axis-1 Output class
    Public Axis2Output As DeviceOutput = New DeviceOutput()                                                     'Istanizate Axis-2 Output class
    Public GenericIn As Inputs = New Inputs()                                                                   'Istanziate Device Input class
    Public Axis1In As Inputs = New Inputs()                                                                     'Istanziate Axis-1 Input class
    Public Axis2In As Inputs = New Inputs()                                                                     'Istanziate Axis-2 Input class
    Public GenericParam As Parameters = New Parameters()                                                        'Istanziate Device Parameters class
    Public Axis1Param As Parameters = New Parameters()                                                          'Istanziate Axis-1 Parameters class
    Public Axis2Param As Parameters = New Parameters()                                                          'Istanziate Axis-2 Parameters class
    Public Axis1Data As Motor_Data = New Motor_Data()                                                           'Istanziate Axis-1 Motor Data class
    Public Axis2Data As Motor_Data = New Motor_Data()                                                           'Istanziate Axis-2 Motor Data class
    Public Axis1Loops As Control_Loops = New Control_Loops()                                                    'Istanziate Axis-1 Control Loops class
    Public Axis2Loops As Control_Loops = New Control_Loops()                                                    'Istanziate Axis-2 Control Loops class
    Public Axis1ConvFactors As Conversion_Factors = New Conversion_Factors()                                    'Istanziate Axis-1 Conversion Factors class
    Public Axis2ConvFactors As Conversion_Factors = New Conversion_Factors()                                    'Istanziate Axis-2 Conversion Factors class
    Public Axis1Run As Run = New Run()                                                                          'Istanziate Axis-1 Run class
    Public Axis2Run As Run = New Run()                                                                          'Istanziate Axis-2 Run class
    Public SaveWindow As Savings = New Savings()                                                                'Istanziate Savings class
    Public WELVINIAInputOutput As Input_OutputWELVINIA = New Input_OutputWELVINIA()                                            'Instanziate WELVINIA Input Output Class
    Public StatusControlAX1 As Status_Control = New Status_Control()                                            'Instanziate Axis-1 Status Control Form
    Public StatusControlAX2 As Status_Control = New Status_Control()                                            'Instanziate  Axis-2 Status Control Form
    Public MyChart As ChartSettings = New ChartSettings()                                                       'Instanziate Charts Window (AXIS 1)
    Public MyChart2 As ChartSettings = New ChartSettings()                                                      'Instanziate Charts Window (AXIS 2)
    Public Axis1_ChartTEST As Chart_Test = New Chart_Test()                                                     'Instanziate Axis 1 Chart Test Form
    Public Axis2_ChartTEST As Chart_Test = New Chart_Test()                                                     'Instanziate Axis 2 Chart Test Form
    Public DuetInputOutput As Input_OutputDuet = New Input_OutputDuet()                                         'Instanziate DUET Input Output Form
    Public DuetSTOInputOutput As Input_OutputDuetSTO = New Input_OutputDuetSTO()                                'Instanziate DUET STO Input Output Form
    Public PCInputOutput As Input_OutputPC = New Input_OutputPC()                                               'Instanziate PALLET CONVEYOR Input Output Form
    Public WELVINIALightInputOutput As Input_Output_WELVINIALight = New Input_Output_WELVINIALight()                           'Instanziate WELVINIALight Input Output Form
    Public AX1UserParam As User_Parameters = New User_Parameters()                                              'Instanziate Axis-1 User Parameters Form
    Public AX2UserParam As User_Parameters = New User_Parameters()                                              'Instanziate Axis-2 User Parameters Form
    Public AX1Home As Homing = New Homing()                                                                     'Instanziate Axis-1 Homing
    Public AX2Home As Homing = New Homing()                                                                     'Instanziate Axis-2 Homing
    Public PhForm As PhasingForm = New PhasingForm()


    ''' <summary>
    ''' Device identity values. Of these, only RevNumber is read in this module, as the selector of
    ''' the Select Case in Param_RevSelection.
    ''' </summary>
    Public Bootloader_Ver As UInteger
    Public Firmware_Ver As UInteger
    Public VendorID As Long
    Public ProductCode As Long
    Public RevNumber As Long
    Public SerialNo As Long

    ''' <summary>
    ''' Each flag is set to True by its Enable_* routine, and nothing in this module sets one back
    ''' to False. AdvancedParam_Unlock, Remove_Node and Param_RevSelection test these flags in fixed
    ''' orders, so if more than one is True, the first one tested in each routine decides its
    ''' branch.
    ''' </summary>
    Public WELVINIA550Enable As Boolean = False                                                                      'WELVINIA550 Enable Flag
    Public DUETEnable As Boolean = False                                                                        'DUET Enable Flag
    ''' <summary>
    ''' Set to True only by Param_RevSelection, when DUETEnable is set and RevNumber is 1.
    ''' </summary>
    Public STOEnable As Boolean = False
    Public PALLETEnable As Boolean = False                                                                      'PALLET CONVEYOR Enable Flag
    Public WELVINIALightEnable As Boolean = False                                                                    'WELVINIALight Enable Flag

    ''' <summary>
    ''' Upper bound of the block loop in LoadParameters and LoadInputs. With 0 only the device block
    ''' is read, 1 adds axis 1 and 2 adds axis 2. The Enable_* routines set it to 1 or 2; if none
    ''' has run, it stays 0.
    ''' </summary>
    Public AxisNo As Integer = 0
    Public ActiveAxis As Integer = 0                                                                            'Active Axis Variable

    ''' <summary>
    ''' VB array bounds are upper indices, so each scaler array has one slot more than its register
    ''' block. Read_DriveScaler fills slots 0 to the block length minus one; for example, SQLite
    ''' rows 128 to 319 go into Axis1_ParametersScaler(0) to (191).
    ''' </summary>
    Public Axis1_ParametersScaler(192) As Integer                                                               'Axis-1 Parameters Scaler Array
    Public Axis2_ParametersScaler(192) As Integer                                                               'Axis-2 Parameters Scaler Array
    Public Generic_ParametersScaler(128) As Integer                                                             'Device Parameters Scaler Array
    Public Axis1_InputScaler(50) As Integer                                                                     'Axis-1 Input Scaler Array
    Public Axis2_InputScaler(50) As Integer                                                                     'Axis-2 Input Scaler Array
    Public Generic_InputScaler(28) As Integer                                                                   'Device Input Scaler Array
    Public Axis1_OutputScaler(50) As Integer                                                                    'Axis-1 Output Scaler Array
    Public Axis2_OutputScaler(50) As Integer                                                                    'Axis-2 Output Scaler Array
    Public Generic_OutputScaler(28) As Integer                                                                  'Device Output Scaler Array

    ''' <summary>
    ''' Local mirror of the drive's registers, indexed by offset within each block. Register 128 + n
    ''' is Axis1_Parameters(n), and register 540 + n is Axis1_Inputs(n). LoadParameters and
    ''' LoadInputs store values masked to 0..65535, while the Write routines store whatever value
    ''' they were passed.
    ''' </summary>
    Public Axis1_Parameters(192) As Integer                                                                     'Axis-1 Parameters Array
    Public Axis2_Parameters(192) As Integer                                                                     'Axis-2 Parameters Array
    Public Generic_Parameters(128) As Integer                                                                   'Device Parameters Array
    Public Axis1_Inputs(50) As Integer                                                                          'Axis-1 Inputs Array
    Public Axis2_Inputs(50) As Integer                                                                          'Axis-2 Inputs Array
    Public Generic_Inputs(28) As Integer                                                                        'Device Inputs Array
    Public Axis1_Outputs(50) As Integer                                                                         'Axis-1 Outputs Array
    Public Axis2_Outputs(50) As Integer                                                                         'Axis-2 Outputs Array
    Public Generic_Outputs(28) As Integer                                                                       'Device Outputs Array
    Public RealTimeParametersAX1(10) As Integer                                                                 'Axis-1 RealTimeParameters Array
    Public RealTimeParametersAX2(10) As Integer                                                                 'Axis-2 RealTimeParameters Array
    Public M_PosDisplay As Integer = 0                                                                          'Position Displaye Working mode Counter Initialization
    Public EnScope As Boolean = False
    Public STOPScope As Boolean = False

    Public ActualSpeed_ChartEn As Boolean = False                                                               'Axis-1 Actual Speed Chart Enable Flag
    Public ActualId_ChartEn As Boolean = False                                                                  'Axis-1 Actual Current Chart Enable Flag
    Public ActualPosition_ChartEn As Boolean = False                                                            'Axis-1 Actual Position Chart Enable Flag

    Public MaxAX1_Chart As Chart_Test = New Chart_Test()                                                        'Axis-1 Max Chart Instanziate
    Public MaxAX1_Chart2 As Chart_Test = New Chart_Test()                                                       'Axis-1 Max Chart Instanziate

    Public ActualSpeed_ChartEn2 As Boolean = False                                                              'Axis-2 Actual Speed Chart Enable Flag
    Public ActualId_ChartEn2 As Boolean = False                                                                 'Axis-2 Actual Current Chart Enable Flag
    Public ActualPosition_ChartEn2 As Boolean = False                                                           'Axis-2 Actual Position Chart Enable Flag

    Public MaxAX2_Chart As Chart_Test = New Chart_Test()                                                        'Axis-2 Max Chart Instanziate
    Public MaxAX2_Chart2 As Chart_Test = New Chart_Test()                                                       'Axis-2 Max Chart Instanziate

    Public Fault_Counter_Axis1 As Integer = -1
    Public Fault_Index_Axis1 As Integer = 0
    Public Fault_Counter_Axis2 As Integer = -1
    Public Fault_Index_Axis2 As Integer = 0

    Public Chart_Time As Double
    Public Chart_Time2 As Double

    Public ErrorCounter As Integer = 0
    Public Save_To_Flash_Check As Boolean
    Public Save_To_Flash_Counter As Integer
    Public LoadFromFileToolStripMenuItemClicked As Boolean
    Public SaveToFileToolStripMenuItemClicked As Boolean

    Public scopeEapsedTIME As Stopwatch = New Stopwatch
    Public Password As Boolean = False
    Public Offline As Boolean = False
    Public OfflineActive As Boolean = False
    ''' <summary>
    ''' A semaphore with one permit behaves as a mutex: only one caller at a time can hold it
    ''' between Wait or WaitAsync and Release, and any other caller waits until it is released.
    ''' </summary>
    Public ReadLock As SemaphoreSlim = New SemaphoreSlim(1, 1)

    Public Pos_UserUnit As String
    Public Vel_UserUnit As String
    Public Acc_UserUnit As String

    Public CAN_COM_State As String = ""

    Public currentDate As Date

    Public DisplayMode, DriveParameterType, ScalingFactorType, DriveFAULTType As String
    Public MotorDrive_Faults As String()

    Public memValue As Object

    'Motor Parameters Addresses
    Public Const MotorPolesAddress As Integer = 13
    ''' <summary>
    ''' These constants, like MotorPolesAddress before them, are used as offsets inside an axis
    ''' parameter array rather than as bus addresses. Check_UserUnit indexes Axis1_Parameters with
    ''' EncoderLPRAddress, and by the 128-based axis-1 map in WriteSingleRegister, offset 20 is
    ''' register 148 on axis 1. AdvancedParam_Unlock also reuses two of them as tree node-count
    ''' thresholds.
    ''' </summary>
    Public Const NominalCurrentAddress As Integer = 14
    Public Const MaxCurrentAddress As Integer = 15
    Public Const MotorResistanceAddress As Integer = 18
    Public Const MotorInductanceAddress As Integer = 19
    Public Const MotorInertiaAddress As Integer = 132
    Public Const MaxMotorVelocityAddress As Integer = 22
    Public Const KtAddress As Integer = 16
    Public Const EncoderLPRAddress As Integer = 20
    Public Const PositionFeedbackTypeAddress As Integer = 99
    Public Const PositionFeedbackOptionAddress As Integer = 100
    Public Const PositionFeedbackPhaseAddress As Integer = 101
    '------------------------------------------------------------------------------------------------------------------

    Public Enum ModeOfOperation
        ''' <summary>
        ''' Raw mode codes. The tuning and stepper modes are negative, so a mode read from the
        ''' 16-bit cache, which holds 0..65535, matches them only after SignedValue; for example,
        ''' 65535 becomes -1, which is Tuning_Position.
        ''' </summary>
        Current_Gearing_Mode = 44                                                                                   'Current Gearing Mode
        Velocity_Gearing_Mode = 33                                                                                  'Velocity Gearing Mode
        Position_Gearing_Mode = 11                                                                                  'Position Gearing Mode
        CSPM = 8                                                                                                    'Cyclic Synchronous Position Mode
        IP_Mode = 7                                                                                                 'Interpolated Position Mode
        Homing_Mode = 6                                                                                             'Homing Mode
        Current_Mode = 4                                                                                            'Current Mode
        Profile_Velocity_Mode = 3                                                                                   'Profile Velocity Mode
        Profile_Position_Mode = 1                                                                                   'Profile Position Mode
        Tuning_Position = -1                                                                                        'Tuning Position Mode
        Tuning_Velocity = -3                                                                                        'Tuning Velocity Mode
        Tuning_Current = -4                                                                                         'Tuning Current Mode
        Stepper_Mode = -5                                                                                           'Stepper Mode
    End Enum

    ''' <summary>
    ''' The values the block index i takes in LoadParameters and LoadInputs; they are the same
    ''' numbers as enumForms.
    ''' </summary>
    Public Const M_GENERIC As Integer = 0
    Public Const M_AXIS1 As Integer = 1
    Public Const M_AXIS2 As Integer = 2

    Public Const WELVINIA550 As Integer = 517000000                                                                  'WELVINIA550 CoilId Serial Number
    Public Const DUET As Integer = 7                                                                            'DUET Drive Code

    Public Const PALLET_CONVEYOR As Integer = 8
    'WELVINIA550 Size Parameters Array
    Public Const WELVINIA550_GENERIC_PAR As Integer = 128
    Public Const WELVINIA550_AXIS1_PAR As Integer = 192
    Public Const WELVINIA550_AXIS2_PAR As Integer = 192
    '------------------------------------------------------------------------------------------------------------------

    'WELVINIA550 Size Input Array 
    Public Const WELVINIA550_GENERIC_IN As Integer = 28
    Public Const WELVINIA550_AXIS1_IN As Integer = 50
    Public Const WELVINIA550_AXIS2_IN As Integer = 50
    '------------------------------------------------------------------------------------------------------------------

    'WELVINIA550 Size Output Array
    Public Const WELVINIA550_GENERIC_OUT As Integer = 28
    Public Const WELVINIA550_AXIS1_OUT As Integer = 50
    Public Const WELVINIA550_AXIS2_OUT As Integer = 50
    '------------------------------------------------------------------------------------------------------------------

    'WELVINIA Size Parameters Array
    Public Const WELVINIA_GENERIC_PAR As Integer = 128
    Public Const WELVINIA_AXIS1_PAR As Integer = 192
    '------------------------------------------------------------------------------------------------------------------

    'WELVINIA Size Input Array 
    Public Const WELVINIA_GENERIC_IN As Integer = 28
    Public Const WELVINIA_AXIS1_IN As Integer = 50
    '------------------------------------------------------------------------------------------------------------------
    Public Type As Integer
    ' The values of Type that the Parameters pages select on.
    Public Enum enumForms
        Generic = 0
        Axis1 = 1
        Axis2 = 2
    End Enum

    'WELVINIA Size Output Array 
    Public Const WELVINIA_GENERIC_OUT As Integer = 28
    Public Const WELVINIA_AXIS1_OUT As Integer = 50
    '------------------------------------------------------------------------------------------------------------------
    Public GenericSizeOut, GenericNumOut, GenericAddressOut As Integer
    Public Axis1SizeOut, Axis1NumOut, Axis1AddressOut As Integer
    Public Axis2SizeOut, Axis2NumOut, Axis2AddressOut As Integer

    Public GenericSizeIn, GenericAddressIn As Integer
    Public Axis1SizeIn, Axis1AddressIn As Integer
    Public Axis2SizeIn, Axis2AddressIn As Integer

    Public GenericSizePar, GenericAddressPar As Integer
    Public Axis1SizePar, Axis1AddressPar As Integer
    Public Axis2SizePar, Axis2AddressPar As Integer

    ''' <summary>
    ''' Sets the two-axis map: device, axis-1 and axis-2 blocks for parameters (0, 128, 320), inputs
    ''' (512, 540, 590) and outputs (640, 668, 718). It then shows the two-axis tree and the axis-2
    ''' status controls.
    ''' </summary>
    Public Sub Enable_WELVINIA550()
        GenericSizeOut = WELVINIA550_GENERIC_OUT
        GenericAddressOut = 640
        Axis1SizeOut = WELVINIA550_AXIS1_OUT
        Axis1AddressOut = 668
        Axis2SizeOut = WELVINIA550_AXIS2_OUT
        Axis2AddressOut = 718

        GenericSizeIn = WELVINIA550_GENERIC_IN
        GenericAddressIn = 512
        Axis1SizeIn = WELVINIA550_AXIS1_IN
        Axis1AddressIn = 540
        Axis2SizeIn = WELVINIA550_AXIS2_IN
        Axis2AddressIn = 590

        GenericSizePar = WELVINIA550_GENERIC_PAR
        GenericAddressPar = 0
        Axis1SizePar = WELVINIA550_AXIS1_PAR
        Axis1AddressPar = 128
        Axis2SizePar = WELVINIA550_AXIS2_PAR
        Axis2AddressPar = 320

        ' AxisNo = 2 makes LoadParameters and LoadInputs also read the axis-2 blocks at 320 and
        ' 590.
        AxisNo = 2
        MainForm.WELVINIA550TreeView.Enabled = True
        MainForm.WELVINIA550TreeView.Visible = True
        WELVINIA550Enable = True
        WELVINIA_FaultDetectionEn = True
        MainForm.AX2Panel.Visible = True
        MainForm.Ax2StatusPictureBox.Visible = True
        MainForm.Axis2StatusLabel.Visible = True
        ' Of the fieldbus tabs in RealTime_Charts, this disables the Profinet, EthernetIP and
        ' EtherCAT pages; CanOpenTabPage stays available.
        MainForm.RealTime_Charts.DisableTab(MainForm.ProfinetTabPage)
        MainForm.RealTime_Charts.DisableTab(MainForm.EthernetIPTabPage)
        MainForm.RealTime_Charts.DisableTab(MainForm.EtherCATTabPage)
        MainForm.WELVINIA550TreeView.Nodes(0).Text = "WELVINIA/550"
        MainForm.WELVINIA550TreeView.Nodes(0).Nodes(0).Text = "WELVINIA550 Information"
        ' Both node selectors stay enabled because this map has two axes.
        Info.Node1UpDown.Enabled = True
        Info.Node2UpDown.Enabled = True
    End Sub

    ''' <summary>
    ''' Sets the single-axis map: the same device and axis-1 blocks as Enable_WELVINIA550, with no
    ''' axis-2 block. Unlike the other Enable_* routines it sets no device flag, so the flag-based
    ''' branches in AdvancedParam_Unlock, Remove_Node and Param_RevSelection pass it by.
    ''' </summary>
    Public Sub Enable_WELVINIA_Generic()

        GenericSizeOut = WELVINIA_GENERIC_OUT
        GenericAddressOut = 640
        Axis1SizeOut = WELVINIA_AXIS1_OUT
        Axis1AddressOut = 668

        MainForm.WELVINIATreeView.Enabled = True
        MainForm.WELVINIATreeView.Visible = True

        GenericSizeIn = WELVINIA_GENERIC_IN
        GenericAddressIn = 512
        Axis1SizeIn = WELVINIA_AXIS1_IN
        Axis1AddressIn = 540

        GenericSizePar = WELVINIA_GENERIC_PAR
        GenericAddressPar = 0
        Axis1SizePar = WELVINIA_AXIS1_PAR
        Axis1AddressPar = 128

        ' AxisNo = 1 stops the Load loops after the axis-1 block.
        AxisNo = 1
        WELVINIA_FaultDetectionEn = True
        MainForm.WELVINIATreeView.Enabled = True
        MainForm.WELVINIATreeView.Visible = True
        Info.Node1UpDown.Enabled = True
        Info.Node2UpDown.Enabled = True
    End Sub

    ''' <summary>
    ''' Same single-axis register map as Enable_WELVINIA_Generic.
    ''' </summary>
    Public Sub Enable_DuetADEthercat()
        GenericSizeOut = WELVINIA_GENERIC_OUT
        GenericAddressOut = 640
        Axis1SizeOut = WELVINIA_AXIS1_OUT
        Axis1AddressOut = 668

        MainForm.WELVINIATreeView.Enabled = True
        MainForm.WELVINIATreeView.Visible = True

        GenericSizeIn = WELVINIA_GENERIC_IN
        GenericAddressIn = 512
        Axis1SizeIn = WELVINIA_AXIS1_IN
        Axis1AddressIn = 540

        GenericSizePar = WELVINIA_GENERIC_PAR
        GenericAddressPar = 0
        Axis1SizePar = WELVINIA_AXIS1_PAR
        Axis1AddressPar = 128

        AxisNo = 1
        DUETEnable = True

        ' Which of the four Duet fault flags is set decides DriveFAULTType later in
        ' Param_RevSelection; this one selects the DuetADECS columns.
        DuetECS_FaultDetectionEn = True

        ' Here CanOpenTabPage is disabled and EtherCATTabPage is left on, the opposite of
        ' Enable_DuetAD. With AxisNo at 1, the axis-2 chart tab and the EtherCAT axis-2 tab are
        ' disabled too.
        MemoryReg.DumpMetroTabPanel.DisableTab(MemoryReg.MetroGrid3)
        MainForm.RealTime_Charts.DisableTab(MainForm.EthernetIPTabPage)
        MainForm.RealTime_Charts.DisableTab(MainForm.ProfinetTabPage)
        MainForm.RealTime_Charts.DisableTab(MainForm.CanOpenTabPage)
        MainForm.ChartTabControl.DisableTab(MainForm.AX2ChartTabPage)
        MainForm.EthercatTab.DisableTab(MainForm.EthAX2TabPage)
        MainForm.WELVINIATreeView.Nodes(0).Text = "Duet AD Ethercat"
        MainForm.WELVINIATreeView.Nodes(0).Nodes(0).Text = "Duet Information"
        MainForm.WELVINIATreeView.Enabled = True
        MainForm.WELVINIATreeView.Visible = True
        ' The fieldbus variants disable TableLayoutPanel3 on the Information form, while the CAN
        ' variant, Enable_DuetAD, enables Node1UpDown and only hides Node2UpDown.
        Info.TableLayoutPanel3.Enabled = False
    End Sub

    ''' <summary>
    ''' Single-axis map, as in Enable_WELVINIA_Generic, plus DUETEnable and the CAN fault flag. In
    ''' Param_RevSelection this variant takes the DuetADCAN fault columns.
    ''' </summary>
    Public Sub Enable_DuetAD()
        GenericSizeOut = WELVINIA_GENERIC_OUT
        GenericAddressOut = 640
        Axis1SizeOut = WELVINIA_AXIS1_OUT
        Axis1AddressOut = 668

        MainForm.WELVINIATreeView.Enabled = True
        MainForm.WELVINIATreeView.Visible = True

        GenericSizeIn = WELVINIA_GENERIC_IN
        GenericAddressIn = 512
        Axis1SizeIn = WELVINIA_AXIS1_IN
        Axis1AddressIn = 540

        GenericSizePar = WELVINIA_GENERIC_PAR
        GenericAddressPar = 0
        Axis1SizePar = WELVINIA_AXIS1_PAR
        Axis1AddressPar = 128


        AxisNo = 1
        DUETEnable = True

        ' Param_RevSelection tests this flag first among the four Duet fault flags, so it wins if
        ' another Duet Enable_* also ran.
        DUETCanOpen_FaultDetectionEn = True

        MemoryReg.DumpMetroTabPanel.DisableTab(MemoryReg.MetroGrid3)
        MainForm.RealTime_Charts.DisableTab(MainForm.ProfinetTabPage)
        MainForm.RealTime_Charts.DisableTab(MainForm.EthernetIPTabPage)
        MainForm.RealTime_Charts.DisableTab(MainForm.EtherCATTabPage)
        MainForm.ChartTabControl.DisableTab(MainForm.AX2ChartTabPage)
        ' Only the axis-2 CANopen page is disabled; the axis-1 CANopen page and the CanOpen chart
        ' tab stay available for this variant.
        MainForm.CanOpenTab.DisableTab(MainForm.CanOpenAX2TabPage)
        MainForm.WELVINIATreeView.Nodes(0).Text = "Duet AD"
        MainForm.WELVINIATreeView.Nodes(0).Nodes(0).Text = "Duet Information"
        MainForm.WELVINIATreeView.Enabled = True
        MainForm.WELVINIATreeView.Visible = True
        Info.Node1UpDown.Enabled = True
        ' Only one node address applies to a single-axis drive, so the second selector is hidden
        ' rather than disabled.
        Info.Node2UpDown.Visible = False
    End Sub

    ''' <summary>
    ''' Single-axis map with DUETEnable; it differs from the EtherCAT variant only in which fault
    ''' flag it sets, which RealTime_Charts tabs it disables and the tree caption.
    ''' </summary>
    Public Sub Enable_DuetADProfinet()
        GenericSizeOut = WELVINIA_GENERIC_OUT
        GenericAddressOut = 640
        Axis1SizeOut = WELVINIA_AXIS1_OUT
        Axis1AddressOut = 668
        MainForm.WELVINIATreeView.Enabled = True
        MainForm.WELVINIATreeView.Visible = True

        GenericSizeIn = WELVINIA_GENERIC_IN
        GenericAddressIn = 512
        Axis1SizeIn = WELVINIA_AXIS1_IN
        Axis1AddressIn = 540

        GenericSizePar = WELVINIA_GENERIC_PAR
        GenericAddressPar = 0
        Axis1SizePar = WELVINIA_AXIS1_PAR
        Axis1AddressPar = 128

        AxisNo = 1
        DUETEnable = True
        ' Profinet and EthernetIP share one branch in Param_RevSelection and both map to the
        ' DuetADPN fault columns.
        DuetProfiNet_FaultDetectionEn = True

        MemoryReg.DumpMetroTabPanel.DisableTab(MemoryReg.MetroGrid3)
        MainForm.RealTime_Charts.DisableTab(MainForm.EthernetIPTabPage)
        MainForm.RealTime_Charts.DisableTab(MainForm.EtherCATTabPage)
        MainForm.ChartTabControl.DisableTab(MainForm.AX2ChartTabPage)
        MainForm.RealTime_Charts.DisableTab(MainForm.CanOpenTabPage)
        MainForm.WELVINIATreeView.Nodes(0).Text = "Duet AD Profinet"
        MainForm.WELVINIATreeView.Nodes(0).Nodes(0).Text = "Duet Information"
        MainForm.WELVINIATreeView.Enabled = True
        MainForm.WELVINIATreeView.Visible = True
        Info.TableLayoutPanel3.Enabled = False
    End Sub

    ''' <summary>
    ''' Same as Enable_DuetADProfinet except that DuetEthernetIP_FaultDetectionEn is set, EtherCAT
    ''' instead of EthernetIP is disabled, and the caption differs. Both end up on the same fault
    ''' columns.
    ''' </summary>
    Public Sub Enable_DuetADEhernetIP()
        GenericSizeOut = WELVINIA_GENERIC_OUT
        GenericAddressOut = 640
        Axis1SizeOut = WELVINIA_AXIS1_OUT
        Axis1AddressOut = 668
        MainForm.WELVINIATreeView.Enabled = True
        MainForm.WELVINIATreeView.Visible = True

        GenericSizeIn = WELVINIA_GENERIC_IN
        GenericAddressIn = 512
        Axis1SizeIn = WELVINIA_AXIS1_IN
        Axis1AddressIn = 540

        GenericSizePar = WELVINIA_GENERIC_PAR
        GenericAddressPar = 0
        Axis1SizePar = WELVINIA_AXIS1_PAR
        Axis1AddressPar = 128

        AxisNo = 1
        DUETEnable = True
        DuetEthernetIP_FaultDetectionEn = True

        MemoryReg.DumpMetroTabPanel.DisableTab(MemoryReg.MetroGrid3)
        MainForm.RealTime_Charts.DisableTab(MainForm.ProfinetTabPage)
        MainForm.RealTime_Charts.DisableTab(MainForm.EtherCATTabPage)
        MainForm.ChartTabControl.DisableTab(MainForm.AX2ChartTabPage)
        MainForm.RealTime_Charts.DisableTab(MainForm.CanOpenTabPage)
        MainForm.WELVINIATreeView.Nodes(0).Text = "Duet AD Ethernet IP"
        MainForm.WELVINIATreeView.Nodes(0).Nodes(0).Text = "Duet Information"
        MainForm.WELVINIATreeView.Enabled = True
        MainForm.WELVINIATreeView.Visible = True
        Info.TableLayoutPanel3.Enabled = False
    End Sub

    ''' <summary>
    ''' Single-axis map with WELVINIALightEnable. Param_RevSelection then picks the WELVINIALight
    ''' display, parameter, scaler and fault columns for every revision.
    ''' </summary>
    Public Sub Enable_WELVINIALight()
        GenericSizeOut = WELVINIA_GENERIC_OUT
        GenericAddressOut = 640
        Axis1SizeOut = WELVINIA_AXIS1_OUT
        Axis1AddressOut = 668
        MainForm.WELVINIATreeView.Enabled = True
        MainForm.WELVINIATreeView.Visible = True

        GenericSizeIn = WELVINIA_GENERIC_IN
        GenericAddressIn = 512
        Axis1SizeIn = WELVINIA_AXIS1_IN
        Axis1AddressIn = 540

        GenericSizePar = WELVINIA_GENERIC_PAR
        GenericAddressPar = 0
        Axis1SizePar = WELVINIA_AXIS1_PAR
        Axis1AddressPar = 128

        AxisNo = 1
        WELVINIALightEnable = True
        ' Shares WELVINIA_FaultDetectionEn with the two WELVINIA routines; WELVINIALightEnable is
        ' what tells this device apart.
        WELVINIA_FaultDetectionEn = True

        MemoryReg.DumpMetroTabPanel.DisableTab(MemoryReg.MetroGrid3)
        MainForm.RealTime_Charts.DisableTab(MainForm.ProfinetTabPage)
        MainForm.RealTime_Charts.DisableTab(MainForm.EthernetIPTabPage)
        MainForm.RealTime_Charts.DisableTab(MainForm.EtherCATTabPage)
        MainForm.ChartTabControl.DisableTab(MainForm.AX2ChartTabPage)
        MainForm.CanOpenTab.DisableTab(MainForm.CanOpenAX2TabPage)
        MainForm.WELVINIATreeView.Nodes(0).Text = "WELVINIA Light"
        MainForm.WELVINIATreeView.Nodes(0).Nodes(0).Text = "WELVINIA Light Information"
        MainForm.WELVINIATreeView.Enabled = True
        MainForm.WELVINIATreeView.Visible = True
        Info.Node1UpDown.Enabled = True
        Info.Node2UpDown.Visible = False
    End Sub

    ''' <summary>
    ''' Same two-axis register map as Enable_WELVINIA550. PALLETEnable selects the PC parameter and fault
    ''' columns in Param_RevSelection.
    ''' </summary>
    Public Sub Enable_PCProfinet()
        GenericSizeOut = WELVINIA550_GENERIC_OUT
        GenericAddressOut = 640
        Axis1SizeOut = WELVINIA550_AXIS1_OUT
        Axis1AddressOut = 668
        Axis2SizeOut = WELVINIA550_AXIS2_OUT
        Axis2AddressOut = 718

        GenericSizeIn = WELVINIA550_GENERIC_IN
        GenericAddressIn = 512
        Axis1SizeIn = WELVINIA550_AXIS1_IN
        Axis1AddressIn = 540
        Axis2SizeIn = WELVINIA550_AXIS2_IN
        Axis2AddressIn = 590

        GenericSizePar = WELVINIA550_GENERIC_PAR
        GenericAddressPar = 0
        Axis1SizePar = WELVINIA550_AXIS1_PAR
        Axis1AddressPar = 128
        Axis2SizePar = WELVINIA550_AXIS2_PAR
        Axis2AddressPar = 320

        AxisNo = 2
        MainForm.WELVINIA550TreeView.Enabled = True
        MainForm.WELVINIA550TreeView.Visible = True
        PALLETEnable = True
        ' All three pallet routines set the same fault flag, so Param_RevSelection gives the three
        ' fieldbus variants the same DMRPC fault columns.
        DMRPC_FaultDetectionEn = True
        MainForm.AX2Panel.Visible = True
        MainForm.Ax2StatusPictureBox.Visible = True
        MainForm.Axis2StatusLabel.Visible = True
        MainForm.RealTime_Charts.DisableTab(MainForm.EthernetIPTabPage)
        MainForm.RealTime_Charts.DisableTab(MainForm.EtherCATTabPage)
        MainForm.RealTime_Charts.DisableTab(MainForm.CanOpenTabPage)
        MainForm.WELVINIA550TreeView.Nodes(0).Text = "Pallet Conveyor Profinet"
        MainForm.WELVINIA550TreeView.Nodes(0).Nodes(0).Text = "Pallet Conveyor Information"
        ' As in the Duet fieldbus variants, the node-address panel on the Information form is
        ' disabled.
        Info.TableLayoutPanel3.Enabled = False
    End Sub

    ''' <summary>
    ''' Identical to Enable_PCProfinet except for which RealTime_Charts tabs are disabled, the
    ''' caption, and the two EtherCAT axis tab controls hidden at the end.
    ''' </summary>
    Public Sub Enable_PCEtherCAT()

        GenericSizeOut = WELVINIA550_GENERIC_OUT
        GenericAddressOut = 640
        Axis1SizeOut = WELVINIA550_AXIS1_OUT
        Axis1AddressOut = 668
        Axis2SizeOut = WELVINIA550_AXIS2_OUT
        Axis2AddressOut = 718

        GenericSizeIn = WELVINIA550_GENERIC_IN
        GenericAddressIn = 512
        Axis1SizeIn = WELVINIA550_AXIS1_IN
        Axis1AddressIn = 540
        Axis2SizeIn = WELVINIA550_AXIS2_IN
        Axis2AddressIn = 590

        GenericSizePar = WELVINIA550_GENERIC_PAR
        GenericAddressPar = 0
        Axis1SizePar = WELVINIA550_AXIS1_PAR
        Axis1AddressPar = 128
        Axis2SizePar = WELVINIA550_AXIS2_PAR
        Axis2AddressPar = 320

        AxisNo = 2
        MainForm.WELVINIA550TreeView.Enabled = True
        MainForm.WELVINIA550TreeView.Visible = True
        PALLETEnable = True
        DMRPC_FaultDetectionEn = True
        MainForm.AX2Panel.Visible = True
        MainForm.Ax2StatusPictureBox.Visible = True
        MainForm.Axis2StatusLabel.Visible = True
        MainForm.RealTime_Charts.DisableTab(MainForm.EthernetIPTabPage)
        MainForm.RealTime_Charts.DisableTab(MainForm.ProfinetTabPage)
        MainForm.RealTime_Charts.DisableTab(MainForm.CanOpenTabPage)
        MainForm.WELVINIA550TreeView.Nodes(0).Text = "Pallet Conveyor EthercCAT"
        MainForm.WELVINIA550TreeView.Nodes(0).Nodes(0).Text = "Pallet Conveyor Information"
        Info.TableLayoutPanel3.Enabled = False
        ' Hiding these two tab controls is the only step this routine has that the other pallet
        ' variants lack.
        MainForm.EthAX1TabControl.Visible = False
        MainForm.EthAX2TabControl.Visible = False
    End Sub

    ''' <summary>
    ''' Identical to Enable_PCProfinet except that EtherCAT instead of EthernetIP is disabled, and
    ''' the caption differs.
    ''' </summary>
    Public Sub Enable_PCEthernetIP()

        GenericSizeOut = WELVINIA550_GENERIC_OUT
        GenericAddressOut = 640
        Axis1SizeOut = WELVINIA550_AXIS1_OUT
        Axis1AddressOut = 668
        Axis2SizeOut = WELVINIA550_AXIS2_OUT
        Axis2AddressOut = 718

        GenericSizeIn = WELVINIA550_GENERIC_IN
        GenericAddressIn = 512
        Axis1SizeIn = WELVINIA550_AXIS1_IN
        Axis1AddressIn = 540
        Axis2SizeIn = WELVINIA550_AXIS2_IN
        Axis2AddressIn = 590

        GenericSizePar = WELVINIA550_GENERIC_PAR
        GenericAddressPar = 0
        Axis1SizePar = WELVINIA550_AXIS1_PAR
        Axis1AddressPar = 128
        Axis2SizePar = WELVINIA550_AXIS2_PAR
        Axis2AddressPar = 320

        AxisNo = 2
        MainForm.WELVINIA550TreeView.Enabled = True
        MainForm.WELVINIA550TreeView.Visible = True
        PALLETEnable = True
        DMRPC_FaultDetectionEn = True
        MainForm.AX2Panel.Visible = True
        MainForm.Ax2StatusPictureBox.Visible = True
        MainForm.Axis2StatusLabel.Visible = True
        MainForm.RealTime_Charts.DisableTab(MainForm.EtherCATTabPage)
        MainForm.RealTime_Charts.DisableTab(MainForm.ProfinetTabPage)
        MainForm.RealTime_Charts.DisableTab(MainForm.CanOpenTabPage)
        MainForm.WELVINIA550TreeView.Nodes(0).Text = "Pallet Conveyor EthernetIP"
        MainForm.WELVINIA550TreeView.Nodes(0).Nodes(0).Text = "Pallet Conveyor Information"
        Info.TableLayoutPanel3.Enabled = False
    End Sub

    ''' <summary>
    ''' Reinterprets a 16-bit word as two's complement: 65535 becomes -1, 32768 becomes -32768, and
    ''' 32767 and below are returned unchanged. Its input is meant to be a word masked to 0..65535
    ''' by LoadParameters or LoadInputs.
    ''' </summary>
    Public Function SignedValue(ByVal Value As Integer) As Integer                                              'Converts the value received from Unsigned Integer to Signed Integer      
        If Value > 32767 Then
            SignedValue = Value - 65536
        Else
            SignedValue = Value
        End If
    End Function

    ''' <summary>
    ''' The 32-bit counterpart of SignedValue, typically applied to a value joined by Build32.
    ''' </summary>
    Public Function SignedValueLong(ByVal Value As Long) As Long
        Dim MaxValue As Long = 65536

        ' 65536 * 65536 is computed in Long and gives 4294967296 (2^32). The threshold MaxValue /
        ' 2 is 2147483648, so 4294967295 becomes -1 while 2147483647 stays as it is.
        MaxValue = MaxValue * 65536
        If Value >= MaxValue / 2 Then
            SignedValueLong = Value - MaxValue
        Else
            SignedValueLong = Value
        End If
    End Function

    ''' <summary>
    ''' Fills Generic_Parameters, Axis1_Parameters and, when AxisNo is 2, Axis2_Parameters. Each
    ''' block is read in equal chunks starting from the start address set by an Enable_* routine. An
    ''' Enable_* call must come first; otherwise every size is 0 and each chunk is a zero-length
    ''' read at address 0.
    ''' </summary>
    Public Sub LoadParameters()
        Dim Value As Object                                                                                     'Variable Value Declaration
        Dim StartAddress, PartSteps, NSteps As Integer                                                          'Variables Declaration

        ' The block index i runs from 0 through AxisNo and matches M_GENERIC, M_AXIS1 and M_AXIS2
        ' in the Select Case.
        For i = 0 To AxisNo
            Select Case i
                Case M_GENERIC
                    NSteps = 2
                    StartAddress = GenericAddressPar
                    ' Integer division splits a block into equal reads. With the standard sizes,
                    ' the device block is 128 \ 2 = 64 words read at 0 and 64, and each axis block
                    ' is 192 \ 3 = 64 words read at 128, 192 and 256 for axis 1, or at 320, 384
                    ' and 448 for axis 2.
                    PartSteps = GenericSizePar \ NSteps
                Case M_AXIS1
                    NSteps = 3
                    StartAddress = Axis1AddressPar
                    PartSteps = Axis1SizePar \ NSteps
                Case M_AXIS2
                    NSteps = 3
                    StartAddress = Axis2AddressPar
                    PartSteps = Axis2SizePar \ NSteps
            End Select

            ' One read per chunk. Chunk j covers offsets j * PartSteps up to (j + 1) * PartSteps -
            ' 1 of the block.
            For j = 0 To NSteps - 1
                ' When the link is down the chunk is skipped without any message, so the arrays
                ' keep their earlier contents.
                If ModbusRTU.m_CONNECTED Then
                    Try
                        ' Example for axis 1, chunk 2: it reads 64 registers from 128 + 2 * 64 =
                        ' 256, which land in Axis1_Parameters(128) to (191).
                        Value = ReadRegisters((StartAddress + j * PartSteps), PartSteps, MainForm)
                    Catch ex As Exception
                        ' Only this one message is logged. Any other exception ends the load
                        ' without a log line, and blocks not yet read keep their old values.
                        If ex.Message = "No Response from Modbus Slave" Then
                            MainForm.ModbusTextBox.AppendText("No Response from Modbus Slave" + Environment.NewLine)
                        End If
                        Exit Sub
                    End Try
                    ' ReadRegisters logs a failed read itself and returns Nothing, which ends
                    ' the load the same way.
                    If Value Is Nothing Then Exit Sub
                    For R = 0 To PartSteps - 1
                        Select Case i

                            Case M_GENERIC
                                ' And &HFFFF keeps the low 16 bits, so a word that arrives as a
                                ' negative number is stored unsigned: -1 becomes 65535.
                                ' SignedValue turns it back when a signed value is needed.
                                Generic_Parameters((R) + (PartSteps * j)) = (Value(R)) And (&HFFFF)         'Masking operation for values Generic
                            Case M_AXIS1
                                If (R + PartSteps * j) = PositionFeedbackOptionAddress Then
                                    Axis1_Parameters((R) + (PartSteps * j)) = (Value(R)) And (&HFFFF)
                                Else
                                    Axis1_Parameters((R) + (PartSteps * j)) = (Value(R)) And (&HFFFF)
                                End If
                            Case M_AXIS2
                                If (R + PartSteps * j) = PositionFeedbackOptionAddress Then
                                    Axis2_Parameters((R) + (PartSteps * j)) = (Value(R)) And (&HFFFF)
                                Else
                                    Axis2_Parameters((R) + (PartSteps * j)) = (Value(R)) And (&HFFFF)
                                End If

                        End Select
                    Next
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Fills the input mirrors in the same chunked way as LoadParameters, reading each block from
    ''' its In start address for the sizes set by an Enable_* routine.
    ''' </summary>
    Public Sub LoadInputs()
        Dim Value As Object                                                                                     'Variable Value Declaration
        Dim StartAddress, PartSteps, NSteps As Integer                                                          'Variables Declaration

        For i = 0 To AxisNo
            Select Case i
                Case M_GENERIC
                    NSteps = 2
                    StartAddress = GenericAddressIn
                    ' 28 \ 2 = 14, so the device inputs come from two reads of 14 words at 512 and
                    ' 526, filling Generic_Inputs(0) to (27).
                    PartSteps = GenericSizeIn \ NSteps
                Case M_AXIS1
                    NSteps = 3
                    StartAddress = Axis1AddressIn
                    ' 50 \ 3 = 16, so axis 1 is read as three 16-word blocks at 540, 556 and 572,
                    ' which fill Axis1_Inputs(0) to (47).
                    PartSteps = Axis1SizeIn \ NSteps
                Case M_AXIS2
                    NSteps = 3
                    StartAddress = Axis2AddressIn
                    ' The same split for axis 2 reads at 590, 606 and 622, filling Axis2_Inputs(0)
                    ' to (47).
                    PartSteps = Axis2SizeIn \ NSteps
            End Select

            For j = 0 To NSteps - 1
                If ModbusRTU.m_CONNECTED Then
                    ' Not wrapped in Try: ReadRegisters logs its own errors instead of throwing, and
                    ' the Nothing it then returns ends the load.
                    Value = ReadRegisters((StartAddress + j * PartSteps), PartSteps, MainForm)              'Read 
                    If Value Is Nothing Then Exit Sub

                    For R = 0 To PartSteps - 1
                        Select Case i
                            Case M_GENERIC
                                ' Val turns the masked word into a Double, which is stored back as
                                ' an Integer, so the range stays 0..65535 as in LoadParameters.
                                Generic_Inputs(R + PartSteps * j) = Val((Value(R)) And (&HFFFF))            'Masking operation for values Generic
                            Case M_AXIS1
                                Axis1_Inputs(R + PartSteps * j) = Val((Value(R)) And (&HFFFF))              'Masking operation for values Axis-1
                            Case M_AXIS2
                                Axis2_Inputs(R + PartSteps * j) = Val((Value(R)) And (&HFFFF))              'Masking operation for values Axis-2
                        End Select
                    Next
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' The low word is masked to 16 bits and the high word is not. For example, low 0x1234 and high
    ''' 2 give 0x21234 = 135732, while high -1 gives -65536 Or low, a negative value.
    ''' </summary>
    Public Function Build32(ByVal low As Integer, ByVal high As Integer) As Long                                ' Build 32 Bit value from 2 16 bit values
        Return (CLng(high) << 16) Or (low And &HFFFFL)
    End Function

    ''' <summary>
    ''' Pads the text from Fault_To_String with spaces on the right to 26 characters, the same as
    ''' PadRight(26). Longer text comes back unchanged.
    ''' </summary>
    Public Function Axis_Label(ByVal Fault_Register As Integer, ByVal Axis As Integer) As String                'Updating the AXIS-1 & 2 Fault list
        Dim temp As String
        Dim diff As Integer
        Dim i As Integer
        temp = Fault_To_String(Fault_Register, Axis)                                                            ' Get axis_label without padding
        If (temp.Length < 26) Then
            diff = 26 - temp.Length
            For i = 1 To diff                                                                                   ' Add padding
                temp = temp + " "
            Next
        End If
        Return temp
    End Function

    Public Sub AdvancedParam_Unlock()
        ' The Password flag switches between the two branches: True unlocks the connection,
        ' address and motor-data fields and adds the advanced tree nodes; False locks them again
        ' and removes the nodes.
        If Password = True Then
            'Connection Parameters
            ConnPar.M_AddressTextBox1.ReadOnly = False
            ConnPar.M_TimeoutTextBox1.ReadOnly = False
            ConnPar.M_BaudRateComboBox.Enabled = True
            ConnPar.M_PortTextBox.ReadOnly = False
            ConnPar.M_AddressTextBox2.ReadOnly = False
            MainForm.RestoreDefaultParametersToolStripMenuItem.Enabled = True
            'Informations
            Info.AddressNumericUpDown.ReadOnly = False
            Info.ModbusBaudComboBox1.Enabled = True
            'Axis-1
            Axis1Data.FeedbackDataTableLayoutPanel.Enabled = True
            Axis1Data.Poles.ReadOnly = False
            Axis1Data.Resistance.ReadOnly = False
            Axis1Data.Inductance.ReadOnly = False
            Axis1Data.Kt.ReadOnly = False
            'Axis-2
            Axis2Data.FeedbackDataTableLayoutPanel.Enabled = True
            Axis2Data.Poles.ReadOnly = False
            Axis2Data.Resistance.ReadOnly = False
            Axis2Data.Inductance.ReadOnly = False
            Axis2Data.Kt.ReadOnly = False

            ' The two-axis tree is checked before the single-axis one, so if PALLETEnable or
            ' WELVINIA550Enable is set, the Duet and Light flags are ignored.
            If PALLETEnable Or WELVINIA550Enable Then
                ' GetNodeCount(True) counts every node, including nested ones. Below 19 nodes the
                ' advanced set is assumed to be missing and is added. Add_TreeNode skips any name
                ' that already exists, so a partial set gets only the missing nodes.
                If MainForm.WELVINIA550TreeView.GetNodeCount(True) < MotorInductanceAddress Then
                    ' Each call looks up its parent by Name. The parents used here
                    ' (WELVINIAInformation, Axis1, Axis2 and the root names) must already exist in
                    ' the tree, otherwise Add_TreeNode throws on the empty search result.
                    Add_TreeNode("WELVINIAInformation", "DeviceParameters", "Device Parameters", MainForm.WELVINIA550TreeView, 2)
                    Add_TreeNode("WELVINIAInformation", "DeviceInput", "Device Input", MainForm.WELVINIA550TreeView, 3)
                    Add_TreeNode("WELVINIAInformation", "DeviceOutput", "Device Output", MainForm.WELVINIA550TreeView, 4)
                    Add_TreeNode("Axis1", "Parameters1", "Parameters", MainForm.WELVINIA550TreeView, 2)
                    Add_TreeNode("Axis1", "Input1", "Input", MainForm.WELVINIA550TreeView, 3)
                    Add_TreeNode("Axis1", "Output1", "Output", MainForm.WELVINIA550TreeView, 4)
                    Add_TreeNode("Axis1", "ConversionFactors1", "Conversion Factors", MainForm.WELVINIA550TreeView, 5)
                    Add_TreeNode("Axis1", "Status_Control1", "Status&Control", MainForm.WELVINIA550TreeView, 6)
                    Add_TreeNode("Axis2", "Parameters2", "Parameters", MainForm.WELVINIA550TreeView, 2)
                    Add_TreeNode("Axis2", "Input2", "Input", MainForm.WELVINIA550TreeView, 3)
                    Add_TreeNode("Axis2", "Output2", "Output", MainForm.WELVINIA550TreeView, 4)
                    Add_TreeNode("Axis2", "ConversionFactors2", "Conversion Factors", MainForm.WELVINIA550TreeView, 5)
                    Add_TreeNode("Axis2", "Status_Control2", "Status&Control", MainForm.WELVINIA550TreeView, 6)
                    ' The last argument is the image index. Dump and Input/Output go under the
                    ' root node, named WELVINIA5/50 in this tree and WELVINIA in the single-axis
                    ' one.
                    Add_TreeNode("WELVINIA5/50", "Dump", "Dump", MainForm.WELVINIA550TreeView, 4)
                    Add_TreeNode("WELVINIA5/50", "Input/Output", "Input/Output", MainForm.WELVINIA550TreeView, 5)
                End If
            ElseIf DUETEnable Or WELVINIALightEnable Then
                ' Same rule for the single-axis tree (Duet, WELVINIA Light), with a threshold of 15.
                If MainForm.WELVINIATreeView.GetNodeCount(True) < MaxCurrentAddress Then
                    Add_TreeNode("WELVINIAInformation", "DeviceParameters", "Device Parameters", MainForm.WELVINIATreeView, 2)
                    Add_TreeNode("WELVINIAInformation", "DeviceInput", "Device Input", MainForm.WELVINIATreeView, 3)
                    Add_TreeNode("WELVINIAInformation", "DeviceOutput", "Device Output", MainForm.WELVINIATreeView, 4)
                    Add_TreeNode("Axis1", "Parameters1", "Parameters", MainForm.WELVINIATreeView, 2)
                    Add_TreeNode("Axis1", "Input1", "Input", MainForm.WELVINIATreeView, 3)
                    Add_TreeNode("Axis1", "Output1", "Output", MainForm.WELVINIATreeView, 4)
                    Add_TreeNode("Axis1", "ConversionFactors1", "Conversion Factors", MainForm.WELVINIATreeView, 5)
                    Add_TreeNode("Axis1", "Status_Control1", "Status&Control", MainForm.WELVINIATreeView, 6)
                    Add_TreeNode("WELVINIA", "Dump", "Dump", MainForm.WELVINIATreeView, 4)
                    Add_TreeNode("WELVINIA", "Input/Output", "Input/Output", MainForm.WELVINIATreeView, 5)
                End If
            End If
        Else
            'Connection Parameters
            ConnPar.M_AddressTextBox1.ReadOnly = True
            ConnPar.M_TimeoutTextBox1.ReadOnly = True
            ConnPar.M_BaudRateComboBox.Enabled = False
            ConnPar.M_PortTextBox.ReadOnly = True
            ConnPar.M_AddressTextBox2.ReadOnly = True
            MainForm.RestoreDefaultParametersToolStripMenuItem.Enabled = False
            'Informations
            Info.AddressNumericUpDown.ReadOnly = True
            Info.ModbusBaudComboBox1.Enabled = False
            'Axis-1 Motor Data
            Axis1Data.FeedbackDataTableLayoutPanel.Enabled = False
            Axis1Data.Poles.ReadOnly = True
            Axis1Data.Resistance.ReadOnly = True
            Axis1Data.Inductance.ReadOnly = True
            Axis1Data.Kt.ReadOnly = True
            'Axis-2 Motor Data
            Axis2Data.FeedbackDataTableLayoutPanel.Enabled = False
            Axis2Data.Poles.ReadOnly = True
            Axis2Data.Resistance.ReadOnly = True
            Axis2Data.Inductance.ReadOnly = True
            Axis2Data.Kt.ReadOnly = True
            ' The same flag order as in the unlock branch decides which tree is trimmed.
            If PALLETEnable Or WELVINIA550Enable Then
                ' Removal uses the same thresholds with >. Remove_Node skips a node that is not
                ' present.
                If MainForm.WELVINIA550TreeView.GetNodeCount(True) > MotorInductanceAddress Then
                    Remove_Node(MainForm.WELVINIA550TreeView)
                End If
            ElseIf DUETEnable Or WELVINIALightEnable Then
                If MainForm.WELVINIATreeView.GetNodeCount(True) > MaxCurrentAddress Then
                    Remove_Node(MainForm.WELVINIATreeView)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stops the WinForms timers by clearing Enabled and asks each form's background task to stop.
    ''' Axis1Run.RunTimer and Axis2Run.RunTimer are not touched here, while EnableAllTimers switches
    ''' them on.
    ''' </summary>
    Public Sub DisableAllTimers()
        WELVINIAInputOutput.InOutTimer.Enabled = False
        DuetInputOutput.InOutTimer.Enabled = False
        MainForm.Timer.Enabled = False
        MainForm.ScopeTimer.Enabled = False
        Axis1Run.Gauge_Timer.Enabled = False
        Axis2Run.Gauge_Timer.Enabled = False
        ' The Stop* calls are not awaited here, so a stopped task may still be finishing its
        ' current step when this routine returns.
        DuetSTOInputOutput.StopInOutLoopAsync()
        Axis1Output.StopRunTask()
        Axis2Output.StopRunTask()
        MainForm.StopCanOpenTask()
        StatusControlAX1.StopStatusControlTask()
        StatusControlAX2.StopStatusControlTask()
        Axis1_ChartTEST.StopChartUpdateTask()
        Axis2_ChartTEST.StopChartUpdateTask()
        AX1Home.StopHomingTask()
        AX2Home.StopHomingTask()
        Info.StopInfoTask()
        Scope.StopScopeTask()
    End Sub

    ''' <summary>
    ''' Only WinForms timers are switched on. None of the tasks stopped in DisableAllTimers (run,
    ''' status control, chart update, homing, info, scope, CANopen) is started again here.
    ''' </summary>
    Public Sub EnableAllTimers()
        WELVINIAInputOutput.InOutTimer.Enabled = True
        DuetInputOutput.InOutTimer.Enabled = True
        MainForm.Timer.Enabled = True
        MainForm.ScopeTimer.Enabled = True
        Axis1Run.RunTimer.Enabled = True
        Axis1Run.Gauge_Timer.Enabled = True
        Axis2Run.RunTimer.Enabled = True
        Axis2Run.Gauge_Timer.Enabled = True
        ' Chart_Test is used here by its class name, which in VB refers to the form's default
        ' instance, not to the Axis1_ChartTEST or Axis2_ChartTEST fields.
        Chart_Test.ChartTest_Timer.Enabled = True
    End Sub

    ''' <summary>
    ''' Lights at most one of the four Ethernet LEDs green and blacks out the rest. The mapping is 0
    ''' to EthLed1, 1 and 2 to EthLed2, 3 to EthLed0 and 4 to EthLed3; any other state turns all
    ''' four black.
    ''' </summary>
    Public Sub STATE_EthIP(State As Integer)
        Dim LedState As Integer = State

        Select Case LedState
            Case 0
                MainForm.EthLed0.Image = My.Resources.Led_Black
                MainForm.EthLed1.Image = My.Resources.Led_Green
                MainForm.EthLed2.Image = My.Resources.Led_Black
                MainForm.EthLed3.Image = My.Resources.Led_Black
            Case 1
                MainForm.EthLed1.Image = My.Resources.Led_Black
                MainForm.EthLed0.Image = My.Resources.Led_Black
                MainForm.EthLed2.Image = My.Resources.Led_Green
                MainForm.EthLed3.Image = My.Resources.Led_Black
            Case 2
                MainForm.EthLed2.Image = My.Resources.Led_Green
                MainForm.EthLed0.Image = My.Resources.Led_Black
                MainForm.EthLed1.Image = My.Resources.Led_Black
                MainForm.EthLed3.Image = My.Resources.Led_Black
            Case 3
                MainForm.EthLed0.Image = My.Resources.Led_Green
                MainForm.EthLed1.Image = My.Resources.Led_Black
                MainForm.EthLed2.Image = My.Resources.Led_Black
                MainForm.EthLed3.Image = My.Resources.Led_Black
            Case 4
                MainForm.EthLed3.Image = My.Resources.Led_Green
                MainForm.EthLed0.Image = My.Resources.Led_Black
                MainForm.EthLed1.Image = My.Resources.Led_Black
                MainForm.EthLed2.Image = My.Resources.Led_Black
            Case Else
                MainForm.EthLed0.Image = My.Resources.Led_Black
                MainForm.EthLed1.Image = My.Resources.Led_Black
                MainForm.EthLed2.Image = My.Resources.Led_Black
                MainForm.EthLed3.Image = My.Resources.Led_Black
        End Select
    End Sub

    ''' <summary>
    ''' Formats a numeric firmware version with dots. With four digits, 1234 becomes 1.23.4; with
    ''' five digits, 10203 becomes 1.02.03. For other lengths, or while MainForm is hidden, no
    ''' branch assigns ris1 and Nothing is returned.
    ''' </summary>
    Public Function Point_FirmwareVersion(ByVal value As Object) As String                                      'Point FirmwareVersion  
        Dim ris1 As String
        Dim fw_ver As Integer
        Dim fw_ver_to_string As String

        If MainForm.Visible = True Then
            ' CInt throws if value cannot be converted, and a negative number brings its minus
            ' sign in as one of the characters.
            fw_ver = CInt(value)
            fw_ver_to_string = fw_ver.ToString()
            Dim FW_Array(fw_ver_to_string.Length) As String
            ' Each digit becomes its own one-character string, so the dots can be placed by
            ' position.
            If fw_ver_to_string.Length >= 4 Then
                For i = 0 To fw_ver_to_string.Length - 1
                    FW_Array(i) = fw_ver_to_string.Substring(i, 1)
                Next
                If fw_ver_to_string.Length = 4 Then
                    ris1 = FW_Array(0) + "." + FW_Array(1) + FW_Array(2) + "." + FW_Array(3)
                ElseIf fw_ver_to_string.Length = 5 Then
                    ris1 = FW_Array(0) + "." + FW_Array(1) + FW_Array(2) + "." + FW_Array(3) + FW_Array(4)
                End If
            End If
        End If
        Return ris1
    End Function

    ''' <summary>
    ''' Adds a child node under the first node whose Name matches FatherNode, searching the whole
    ''' tree, unless a node with the Name NewNode already exists anywhere in the tree.
    ''' </summary>
    Public Sub Add_TreeNode(ByVal FatherNode As String, ByVal NewNode As String, ByVal NewNodeText As String, ByVal myTreeView As TreeView, ByVal ImIndex As Integer) 'Add Node To TreeView
        Dim NodesArray(1) As TreeNode
        ' Nodes.Find matches on Name (the key), not on the displayed Text, and returns an empty
        ' array when nothing matches.
        Dim NodeToBeExpanded() As TreeNode = myTreeView.Nodes.Find(FatherNode, True)
        Dim FoundNodes() As TreeNode = myTreeView.Nodes.Find(NewNode, True)

        ' The duplicate check covers the whole tree, not just FatherNode, so two parents cannot
        ' each get a child with the same Name.
        If FoundNodes.Length <= 0 Then                                                                          'Verify if the element isn't present into TreeView
            NodesArray(0) = New TreeNode(NewNodeText)
            NodesArray(0).Name = NewNode
            ' Setting both image indexes keeps the icon unchanged when the node is selected.
            NodesArray(0).SelectedImageIndex = ImIndex
            NodesArray(0).ImageIndex = ImIndex
            ' If FatherNode is not found, NodeToBeExpanded is empty and indexing (0) throws
            ' IndexOutOfRangeException.
            NodeToBeExpanded(0).Nodes.Add(NodesArray(0))
        End If
    End Sub

    ''' <summary>
    ''' Removes the advanced nodes by Name; a node that is not there (the advanced ones are added
    ''' only in admin mode) is skipped. Offline mode removes a different set, including the
    ''' Status_Control and Input/Output nodes.
    ''' </summary>
    Public Sub Remove_Node(ByVal tree As TreeView) 'Remove Node To TreeView
        ' On Error Resume Next makes a failed (0) index on an empty Find result a no-op and
        ' carries on with the next line, so one absent node does not stop the others from being
        ' removed.
        On Error Resume Next
        If OfflineActive = False Then
            tree.Nodes.Find("DeviceParameters", True)(0).Remove()
            tree.Nodes.Find("DeviceInput", True)(0).Remove()
            tree.Nodes.Find("DeviceOutput", True)(0).Remove()
            tree.Nodes.Find("Parameters1", True)(0).Remove()
            tree.Nodes.Find("Input1", True)(0).Remove()
            tree.Nodes.Find("Output1", True)(0).Remove()
            tree.Nodes.Find("Dump", True)(0).Remove()
            If (PALLETEnable Or WELVINIA550Enable) Then
                tree.Nodes.Find("Parameters2", True)(0).Remove()
                tree.Nodes.Find("Input2", True)(0).Remove()
                tree.Nodes.Find("Output2", True)(0).Remove()
            End If
        Else
            tree.Nodes.Find("DeviceInput", True)(0).Remove()
            tree.Nodes.Find("DeviceOutput", True)(0).Remove()
            tree.Nodes.Find("Input1", True)(0).Remove()
            tree.Nodes.Find("Output1", True)(0).Remove()
            tree.Nodes.Find("Status_Control1", True)(0).Remove()
            tree.Nodes.Find("Dump", True)(0).Remove()
            tree.Nodes.Find("Input/Output", True)(0).Remove()
            If (PALLETEnable Or WELVINIA550Enable) Then
                tree.Nodes.Find("Input2", True)(0).Remove()
                tree.Nodes.Find("Output2", True)(0).Remove()
                tree.Nodes.Find("Status_Control2", True)(0).Remove()
            ElseIf DUETEnable Then
                tree.Nodes.Find("Homing1", True)(0).Remove()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Refuses while either axis has bit 0 of output word 49 set in the cached output arrays.
    ''' Otherwise, after a Yes, it writes 0 and then 1 to register 515, with a 100 ms pause between.
    ''' Everything goes through ReadRegisters and WriteSingleRegister, so it follows the same CAN or
    ''' Modbus routing.
    ''' </summary>
    Public Sub Restore_Default_Parameters()
        If ModbusRTU.m_CONNECTED Then
            ' This reads Axis1_Outputs and Axis2_Outputs as last filled, not fresh values from the
            ' drive.
            If ((Axis1_Outputs(49) And &H1) Or (Axis2_Outputs(49) And &H1)) Then
                MsgBox("Disable the Motors before Restoring Parameters!")
            Else
                If MsgBox("Are you sure to Restore to Default?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    Dim memValue As New VariantType
                    Dim val As Object
                    val = memValue
                    ' The read result is used only as a scratch array to hold the value to write.
                    ' If it returns Nothing (offline, disconnected or failed), the routine returns
                    ' before anything is written.
                    val = ReadRegisters(512, 3, MainForm)
                    If val Is Nothing Then Exit Sub
                    val(0) = &H0 ' Load Default Flag
                    ' Register 515 is in the device input block, so WriteSingleRegister also
                    ' stores each value in Generic_Inputs(3), which holds 1 after the sequence.
                    WriteSingleRegister(515, val(0), MainForm)
                    ' The 100 ms pause puts the second write to 515 a fixed time after the first.
                    Threading.Thread.Sleep(100)
                    val(0) = &H1 ' Save To Flash Flag
                    WriteSingleRegister(515, val(0), MainForm)
                    MsgBox("Default parameters loaded")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads Value consecutive registers starting at Address. When CAN is active it uses
    ''' SDO_Upload, otherwise ReadHoldingRegisters. The result is Nothing when offline,
    ''' disconnected, or after a logged error, and LoadParameters, LoadInputs and
    ''' Restore_Default_Parameters all end early on Nothing.
    ''' </summary>
    Public Function ReadRegisters(ByVal Address As Integer, ByVal Value As Integer, ByVal main As MainForm) As Integer()
        On Error GoTo L0
        Dim Output As Integer()

        ' And here is not short-circuiting, so both operands are evaluated. Offline mode wins over
        ' a live connection.
        If OfflineActive = False And ModbusRTU.m_CONNECTED Then
            If Can_Open.CanCOM_Active Then
                ' CShort limits the count to 32767; a larger count raises an error, which the
                ' handler logs.
                Output = Can_Open.SDO_Upload(Address, CShort(Value), "INIT", main)
            Else
                Output = ModbusRTU.m_srv.ReadHoldingRegisters(Address, Value)
            End If
            Return Output
        Else
            Output = Nothing
            Return Output
        End If
        Exit Function

' Errors from either transport arrive here through On Error GoTo. The message goes to MainForm's
' log box and the function returns its default, Nothing.
L0:
        Dim E As Exception

        If TypeOf Err.GetException() Is Exception Then
            E = Err.GetException()
            MainForm.ModbusTextBox.AppendText(E.Message & Environment.NewLine)
        End If
    End Function

    ''' <summary>
    ''' Writes one register through CAN or Modbus, then copies the value into the matching cache
    ''' array. Unlike ReadRegisters it checks only OfflineActive, not ModbusRTU.m_CONNECTED.
    ''' </summary>
    Public Sub WriteSingleRegister(ByVal Address As Integer, ByVal Value As Integer, ByVal main As MainForm)
        If OfflineActive = False Then
            If Can_Open.CanCOM_Active Then
                Try
                    ' Convert.ToInt16 throws OverflowException for values above 32767, such as a
                    ' word read back as 65535, which leads to the retry below.
                    Can_Open.SDO_Download(Address, Convert.ToInt16(Value), "INIT", main)
                Catch ex As Exception
                    ' The retry runs only for that OverflowException. SignedValue then turns 65535
                    ' into -1, which fits Int16. Any other failure is only logged.
                    If TypeOf ex Is OverflowException Then
                        Can_Open.SDO_Download(Address, Convert.ToInt16(SignedValue(Value)), "INIT", main)
                    Else
                        main.ModbusTextBox.AppendText(ex.Message & Environment.NewLine)
                    End If
                End Try
            Else
                ' On the Modbus path there is no Try, so an exception goes to the caller before
                ' the cache below is updated.
                ModbusRTU.m_srv.WriteSingleRegister(Address, Value)
            End If
            ' The cache is updated after either path returns, including after a CAN failure that
            ' was only logged. Address 515 goes to Generic_Inputs(3) and 200 goes to
            ' Axis1_Parameters(72). Addresses from 640 up (the output blocks) are not stored.
            If Address < 128 Then
                Generic_Parameters(Address) = Value
            ElseIf Address >= 128 And Address < 320 Then
                Axis1_Parameters(Address - 128) = Value
            ElseIf Address >= 320 And Address < 512 Then
                Axis2_Parameters(Address - 320) = Value
            ElseIf Address >= 512 And Address < 540 Then
                Generic_Inputs(Address - 512) = Value
            ElseIf Address >= 540 And Address < 590 Then
                Axis1_Inputs(Address - 540) = Value
            ElseIf Address >= 590 And Address < 640 Then
                Axis2_Inputs(Address - 590) = Value
            End If
        End If
    End Sub

    ''' <summary>
    ''' Block write with the same routing as WriteSingleRegister. The whole array goes through one
    ''' SDO_Download or WriteMultipleRegisters call, and there is no Int16 overflow retry on the CAN
    ''' path.
    ''' </summary>
    Public Sub WriteMultipleRegisters(ByVal Address As Integer, ByVal Value() As Integer, ByVal main As MainForm)
        If OfflineActive = False Then
            If Can_Open.CanCOM_Active Then
                ' Exceptions from either transport are not caught here, so they reach the caller
                ' and the cache loop below does not run.
                Can_Open.SDO_Download(Address, Value, "INIT", main)
            Else
                ModbusRTU.m_srv.WriteMultipleRegisters(Address, Value)
            End If

            ' Each element is stored by its own address, so a write that crosses a block boundary
            ' is split correctly. For example, two values at 638 land in Axis2_Inputs(48) and
            ' (49), and anything at 640 or above is not stored.
            For i = 0 To Value.Length - 1
                If (Address + i) < 128 Then
                    Generic_Parameters(Address + i) = Value(i)
                ElseIf (Address + i >= 128 And Address + i < 320) Then
                    Axis1_Parameters(Address + i - 128) = Value(i)
                ElseIf (Address + i >= 320 And Address + i < 512) Then
                    Axis2_Parameters(Address + i - 320) = Value(i)
                ElseIf (Address + i >= 512 And Address + i < 540) Then
                    Generic_Inputs(Address + i - 512) = Value(i)
                ElseIf (Address + i >= 540 And Address + i < 590) Then
                    Axis1_Inputs(Address + i - 540) = Value(i)
                ElseIf (Address + i >= 590 And Address + i < 640) Then
                    Axis2_Inputs(Address + i - 590) = Value(i)
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' The font size is the smaller side of the container divided by 35, with 8 as the minimum. A
    ''' 700 x 420 container gives 420 / 35 = 12.
    ''' </summary>
    Public Sub AdjustFontSize(ByVal control As Control, ByVal containerSize As System.Drawing.Size)
        Dim newFontSize As Single = Math.Min(containerSize.Width, containerSize.Height) / 35.0F
        newFontSize = Math.Max(newFontSize, 8)
        ' The font is replaced only when the size changes by more than 0.1, so repeated resize
        ' events of the same size do not create a new Font each time.
        If Math.Abs(control.Font.Size - newFontSize) > 0.1F Then
            control.Font = New Font(control.Font.FontFamily, newFontSize)
        End If
    End Sub

    ''' <summary>
    ''' The same rule with divisor 80 and minimum 5. A 1600 x 900 container gives 900 / 80 = 11.25.
    ''' </summary>
    Public Sub MainAdjustFontSize(ByVal control As Control, ByVal containerSize As System.Drawing.Size)
        Dim newFontSize As Single = Math.Min(containerSize.Width, containerSize.Height) / 80.0F
        newFontSize = Math.Max(newFontSize, 5)
        If Math.Abs(control.Font.Size - newFontSize) > 0.1F Then
            control.Font = New Font(control.Font.FontFamily, newFontSize)
        End If
    End Sub

    ''' <summary>
    ''' Only hides the second splitter panel, the splitter picture and the stop button. Nothing in
    ''' this routine makes them visible again.
    ''' </summary>
    Public Sub EnableORDisableControls(ByVal main As MainForm)
        main.SplitContainer1.Panel2.Visible = False
        main.SplitterPictureBox.Visible = False
        main.StopAxisButton.Visible = False
    End Sub
    '----------------------------------------------------------------------------------------------------------------------------------------------------------------
    Public Sub Read_DriveScaler(scalerType As String)
        ' Reads the column named scalerType from the Device_Parameters table. Row i is taken as
        ' the scaler for register i, so rows are distributed over the nine blocks in order.
        ' Field(Of Decimal) throws on a null cell.
        Dim scaler_data() As Decimal = SQLiteDB.Ottieni_Dato("Device_Parameters", scalerType).AsEnumerable().Select(Function(row) row.Field(Of Decimal)(scalerType)).ToArray
        ' The offset within the current block despite its name. It is reset at each block's last
        ' row and incremented otherwise, so row 130 lands in Axis1_ParametersScaler(2).
        Dim index_Axis1 As Integer = 0

        For i As Integer = 0 To scaler_data.Length - 1
            If i < 128 Then
                ' Convert.ToInt32 on a Decimal rounds to the nearest integer, with halves going to
                ' the even neighbour.
                Generic_ParametersScaler(index_Axis1) = Convert.ToInt32(scaler_data.ElementAt(i))
            End If

            If i >= 128 And i < 320 Then
                Axis1_ParametersScaler(index_Axis1) = Convert.ToInt32(scaler_data.ElementAt(i))
            End If

            If i >= 320 And i < 512 Then
                Axis2_ParametersScaler(index_Axis1) = Convert.ToInt32(scaler_data.ElementAt(i))
            End If

            If i >= 512 And i < 540 Then
                Generic_InputScaler(index_Axis1) = Convert.ToInt32(scaler_data.ElementAt(i))
            End If

            If i >= 540 And i < 590 Then
                Axis1_InputScaler(index_Axis1) = Convert.ToInt32(scaler_data.ElementAt(i))
            End If

            If i >= 590 And i < 640 Then
                Axis2_InputScaler(index_Axis1) = Convert.ToInt32(scaler_data.ElementAt(i))
            End If

            If i >= 640 And i < 668 Then
                Generic_OutputScaler(index_Axis1) = Convert.ToInt32(scaler_data.ElementAt(i))
            End If

            If i >= 668 And i < 718 Then
                Axis1_OutputScaler(index_Axis1) = Convert.ToInt32(scaler_data.ElementAt(i))
            End If

            If i >= 718 And i < 768 Then
                Axis2_OutputScaler(index_Axis1) = Convert.ToInt32(scaler_data.ElementAt(i))
            End If

            ' These row numbers are each block's start minus one (128, 320, 512, 540, 590, 640,
            ' 668, 718, 768). Rows past 767 match no range and are dropped. If there are fewer
            ' rows, the remaining slots keep their earlier values.
            If i = 127 Or i = 319 Or i = 511 Or i = 539 Or i = 589 Or i = 639 Or i = 667 Or i = 717 Or i = 767 Then
                index_Axis1 = 0
            Else
                index_Axis1 += 1
            End If
        Next
    End Sub

    ''' <summary>
    ''' Returns the column named faultType from the Drive_Fault table as a string array, one entry
    ''' per row in table order. A null cell becomes Nothing in the array.
    ''' </summary>
    Public Function Read_FaultType(faultType As String) As String()
        Return SQLiteDB.Ottieni_Dato("Drive_Fault", faultType).AsEnumerable().Select(Function(row) row.Field(Of String)(faultType)).ToArray
    End Function

    ''' <summary>
    ''' Picks four column names from RevNumber and the device flags, then loads the scaler arrays
    ''' and the fault list with them. It should be called after an Enable_* routine. If none of the
    ''' tested flags is set, the strings keep their earlier values and the two reads still run with
    ''' them.
    ''' </summary>
    Public Sub Param_RevSelection()

        ' Revision 0 and any revision other than 1 get the same choices; only revision 1 switches
        ' the Duet device to the Rev1 columns and turns on STOEnable.
        Select Case RevNumber
            Case 0
                If DUETEnable Then
                    DisplayMode = "Display Duet"
                    DriveParameterType = "Parameter Duet"
                    ScalingFactorType = "Scaler Duet Rev0"

                    ' Among the Duet fault flags, CAN is tested first, then ECS, then Profinet or
                    ' EthernetIP. If none is set, DriveFAULTType keeps its previous value.
                    If DUETCanOpen_FaultDetectionEn Then
                        DriveFAULTType = "DuetADCAN Fault"
                    ElseIf DuetECS_FaultDetectionEn Then
                        DriveFAULTType = "DuetADECS Fault"
                    ElseIf DuetProfiNet_FaultDetectionEn Or DuetEthernetIP_FaultDetectionEn Then
                        DriveFAULTType = "DuetADPN Fault"
                    End If

                ElseIf WELVINIA550Enable Then
                    DisplayMode = "Display"
                    DriveParameterType = "Parameter"
                    ' The WELVINIA550 and pallet branches share the plain Scaler column and differ
                    ' in their display, parameter and fault columns.
                    ScalingFactorType = "Scaler"
                    DriveFAULTType = "WELVINIA Fault"
                ElseIf WELVINIALightEnable Then
                    DisplayMode = "Display WELVINIALight"
                    DriveParameterType = "Parameter WELVINIALight"
                    ScalingFactorType = "Scaler WELVINIALight"
                    DriveFAULTType = "WELVINIALight Fault"
                ElseIf PALLETEnable Then
                    DisplayMode = "Display PC"
                    DriveParameterType = "Parameter PC"
                    ScalingFactorType = "Scaler"
                    DriveFAULTType = "DMRPC Fault"
                End If

            ' In this branch the pallet check comes before WELVINIA550; in the other two branches
            ' it comes last, which matters only if more than one flag is set.
            Case 1
                If DUETEnable Then
                    DisplayMode = "Display Duet"
                    DriveParameterType = "Parameter Duet Rev1"
                    ScalingFactorType = "Scaler Duet Rev1"
                    STOEnable = True

                    If DUETCanOpen_FaultDetectionEn Then
                        DriveFAULTType = "DuetADCAN Fault Rev1"
                    ElseIf DuetECS_FaultDetectionEn Then
                        DriveFAULTType = "DuetADECS Fault Rev1"
                    ElseIf DuetProfiNet_FaultDetectionEn Or DuetEthernetIP_FaultDetectionEn Then
                        DriveFAULTType = "DuetADPN Fault Rev1"
                    End If
                    ' Revision 1 renames the bit-14 checkbox on the axis-1 status form; nothing
                    ' here sets the label back for other revisions.
                    StatusControlAX1.s_Bit14_CheckBox.Text = "STO Status"
                ElseIf PALLETEnable Then
                    DisplayMode = "Display PC"
                    DriveParameterType = "Parameter PC"
                    ScalingFactorType = "Scaler"
                    DriveFAULTType = "DMRPC Fault"

                ElseIf WELVINIA550Enable Then
                    DisplayMode = "Display"
                    DriveParameterType = "Parameter"
                    ScalingFactorType = "Scaler"
                    DriveFAULTType = "WELVINIA Fault"
                ElseIf WELVINIALightEnable Then
                    DisplayMode = "Display WELVINIALight"
                    DriveParameterType = "Parameter WELVINIALight"
                    ScalingFactorType = "Scaler WELVINIALight"
                    DriveFAULTType = "WELVINIALight Fault"
                End If

            Case Else
                If DUETEnable Then
                    DisplayMode = "Display Duet"
                    DriveParameterType = "Parameter Duet"
                    ScalingFactorType = "Scaler Duet Rev0"
                    If DUETCanOpen_FaultDetectionEn Then
                        DriveFAULTType = "DuetADCAN Fault"
                    ElseIf DuetECS_FaultDetectionEn Then
                        DriveFAULTType = "DuetADECS Fault"
                    ElseIf DuetProfiNet_FaultDetectionEn Or DuetEthernetIP_FaultDetectionEn Then
                        DriveFAULTType = "DuetADPN Fault"
                    End If
                ElseIf WELVINIA550Enable Then
                    DisplayMode = "Display"
                    DriveParameterType = "Parameter"
                    ScalingFactorType = "Scaler"
                    DriveFAULTType = "WELVINIA Fault"
                ElseIf WELVINIALightEnable Then
                    DisplayMode = "Display WELVINIALight"
                    DriveParameterType = "Parameter WELVINIALight"
                    ScalingFactorType = "Scaler WELVINIALight"
                    DriveFAULTType = "WELVINIALight Fault"
                ElseIf PALLETEnable Then
                    DisplayMode = "Display PC"
                    DriveParameterType = "Parameter PC"
                    ScalingFactorType = "Scaler"
                    DriveFAULTType = "DMRPC Fault"
                End If
        End Select
        ' Both reads run after the Select, so every branch ends by reloading the scalers and
        ' faults from the columns it chose.
        Read_DriveScaler(ScalingFactorType)
        MotorDrive_Faults = Read_FaultType(DriveFAULTType)

    End Sub

    ''' <summary>
    ''' Stores a 32-bit parameter as two consecutive words of the axis-1 cache, aVal(0) at index and
    ''' aVal(1) at index + 1. Only Axis1_Parameters is updated, whatever the axis.
    ''' </summary>
    Public Sub RefreshArray_Parameters32Bit(ByVal index As Integer, ByVal aVal As Object)
        Axis1_Parameters(index) = aVal(0)
        Axis1_Parameters(index + 1) = aVal(1)
    End Sub

    ''' <summary>
    ''' Stores a single word in the axis-1 cache, with no masking.
    ''' </summary>
    Public Sub RefreshArray_Parameters16Bit(ByVal index As Integer, ByVal aVal As Integer)
        Axis1_Parameters(index) = aVal
    End Sub

    ''' <summary>
    ''' Reads only the cached Axis1_Parameters, so the values it uses are those last filled by
    ''' LoadParameters or by the Write routines.
    ''' </summary>
    Public Function Check_UserUnit() As (Integer, Integer, Integer)
        Dim MotorType As Integer = Axis1_Parameters(104) + (Axis1_Parameters(105) >> 16)
        Dim SensorResolutionInMeter As Integer = Axis1_Parameters(106) + (Axis1_Parameters(107) >> 16)
        Dim PositionConversionFactorNumerator As Integer = Axis1_Parameters(108) + (Axis1_Parameters(109) >> 16)
        Dim PositionConversionFactorDenominator As Integer = Axis1_Parameters(110) + (Axis1_Parameters(111) >> 16)
        Dim VelocityConversionFactorNumerator As Integer = Axis1_Parameters(112) + (Axis1_Parameters(113) >> 16)
        Dim VelocityConversionFactorDenominator As Integer = Axis1_Parameters(114) + (Axis1_Parameters(115) >> 16)
        Dim EncoderLPR As Integer = Axis1_Parameters(EncoderLPRAddress) + (Axis1_Parameters(EncoderLPRAddress + 1) >> 16)

        Dim Value1 As Double
        Dim Value2 As Double

        Value1 = EncoderLPR / 60
        Value2 = EncoderLPR / 60

    End Function
End Module
