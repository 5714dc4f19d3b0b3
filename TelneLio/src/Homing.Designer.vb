<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Homing
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Homing))
        Me.HomingGroupBox = New System.Windows.Forms.GroupBox()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.HomeTypeSelection = New MetroFramework.Controls.MetroComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.HomingParamTable = New System.Windows.Forms.TableLayoutPanel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.HomingCurrentThresholdTime = New DevExpress.XtraEditors.TextEdit()
        Me.HomingCurrentThreshold = New DevExpress.XtraEditors.TextEdit()
        Me.HTimeout = New DevExpress.XtraEditors.TextEdit()
        Me.HAcc = New DevExpress.XtraEditors.TextEdit()
        Me.HSpeed1 = New DevExpress.XtraEditors.TextEdit()
        Me.HSpeed2 = New DevExpress.XtraEditors.TextEdit()
        Me.HOffset = New DevExpress.XtraEditors.TextEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.RefreshButton = New DevExpress.XtraEditors.SimpleButton()
        Me.ResetAbsPOS = New DevExpress.XtraEditors.CheckEdit()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Help_Homing = New MetroFramework.Controls.MetroButton()
        Me.Homing_ModeDisplay = New System.Windows.Forms.PictureBox()
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.HomeStatus = New DevExpress.XtraEditors.TextEdit()
        Me.Help_HomingMode = New MetroFramework.Controls.MetroButton()
        Me.StopButton = New DevExpress.XtraEditors.SimpleButton()
        Me.StartButton = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.TitleTextBox = New System.Windows.Forms.RichTextBox()
        Me.DescriptionTextBox = New System.Windows.Forms.RichTextBox()
        Me.Homing_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.BehaviorManager1 = New DevExpress.Utils.Behaviors.BehaviorManager(Me.components)
        Me.HomingToolTip = New MetroFramework.Components.MetroToolTip()
        Me.HomingGroupBox.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.HomingParamTable.SuspendLayout()
        CType(Me.HomingCurrentThresholdTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HomingCurrentThreshold.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HTimeout.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HAcc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HSpeed1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HSpeed2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HOffset.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResetAbsPOS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.Homing_ModeDisplay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.HomeStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'HomingGroupBox
        '
        Me.HomingGroupBox.Controls.Add(Me.SplitContainer1)
        Me.HomingGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HomingGroupBox.Font = New System.Drawing.Font("Segoe UI Light", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HomingGroupBox.Location = New System.Drawing.Point(0, 0)
        Me.HomingGroupBox.Name = "HomingGroupBox"
        Me.HomingGroupBox.Size = New System.Drawing.Size(784, 384)
        Me.HomingGroupBox.TabIndex = 0
        Me.HomingGroupBox.TabStop = False
        Me.HomingGroupBox.Text = "Homing"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 30)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer3)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(778, 351)
        Me.SplitContainer1.SplitterDistance = 300
        Me.SplitContainer1.TabIndex = 0
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.TableLayoutPanel1)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.GroupBox1)
        Me.SplitContainer3.Size = New System.Drawing.Size(300, 351)
        Me.SplitContainer3.SplitterDistance = 40
        Me.SplitContainer3.TabIndex = 0
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 65.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label15, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.HomeTypeSelection, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(300, 40)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label15.Location = New System.Drawing.Point(3, 10)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(99, 20)
        Me.Label15.TabIndex = 157
        Me.Label15.Text = "Home Type:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HomeTypeSelection
        '
        Me.HomeTypeSelection.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HomeTypeSelection.FormattingEnabled = True
        Me.HomeTypeSelection.ItemHeight = 23
        Me.HomeTypeSelection.Location = New System.Drawing.Point(108, 5)
        Me.HomeTypeSelection.Name = "HomeTypeSelection"
        Me.HomeTypeSelection.Size = New System.Drawing.Size(189, 29)
        Me.HomeTypeSelection.Style = MetroFramework.MetroColorStyle.Red
        Me.HomeTypeSelection.TabIndex = 51
        Me.HomeTypeSelection.UseSelectable = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.HomingParamTable)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(300, 307)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Parameters"
        '
        'HomingParamTable
        '
        Me.HomingParamTable.ColumnCount = 3
        Me.HomingParamTable.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 46.0!))
        Me.HomingParamTable.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.0!))
        Me.HomingParamTable.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.HomingParamTable.Controls.Add(Me.Label17, 0, 7)
        Me.HomingParamTable.Controls.Add(Me.HomingCurrentThresholdTime, 1, 6)
        Me.HomingParamTable.Controls.Add(Me.HomingCurrentThreshold, 1, 5)
        Me.HomingParamTable.Controls.Add(Me.HTimeout, 1, 4)
        Me.HomingParamTable.Controls.Add(Me.HAcc, 1, 0)
        Me.HomingParamTable.Controls.Add(Me.HSpeed1, 1, 1)
        Me.HomingParamTable.Controls.Add(Me.HSpeed2, 1, 2)
        Me.HomingParamTable.Controls.Add(Me.HOffset, 1, 3)
        Me.HomingParamTable.Controls.Add(Me.Label1, 0, 0)
        Me.HomingParamTable.Controls.Add(Me.Label2, 0, 1)
        Me.HomingParamTable.Controls.Add(Me.Label3, 0, 2)
        Me.HomingParamTable.Controls.Add(Me.Label4, 0, 3)
        Me.HomingParamTable.Controls.Add(Me.Label5, 0, 4)
        Me.HomingParamTable.Controls.Add(Me.Label6, 0, 5)
        Me.HomingParamTable.Controls.Add(Me.Label7, 0, 6)
        Me.HomingParamTable.Controls.Add(Me.Label8, 2, 0)
        Me.HomingParamTable.Controls.Add(Me.Label9, 2, 1)
        Me.HomingParamTable.Controls.Add(Me.Label10, 2, 2)
        Me.HomingParamTable.Controls.Add(Me.Label11, 2, 3)
        Me.HomingParamTable.Controls.Add(Me.Label12, 2, 4)
        Me.HomingParamTable.Controls.Add(Me.Label13, 2, 5)
        Me.HomingParamTable.Controls.Add(Me.Label14, 2, 6)
        Me.HomingParamTable.Controls.Add(Me.RefreshButton, 2, 8)
        Me.HomingParamTable.Controls.Add(Me.ResetAbsPOS, 1, 7)
        Me.HomingParamTable.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HomingParamTable.Location = New System.Drawing.Point(3, 25)
        Me.HomingParamTable.Name = "HomingParamTable"
        Me.HomingParamTable.RowCount = 9
        Me.HomingParamTable.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.HomingParamTable.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.HomingParamTable.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.HomingParamTable.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.HomingParamTable.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.HomingParamTable.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.HomingParamTable.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.HomingParamTable.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.HomingParamTable.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.HomingParamTable.Size = New System.Drawing.Size(294, 279)
        Me.HomingParamTable.TabIndex = 0
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Segoe UI Light", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label17.Location = New System.Drawing.Point(3, 210)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(129, 30)
        Me.Label17.TabIndex = 157
        Me.Label17.Text = "Reset Absolute Position"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HomingToolTip.SetToolTip(Me.Label17, "Reset Multiturn and Singleturn position on homing process")
        '
        'HomingCurrentThresholdTime
        '
        Me.HomingCurrentThresholdTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HomingCurrentThresholdTime.EditValue = "0"
        Me.HomingCurrentThresholdTime.Location = New System.Drawing.Point(138, 183)
        Me.HomingCurrentThresholdTime.Name = "HomingCurrentThresholdTime"
        Me.HomingCurrentThresholdTime.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.HomingCurrentThresholdTime.Properties.Appearance.Options.UseFont = True
        Me.HomingCurrentThresholdTime.Properties.Appearance.Options.UseTextOptions = True
        Me.HomingCurrentThresholdTime.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.HomingCurrentThresholdTime.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HomingCurrentThresholdTime.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.HomingCurrentThresholdTime.Properties.MaskSettings.Set("mask", "f")
        Me.HomingCurrentThresholdTime.Size = New System.Drawing.Size(64, 24)
        Me.HomingCurrentThresholdTime.TabIndex = 69
        Me.HomingToolTip.SetToolTip(Me.HomingCurrentThresholdTime, "How many time, current have to stay over the current theshold")
        '
        'HomingCurrentThreshold
        '
        Me.HomingCurrentThreshold.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HomingCurrentThreshold.EditValue = "0"
        Me.HomingCurrentThreshold.Location = New System.Drawing.Point(138, 153)
        Me.HomingCurrentThreshold.Name = "HomingCurrentThreshold"
        Me.HomingCurrentThreshold.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.HomingCurrentThreshold.Properties.Appearance.Options.UseFont = True
        Me.HomingCurrentThreshold.Properties.Appearance.Options.UseTextOptions = True
        Me.HomingCurrentThreshold.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.HomingCurrentThreshold.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HomingCurrentThreshold.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.HomingCurrentThreshold.Properties.MaskSettings.Set("mask", "f")
        Me.HomingCurrentThreshold.Size = New System.Drawing.Size(64, 24)
        Me.HomingCurrentThreshold.TabIndex = 68
        Me.HomingToolTip.SetToolTip(Me.HomingCurrentThreshold, "It refers to the percentage of the set maximum current.")
        '
        'HTimeout
        '
        Me.HTimeout.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HTimeout.EditValue = "0"
        Me.HTimeout.Location = New System.Drawing.Point(138, 123)
        Me.HTimeout.Name = "HTimeout"
        Me.HTimeout.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.HTimeout.Properties.Appearance.Options.UseFont = True
        Me.HTimeout.Properties.Appearance.Options.UseTextOptions = True
        Me.HTimeout.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.HTimeout.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HTimeout.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.HTimeout.Properties.MaskSettings.Set("mask", "f")
        Me.HTimeout.Size = New System.Drawing.Size(64, 24)
        Me.HTimeout.TabIndex = 60
        '
        'HAcc
        '
        Me.HAcc.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HAcc.EditValue = "0"
        Me.HAcc.Location = New System.Drawing.Point(138, 3)
        Me.HAcc.Name = "HAcc"
        Me.HAcc.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.HAcc.Properties.Appearance.Options.UseFont = True
        Me.HAcc.Properties.Appearance.Options.UseTextOptions = True
        Me.HAcc.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.HAcc.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HAcc.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.HAcc.Properties.MaskSettings.Set("mask", "f")
        Me.HAcc.Size = New System.Drawing.Size(64, 24)
        Me.HAcc.TabIndex = 58
        '
        'HSpeed1
        '
        Me.HSpeed1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HSpeed1.EditValue = "0"
        Me.HSpeed1.Location = New System.Drawing.Point(138, 33)
        Me.HSpeed1.Name = "HSpeed1"
        Me.HSpeed1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.HSpeed1.Properties.Appearance.Options.UseFont = True
        Me.HSpeed1.Properties.Appearance.Options.UseTextOptions = True
        Me.HSpeed1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.HSpeed1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HSpeed1.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.HSpeed1.Properties.MaskSettings.Set("mask", "f")
        Me.HSpeed1.Size = New System.Drawing.Size(64, 24)
        Me.HSpeed1.TabIndex = 54
        '
        'HSpeed2
        '
        Me.HSpeed2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HSpeed2.EditValue = "0"
        Me.HSpeed2.Location = New System.Drawing.Point(138, 63)
        Me.HSpeed2.Name = "HSpeed2"
        Me.HSpeed2.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.HSpeed2.Properties.Appearance.Options.UseFont = True
        Me.HSpeed2.Properties.Appearance.Options.UseTextOptions = True
        Me.HSpeed2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.HSpeed2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HSpeed2.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.HSpeed2.Properties.MaskSettings.Set("mask", "f")
        Me.HSpeed2.Size = New System.Drawing.Size(64, 24)
        Me.HSpeed2.TabIndex = 56
        '
        'HOffset
        '
        Me.HOffset.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HOffset.EditValue = "0"
        Me.HOffset.Location = New System.Drawing.Point(138, 93)
        Me.HOffset.Name = "HOffset"
        Me.HOffset.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.HOffset.Properties.Appearance.Options.UseFont = True
        Me.HOffset.Properties.Appearance.Options.UseTextOptions = True
        Me.HOffset.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.HOffset.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HOffset.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.HOffset.Properties.MaskSettings.Set("mask", "f")
        Me.HOffset.Size = New System.Drawing.Size(64, 24)
        Me.HOffset.TabIndex = 52
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Light", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1.Location = New System.Drawing.Point(3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(129, 30)
        Me.Label1.TabIndex = 143
        Me.Label1.Text = "Homing Acceleration:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HomingToolTip.SetToolTip(Me.Label1, "Homing Acceleration")
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Light", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2.Location = New System.Drawing.Point(3, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(129, 30)
        Me.Label2.TabIndex = 144
        Me.Label2.Text = "Homing Speed 1 - Switch Search:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HomingToolTip.SetToolTip(Me.Label2, "Homing Speed 1 - Switch Search")
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Light", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label3.Location = New System.Drawing.Point(3, 60)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(129, 30)
        Me.Label3.TabIndex = 145
        Me.Label3.Text = "Homing Speed 2 - Index Search:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HomingToolTip.SetToolTip(Me.Label3, "Homing Speed 2 - Index Search")
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Light", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label4.Location = New System.Drawing.Point(3, 95)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(129, 19)
        Me.Label4.TabIndex = 146
        Me.Label4.Text = "Home Offset:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HomingToolTip.SetToolTip(Me.Label4, "Home Offset")
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Light", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label5.Location = New System.Drawing.Point(3, 120)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(129, 30)
        Me.Label5.TabIndex = 147
        Me.Label5.Text = "Homing Timeout Period:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HomingToolTip.SetToolTip(Me.Label5, "Homing Timeout Period")
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI Light", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label6.Location = New System.Drawing.Point(3, 150)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(129, 30)
        Me.Label6.TabIndex = 148
        Me.Label6.Text = "Homing Current Threshold:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HomingToolTip.SetToolTip(Me.Label6, "Homing Current Threshold")
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI Light", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label7.Location = New System.Drawing.Point(3, 180)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(129, 30)
        Me.Label7.TabIndex = 149
        Me.Label7.Text = "Homing Current Threshold Time:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HomingToolTip.SetToolTip(Me.Label7, "Homing Current Threshold Time")
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.Label8.Location = New System.Drawing.Point(208, 5)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(63, 20)
        Me.Label8.TabIndex = 150
        Me.Label8.Text = "user unit"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.Label9.Location = New System.Drawing.Point(208, 35)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(63, 20)
        Me.Label9.TabIndex = 151
        Me.Label9.Text = "user unit"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.Label10.Location = New System.Drawing.Point(208, 65)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(63, 20)
        Me.Label10.TabIndex = 152
        Me.Label10.Text = "user unit"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.Label11.Location = New System.Drawing.Point(208, 95)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(63, 20)
        Me.Label11.TabIndex = 153
        Me.Label11.Text = "user unit"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.Label12.Location = New System.Drawing.Point(208, 125)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(15, 20)
        Me.Label12.TabIndex = 154
        Me.Label12.Text = "s"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.Label13.Location = New System.Drawing.Point(208, 155)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(21, 20)
        Me.Label13.TabIndex = 155
        Me.Label13.Text = "%"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HomingToolTip.SetToolTip(Me.Label13, "It refers to the percentage of the set maximum current.")
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.Label14.Location = New System.Drawing.Point(208, 185)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(27, 20)
        Me.Label14.TabIndex = 156
        Me.Label14.Text = "ms"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.HomingToolTip.SetToolTip(Me.Label14, "How many time, current have to stay over the current theshold")
        '
        'RefreshButton
        '
        Me.RefreshButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RefreshButton.ImageOptions.Image = CType(resources.GetObject("RefreshButton.ImageOptions.Image"), System.Drawing.Image)
        Me.RefreshButton.Location = New System.Drawing.Point(216, 253)
        Me.RefreshButton.Name = "RefreshButton"
        Me.RefreshButton.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.RefreshButton.Size = New System.Drawing.Size(75, 23)
        Me.RefreshButton.TabIndex = 127
        Me.RefreshButton.Text = "Refresh"
        Me.HomingToolTip.SetToolTip(Me.RefreshButton, "Refresh Parameters")
        '
        'ResetAbsPOS
        '
        Me.ResetAbsPOS.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.ResetAbsPOS.Location = New System.Drawing.Point(138, 215)
        Me.ResetAbsPOS.Name = "ResetAbsPOS"
        Me.ResetAbsPOS.Properties.Caption = ""
        Me.ResetAbsPOS.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ResetAbsPOS.Size = New System.Drawing.Size(64, 20)
        Me.ResetAbsPOS.TabIndex = 19
        Me.HomingToolTip.SetToolTip(Me.ResetAbsPOS, "Reset Multiturn and Singleturn position on homing process")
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
        Me.SplitContainer2.Panel1.Controls.Add(Me.TableLayoutPanel2)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.SplitContainer4)
        Me.SplitContainer2.Size = New System.Drawing.Size(474, 351)
        Me.SplitContainer2.SplitterDistance = 210
        Me.SplitContainer2.TabIndex = 0
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel3, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Homing_ModeDisplay, 0, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.19048!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 83.80952!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(474, 210)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Help_Homing, 1, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(468, 28)
        Me.TableLayoutPanel3.TabIndex = 1
        '
        'Help_Homing
        '
        Me.Help_Homing.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Help_Homing.BackgroundImage = My.Resources.Resources.icons8_aiuto_96
        Me.Help_Homing.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Help_Homing.Location = New System.Drawing.Point(444, 3)
        Me.Help_Homing.Name = "Help_Homing"
        Me.Help_Homing.Size = New System.Drawing.Size(21, 21)
        Me.Help_Homing.TabIndex = 3
        Me.HomingToolTip.SetToolTip(Me.Help_Homing, "Functional description")
        Me.Help_Homing.UseSelectable = True
        '
        'Homing_ModeDisplay
        '
        Me.Homing_ModeDisplay.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Homing_ModeDisplay.Image = CType(resources.GetObject("Homing_ModeDisplay.Image"), System.Drawing.Image)
        Me.Homing_ModeDisplay.Location = New System.Drawing.Point(3, 37)
        Me.Homing_ModeDisplay.Name = "Homing_ModeDisplay"
        Me.Homing_ModeDisplay.Size = New System.Drawing.Size(468, 170)
        Me.Homing_ModeDisplay.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Homing_ModeDisplay.TabIndex = 4
        Me.Homing_ModeDisplay.TabStop = False
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer4.Name = "SplitContainer4"
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.Controls.Add(Me.GroupBox2)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.GroupBox3)
        Me.SplitContainer4.Size = New System.Drawing.Size(474, 137)
        Me.SplitContainer4.SplitterDistance = 208
        Me.SplitContainer4.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TableLayoutPanel4)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(208, 137)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Controls"
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 3
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 43.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 43.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.Label16, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.HomeStatus, 2, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Help_HomingMode, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.StopButton, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.StartButton, 1, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(3, 25)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 2
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(202, 109)
        Me.TableLayoutPanel4.TabIndex = 0
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label16.Location = New System.Drawing.Point(31, 61)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(80, 40)
        Me.Label16.TabIndex = 158
        Me.Label16.Text = "Homing Status:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HomeStatus
        '
        Me.HomeStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HomeStatus.EditValue = "0"
        Me.HomeStatus.Location = New System.Drawing.Point(117, 69)
        Me.HomeStatus.Name = "HomeStatus"
        Me.HomeStatus.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.HomeStatus.Properties.Appearance.Options.UseFont = True
        Me.HomeStatus.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HomeStatus.Size = New System.Drawing.Size(82, 24)
        Me.HomeStatus.TabIndex = 34
        '
        'Help_HomingMode
        '
        Me.Help_HomingMode.BackgroundImage = My.Resources.Resources.icons8_aiuto_96
        Me.Help_HomingMode.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Help_HomingMode.Location = New System.Drawing.Point(3, 57)
        Me.Help_HomingMode.Name = "Help_HomingMode"
        Me.Help_HomingMode.Size = New System.Drawing.Size(21, 21)
        Me.Help_HomingMode.TabIndex = 4
        Me.HomingToolTip.SetToolTip(Me.Help_HomingMode, "Homing status encoding")
        Me.Help_HomingMode.UseSelectable = True
        '
        'StopButton
        '
        Me.StopButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.StopButton.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StopButton.Appearance.ForeColor = System.Drawing.Color.Black
        Me.StopButton.Appearance.Options.UseFont = True
        Me.StopButton.Appearance.Options.UseForeColor = True
        Me.StopButton.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.StopButton.AppearanceHovered.ForeColor = System.Drawing.Color.Black
        Me.StopButton.AppearanceHovered.Options.UseBackColor = True
        Me.StopButton.AppearanceHovered.Options.UseForeColor = True
        Me.StopButton.AppearancePressed.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.StopButton.AppearancePressed.Options.UseBackColor = True
        Me.StopButton.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.BottomCenter
        Me.StopButton.Location = New System.Drawing.Point(118, 9)
        Me.StopButton.Name = "StopButton"
        Me.StopButton.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.StopButton.Size = New System.Drawing.Size(80, 35)
        Me.StopButton.TabIndex = 12
        Me.StopButton.Text = "Stop"
        '
        'StartButton
        '
        Me.StartButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.StartButton.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartButton.Appearance.ForeColor = System.Drawing.Color.Black
        Me.StartButton.Appearance.Options.UseFont = True
        Me.StartButton.Appearance.Options.UseForeColor = True
        Me.StartButton.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.StartButton.AppearanceHovered.ForeColor = System.Drawing.Color.Black
        Me.StartButton.AppearanceHovered.Options.UseBackColor = True
        Me.StartButton.AppearanceHovered.Options.UseForeColor = True
        Me.StartButton.AppearancePressed.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.StartButton.AppearancePressed.Options.UseBackColor = True
        Me.StartButton.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.BottomCenter
        Me.StartButton.Location = New System.Drawing.Point(31, 9)
        Me.StartButton.Name = "StartButton"
        Me.StartButton.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[True]
        Me.StartButton.Size = New System.Drawing.Size(80, 35)
        Me.StartButton.TabIndex = 11
        Me.StartButton.Text = "Start"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TableLayoutPanel5)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox3.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(262, 137)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Description"
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 1
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.TitleTextBox, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.DescriptionTextBox, 0, 1)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(3, 25)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 2
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(256, 109)
        Me.TableLayoutPanel5.TabIndex = 1
        '
        'TitleTextBox
        '
        Me.TitleTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TitleTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TitleTextBox.Font = New System.Drawing.Font("Segoe UI Light", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleTextBox.Location = New System.Drawing.Point(3, 3)
        Me.TitleTextBox.Name = "TitleTextBox"
        Me.TitleTextBox.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.TitleTextBox.Size = New System.Drawing.Size(250, 26)
        Me.TitleTextBox.TabIndex = 1
        Me.TitleTextBox.Text = "Text"
        '
        'DescriptionTextBox
        '
        Me.DescriptionTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DescriptionTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DescriptionTextBox.Font = New System.Drawing.Font("Segoe UI Light", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionTextBox.Location = New System.Drawing.Point(3, 35)
        Me.DescriptionTextBox.Name = "DescriptionTextBox"
        Me.DescriptionTextBox.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.DescriptionTextBox.Size = New System.Drawing.Size(250, 71)
        Me.DescriptionTextBox.TabIndex = 0
        Me.DescriptionTextBox.Text = "Text"
        '
        'Homing_Timer
        '
        Me.Homing_Timer.Interval = 1000
        '
        'HomingToolTip
        '
        Me.HomingToolTip.Style = MetroFramework.MetroColorStyle.Blue
        Me.HomingToolTip.StyleManager = Nothing
        Me.HomingToolTip.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'Homing
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 384)
        Me.ControlBox = False
        Me.Controls.Add(Me.HomingGroupBox)
        Me.Name = "Homing"
        Me.ShowIcon = False
        Me.HomingGroupBox.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.HomingParamTable.ResumeLayout(False)
        Me.HomingParamTable.PerformLayout()
        CType(Me.HomingCurrentThresholdTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HomingCurrentThreshold.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HTimeout.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HAcc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HSpeed1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HSpeed2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HOffset.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResetAbsPOS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        CType(Me.Homing_ModeDisplay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer4.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        CType(Me.HomeStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents HomingGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents HomeTypeSelection As MetroFramework.Controls.MetroComboBox
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents HomingParamTable As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Help_Homing As MetroFramework.Controls.MetroButton
    Friend WithEvents SplitContainer4 As System.Windows.Forms.SplitContainer
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents StartButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents StopButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents HomeStatus As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Homing_ModeDisplay As System.Windows.Forms.PictureBox
    Friend WithEvents HAcc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents HSpeed1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents HSpeed2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents HOffset As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DescriptionTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents HomingCurrentThresholdTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents HomingCurrentThreshold As DevExpress.XtraEditors.TextEdit
    Friend WithEvents HTimeout As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Homing_Timer As System.Windows.Forms.Timer
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Help_HomingMode As MetroFramework.Controls.MetroButton
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TitleTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents BehaviorManager1 As DevExpress.Utils.Behaviors.BehaviorManager
    Friend WithEvents RefreshButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents HomingToolTip As MetroFramework.Components.MetroToolTip
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents ResetAbsPOS As DevExpress.XtraEditors.CheckEdit
End Class
