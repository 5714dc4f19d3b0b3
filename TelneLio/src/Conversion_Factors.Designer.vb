<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Conversion_Factors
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Conversion_Factors))
        Me.HelpPosConvFacButton = New MetroFramework.Controls.MetroButton()
        Me.HelpVelConvFacButton = New MetroFramework.Controls.MetroButton()
        Me.HelpAccConvFacButton = New MetroFramework.Controls.MetroButton()
        Me.ConvFacToolTip = New MetroFramework.Components.MetroToolTip()
        Me.CalculateButton = New DevExpress.XtraEditors.SimpleButton()
        Me.HelpGRatioConvFacButton = New MetroFramework.Controls.MetroButton()
        Me.PosGroupBox = New System.Windows.Forms.GroupBox()
        Me.PosTableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PosNumNumericUpDown = New DevExpress.XtraEditors.TextEdit()
        Me.PosDenNumericUpDown = New DevExpress.XtraEditors.TextEdit()
        Me.ConvFacSplitContainer0 = New System.Windows.Forms.SplitContainer()
        Me.ConvFacSplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.ConvFacGroupBox2 = New System.Windows.Forms.GroupBox()
        Me.UnitTableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.USelGroupControl = New DevExpress.XtraEditors.GroupControl()
        Me.USelTableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.MetroLabel11 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel10 = New MetroFramework.Controls.MetroLabel()
        Me.UnitPos_Selection = New MetroFramework.Controls.MetroComboBox()
        Me.UnitVel_Selection = New MetroFramework.Controls.MetroComboBox()
        Me.UnitAcc_Selection = New MetroFramework.Controls.MetroComboBox()
        Me.MetroLabel9 = New MetroFramework.Controls.MetroLabel()
        Me.FInfoGroupControl = New DevExpress.XtraEditors.GroupControl()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.InfoText = New DevExpress.XtraEditors.TextEdit()
        Me.MTypeGroupControl = New DevExpress.XtraEditors.GroupControl()
        Me.MTypeTableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.MTypeMetroComboBox = New MetroFramework.Controls.MetroComboBox()
        Me.ConvFacGroupBox0 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.VelGroupBox = New System.Windows.Forms.GroupBox()
        Me.VelTableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.VelNumNumericUpDown = New DevExpress.XtraEditors.TextEdit()
        Me.VelDenNumericUpDown = New DevExpress.XtraEditors.TextEdit()
        Me.AccGroupBox = New System.Windows.Forms.GroupBox()
        Me.AccTableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.AccNumNumericUpDown = New DevExpress.XtraEditors.TextEdit()
        Me.AccDenNumericUpDown = New DevExpress.XtraEditors.TextEdit()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.ConvFacGroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GRatioTableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.Radius = New DevExpress.XtraEditors.TextEdit()
        Me.GearRatio = New DevExpress.XtraEditors.TextEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.MotorPictureBox = New System.Windows.Forms.PictureBox()
        Me.BehaviorManager1 = New DevExpress.Utils.Behaviors.BehaviorManager(Me.components)
        Me.PosGroupBox.SuspendLayout()
        Me.PosTableLayoutPanel.SuspendLayout()
        CType(Me.PosNumNumericUpDown.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PosDenNumericUpDown.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConvFacSplitContainer0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ConvFacSplitContainer0.Panel1.SuspendLayout()
        Me.ConvFacSplitContainer0.Panel2.SuspendLayout()
        Me.ConvFacSplitContainer0.SuspendLayout()
        CType(Me.ConvFacSplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ConvFacSplitContainer1.Panel1.SuspendLayout()
        Me.ConvFacSplitContainer1.Panel2.SuspendLayout()
        Me.ConvFacSplitContainer1.SuspendLayout()
        Me.ConvFacGroupBox2.SuspendLayout()
        Me.UnitTableLayoutPanel.SuspendLayout()
        CType(Me.USelGroupControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.USelGroupControl.SuspendLayout()
        Me.USelTableLayoutPanel.SuspendLayout()
        CType(Me.FInfoGroupControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FInfoGroupControl.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.InfoText.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MTypeGroupControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MTypeGroupControl.SuspendLayout()
        Me.MTypeTableLayoutPanel.SuspendLayout()
        Me.ConvFacGroupBox0.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.VelGroupBox.SuspendLayout()
        Me.VelTableLayoutPanel.SuspendLayout()
        CType(Me.VelNumNumericUpDown.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VelDenNumericUpDown.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AccGroupBox.SuspendLayout()
        Me.AccTableLayoutPanel.SuspendLayout()
        CType(Me.AccNumNumericUpDown.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccDenNumericUpDown.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.ConvFacGroupBox1.SuspendLayout()
        Me.GRatioTableLayoutPanel.SuspendLayout()
        CType(Me.Radius.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GearRatio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MotorPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'HelpPosConvFacButton
        '
        Me.HelpPosConvFacButton.BackgroundImage = My.Resources.Resources.icons8_aiuto_96
        Me.HelpPosConvFacButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HelpPosConvFacButton.Location = New System.Drawing.Point(3, 3)
        Me.HelpPosConvFacButton.Name = "HelpPosConvFacButton"
        Me.HelpPosConvFacButton.Size = New System.Drawing.Size(30, 30)
        Me.HelpPosConvFacButton.TabIndex = 2
        Me.ConvFacToolTip.SetToolTip(Me.HelpPosConvFacButton, "What a Position Coversion Factor is?")
        Me.HelpPosConvFacButton.UseSelectable = True
        '
        'HelpVelConvFacButton
        '
        Me.HelpVelConvFacButton.BackgroundImage = My.Resources.Resources.icons8_aiuto_96
        Me.HelpVelConvFacButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HelpVelConvFacButton.Location = New System.Drawing.Point(3, 3)
        Me.HelpVelConvFacButton.Name = "HelpVelConvFacButton"
        Me.HelpVelConvFacButton.Size = New System.Drawing.Size(30, 30)
        Me.HelpVelConvFacButton.TabIndex = 3
        Me.ConvFacToolTip.SetToolTip(Me.HelpVelConvFacButton, "What a Velocity Coversion Factor is?")
        Me.HelpVelConvFacButton.UseSelectable = True
        '
        'HelpAccConvFacButton
        '
        Me.HelpAccConvFacButton.BackgroundImage = My.Resources.Resources.icons8_aiuto_96
        Me.HelpAccConvFacButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HelpAccConvFacButton.Location = New System.Drawing.Point(3, 3)
        Me.HelpAccConvFacButton.Name = "HelpAccConvFacButton"
        Me.HelpAccConvFacButton.Size = New System.Drawing.Size(30, 30)
        Me.HelpAccConvFacButton.TabIndex = 3
        Me.ConvFacToolTip.SetToolTip(Me.HelpAccConvFacButton, "What a Acceleration Coversion Factor is?")
        Me.HelpAccConvFacButton.UseSelectable = True
        '
        'ConvFacToolTip
        '
        Me.ConvFacToolTip.Style = MetroFramework.MetroColorStyle.Blue
        Me.ConvFacToolTip.StyleManager = Nothing
        Me.ConvFacToolTip.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'CalculateButton
        '
        Me.CalculateButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CalculateButton.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalculateButton.Appearance.Options.UseFont = True
        Me.CalculateButton.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.CalculateButton.AppearanceHovered.Options.UseForeColor = True
        Me.CalculateButton.ImageOptions.Image = CType(resources.GetObject("CalculateButton.ImageOptions.Image"), System.Drawing.Image)
        Me.CalculateButton.Location = New System.Drawing.Point(452, 69)
        Me.CalculateButton.Name = "CalculateButton"
        Me.CalculateButton.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.CalculateButton.Size = New System.Drawing.Size(81, 29)
        Me.CalculateButton.TabIndex = 116
        Me.CalculateButton.Text = "Apply"
        Me.ConvFacToolTip.SetToolTip(Me.CalculateButton, "Press, to send data to the drive")
        '
        'HelpGRatioConvFacButton
        '
        Me.HelpGRatioConvFacButton.BackgroundImage = My.Resources.Resources.icons8_aiuto_96
        Me.HelpGRatioConvFacButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HelpGRatioConvFacButton.Location = New System.Drawing.Point(3, 3)
        Me.HelpGRatioConvFacButton.Name = "HelpGRatioConvFacButton"
        Me.HelpGRatioConvFacButton.Size = New System.Drawing.Size(30, 29)
        Me.HelpGRatioConvFacButton.TabIndex = 3
        Me.HelpGRatioConvFacButton.UseSelectable = True
        '
        'PosGroupBox
        '
        Me.PosGroupBox.Controls.Add(Me.PosTableLayoutPanel)
        Me.PosGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PosGroupBox.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.PosGroupBox.Location = New System.Drawing.Point(3, 3)
        Me.PosGroupBox.Name = "PosGroupBox"
        Me.PosGroupBox.Size = New System.Drawing.Size(253, 108)
        Me.PosGroupBox.TabIndex = 0
        Me.PosGroupBox.TabStop = False
        Me.PosGroupBox.Text = "Position:"
        '
        'PosTableLayoutPanel
        '
        Me.PosTableLayoutPanel.ColumnCount = 3
        Me.PosTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.PosTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.PosTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.PosTableLayoutPanel.Controls.Add(Me.Label7, 1, 1)
        Me.PosTableLayoutPanel.Controls.Add(Me.Label4, 1, 0)
        Me.PosTableLayoutPanel.Controls.Add(Me.PosNumNumericUpDown, 2, 0)
        Me.PosTableLayoutPanel.Controls.Add(Me.PosDenNumericUpDown, 2, 1)
        Me.PosTableLayoutPanel.Controls.Add(Me.HelpPosConvFacButton, 0, 0)
        Me.PosTableLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PosTableLayoutPanel.Location = New System.Drawing.Point(3, 23)
        Me.PosTableLayoutPanel.Name = "PosTableLayoutPanel"
        Me.PosTableLayoutPanel.RowCount = 2
        Me.PosTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.PosTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.PosTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.PosTableLayoutPanel.Size = New System.Drawing.Size(247, 82)
        Me.PosTableLayoutPanel.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.Label7.Location = New System.Drawing.Point(57, 51)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(38, 20)
        Me.Label7.TabIndex = 147
        Me.Label7.Text = "Den:"
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.Label4.Location = New System.Drawing.Point(52, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 20)
        Me.Label4.TabIndex = 146
        Me.Label4.Text = "Num:"
        '
        'PosNumNumericUpDown
        '
        Me.PosNumNumericUpDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PosNumNumericUpDown.EditValue = "0,0"
        Me.PosNumNumericUpDown.Location = New System.Drawing.Point(101, 8)
        Me.PosNumNumericUpDown.Name = "PosNumNumericUpDown"
        Me.PosNumNumericUpDown.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.PosNumNumericUpDown.Properties.Appearance.Options.UseFont = True
        Me.PosNumNumericUpDown.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PosNumNumericUpDown.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PosNumNumericUpDown.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PosNumNumericUpDown.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.PosNumNumericUpDown.Properties.MaskSettings.Set("mask", "d")
        Me.PosNumNumericUpDown.Properties.UseMaskAsDisplayFormat = True
        Me.PosNumNumericUpDown.Properties.ValidateOnEnterKey = True
        Me.PosNumNumericUpDown.Size = New System.Drawing.Size(143, 24)
        Me.PosNumNumericUpDown.TabIndex = 104
        '
        'PosDenNumericUpDown
        '
        Me.PosDenNumericUpDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PosDenNumericUpDown.EditValue = "0"
        Me.PosDenNumericUpDown.Location = New System.Drawing.Point(101, 49)
        Me.PosDenNumericUpDown.Name = "PosDenNumericUpDown"
        Me.PosDenNumericUpDown.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.PosDenNumericUpDown.Properties.Appearance.Options.UseFont = True
        Me.PosDenNumericUpDown.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PosDenNumericUpDown.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PosDenNumericUpDown.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.PosDenNumericUpDown.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.PosDenNumericUpDown.Properties.MaskSettings.Set("mask", "d")
        Me.PosDenNumericUpDown.Properties.UseMaskAsDisplayFormat = True
        Me.PosDenNumericUpDown.Properties.ValidateOnEnterKey = True
        Me.PosDenNumericUpDown.Size = New System.Drawing.Size(143, 24)
        Me.PosDenNumericUpDown.TabIndex = 106
        '
        'ConvFacSplitContainer0
        '
        Me.ConvFacSplitContainer0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ConvFacSplitContainer0.Location = New System.Drawing.Point(0, 0)
        Me.ConvFacSplitContainer0.Name = "ConvFacSplitContainer0"
        Me.ConvFacSplitContainer0.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'ConvFacSplitContainer0.Panel1
        '
        Me.ConvFacSplitContainer0.Panel1.Controls.Add(Me.ConvFacSplitContainer1)
        '
        'ConvFacSplitContainer0.Panel2
        '
        Me.ConvFacSplitContainer0.Panel2.Controls.Add(Me.TableLayoutPanel2)
        Me.ConvFacSplitContainer0.Size = New System.Drawing.Size(784, 384)
        Me.ConvFacSplitContainer0.SplitterDistance = 245
        Me.ConvFacSplitContainer0.TabIndex = 4
        '
        'ConvFacSplitContainer1
        '
        Me.ConvFacSplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ConvFacSplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ConvFacSplitContainer1.Name = "ConvFacSplitContainer1"
        Me.ConvFacSplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'ConvFacSplitContainer1.Panel1
        '
        Me.ConvFacSplitContainer1.Panel1.Controls.Add(Me.ConvFacGroupBox2)
        '
        'ConvFacSplitContainer1.Panel2
        '
        Me.ConvFacSplitContainer1.Panel2.Controls.Add(Me.ConvFacGroupBox0)
        Me.ConvFacSplitContainer1.Size = New System.Drawing.Size(784, 245)
        Me.ConvFacSplitContainer1.SplitterDistance = 99
        Me.ConvFacSplitContainer1.TabIndex = 0
        '
        'ConvFacGroupBox2
        '
        Me.ConvFacGroupBox2.BackColor = System.Drawing.Color.White
        Me.ConvFacGroupBox2.Controls.Add(Me.UnitTableLayoutPanel)
        Me.ConvFacGroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ConvFacGroupBox2.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.ConvFacGroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.ConvFacGroupBox2.Name = "ConvFacGroupBox2"
        Me.ConvFacGroupBox2.Size = New System.Drawing.Size(784, 99)
        Me.ConvFacGroupBox2.TabIndex = 0
        Me.ConvFacGroupBox2.TabStop = False
        Me.ConvFacGroupBox2.Text = "Unit Selection:"
        '
        'UnitTableLayoutPanel
        '
        Me.UnitTableLayoutPanel.ColumnCount = 3
        Me.UnitTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.UnitTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.UnitTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.UnitTableLayoutPanel.Controls.Add(Me.USelGroupControl, 2, 0)
        Me.UnitTableLayoutPanel.Controls.Add(Me.FInfoGroupControl, 1, 0)
        Me.UnitTableLayoutPanel.Controls.Add(Me.MTypeGroupControl, 0, 0)
        Me.UnitTableLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UnitTableLayoutPanel.Location = New System.Drawing.Point(3, 25)
        Me.UnitTableLayoutPanel.Name = "UnitTableLayoutPanel"
        Me.UnitTableLayoutPanel.RowCount = 1
        Me.UnitTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.UnitTableLayoutPanel.Size = New System.Drawing.Size(778, 71)
        Me.UnitTableLayoutPanel.TabIndex = 0
        '
        'USelGroupControl
        '
        Me.USelGroupControl.Appearance.BackColor = System.Drawing.Color.White
        Me.USelGroupControl.Appearance.BorderColor = System.Drawing.Color.White
        Me.USelGroupControl.Appearance.Options.UseBackColor = True
        Me.USelGroupControl.Appearance.Options.UseBorderColor = True
        Me.USelGroupControl.AppearanceCaption.BackColor = System.Drawing.Color.Transparent
        Me.USelGroupControl.AppearanceCaption.BorderColor = System.Drawing.Color.Firebrick
        Me.USelGroupControl.AppearanceCaption.Font = New System.Drawing.Font("Segoe UI Light", 10.0!, System.Drawing.FontStyle.Bold)
        Me.USelGroupControl.AppearanceCaption.ForeColor = System.Drawing.Color.White
        Me.USelGroupControl.AppearanceCaption.Options.UseBackColor = True
        Me.USelGroupControl.AppearanceCaption.Options.UseBorderColor = True
        Me.USelGroupControl.AppearanceCaption.Options.UseFont = True
        Me.USelGroupControl.AppearanceCaption.Options.UseForeColor = True
        Me.USelGroupControl.AppearanceCaption.Options.UseTextOptions = True
        Me.USelGroupControl.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.USelGroupControl.CaptionImageOptions.Image = CType(resources.GetObject("USelGroupControl.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.USelGroupControl.CaptionLocation = DevExpress.Utils.Locations.Top
        Me.USelGroupControl.Controls.Add(Me.USelTableLayoutPanel)
        Me.USelGroupControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.USelGroupControl.GroupStyle = DevExpress.Utils.GroupStyle.Card
        Me.USelGroupControl.Location = New System.Drawing.Point(313, 3)
        Me.USelGroupControl.Name = "USelGroupControl"
        Me.USelGroupControl.Size = New System.Drawing.Size(462, 65)
        Me.USelGroupControl.TabIndex = 2
        Me.USelGroupControl.Text = "Unit Selection:"
        '
        'USelTableLayoutPanel
        '
        Me.USelTableLayoutPanel.ColumnCount = 6
        Me.USelTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.15152!))
        Me.USelTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.18182!))
        Me.USelTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.15152!))
        Me.USelTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.18182!))
        Me.USelTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.15152!))
        Me.USelTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.18182!))
        Me.USelTableLayoutPanel.Controls.Add(Me.MetroLabel11, 4, 0)
        Me.USelTableLayoutPanel.Controls.Add(Me.MetroLabel10, 2, 0)
        Me.USelTableLayoutPanel.Controls.Add(Me.UnitPos_Selection, 1, 0)
        Me.USelTableLayoutPanel.Controls.Add(Me.UnitVel_Selection, 3, 0)
        Me.USelTableLayoutPanel.Controls.Add(Me.UnitAcc_Selection, 5, 0)
        Me.USelTableLayoutPanel.Controls.Add(Me.MetroLabel9, 0, 0)
        Me.USelTableLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.USelTableLayoutPanel.Location = New System.Drawing.Point(0, 22)
        Me.USelTableLayoutPanel.Name = "USelTableLayoutPanel"
        Me.USelTableLayoutPanel.RowCount = 1
        Me.USelTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.USelTableLayoutPanel.Size = New System.Drawing.Size(462, 43)
        Me.USelTableLayoutPanel.TabIndex = 0
        '
        'MetroLabel11
        '
        Me.MetroLabel11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel11.AutoSize = True
        Me.MetroLabel11.Location = New System.Drawing.Point(311, 12)
        Me.MetroLabel11.Name = "MetroLabel11"
        Me.MetroLabel11.Size = New System.Drawing.Size(64, 19)
        Me.MetroLabel11.TabIndex = 6
        Me.MetroLabel11.Text = "Acceleration:"
        '
        'MetroLabel10
        '
        Me.MetroLabel10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel10.AutoSize = True
        Me.MetroLabel10.Location = New System.Drawing.Point(161, 12)
        Me.MetroLabel10.Name = "MetroLabel10"
        Me.MetroLabel10.Size = New System.Drawing.Size(56, 19)
        Me.MetroLabel10.TabIndex = 5
        Me.MetroLabel10.Text = "Velocity:"
        '
        'UnitPos_Selection
        '
        Me.UnitPos_Selection.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UnitPos_Selection.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.UnitPos_Selection.FontWeight = MetroFramework.MetroComboBoxWeight.Light
        Me.UnitPos_Selection.FormattingEnabled = True
        Me.UnitPos_Selection.ItemHeight = 23
        Me.UnitPos_Selection.Items.AddRange(New Object() {"User Defined", "Count", "Round", "Radiant", "Meters", "Millimeters"})
        Me.UnitPos_Selection.Location = New System.Drawing.Point(73, 7)
        Me.UnitPos_Selection.Name = "UnitPos_Selection"
        Me.UnitPos_Selection.Size = New System.Drawing.Size(78, 29)
        Me.UnitPos_Selection.Style = MetroFramework.MetroColorStyle.Red
        Me.UnitPos_Selection.TabIndex = 1
        Me.UnitPos_Selection.UseSelectable = True
        '
        'UnitVel_Selection
        '
        Me.UnitVel_Selection.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UnitVel_Selection.FontWeight = MetroFramework.MetroComboBoxWeight.Light
        Me.UnitVel_Selection.FormattingEnabled = True
        Me.UnitVel_Selection.ItemHeight = 23
        Me.UnitVel_Selection.Items.AddRange(New Object() {"User Defined", "Count/s", "RPM", "Radiant/s", "Meters/s", "Millimeters/s"})
        Me.UnitVel_Selection.Location = New System.Drawing.Point(227, 7)
        Me.UnitVel_Selection.Name = "UnitVel_Selection"
        Me.UnitVel_Selection.Size = New System.Drawing.Size(78, 29)
        Me.UnitVel_Selection.Style = MetroFramework.MetroColorStyle.Red
        Me.UnitVel_Selection.TabIndex = 2
        Me.UnitVel_Selection.UseSelectable = True
        '
        'UnitAcc_Selection
        '
        Me.UnitAcc_Selection.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UnitAcc_Selection.FontWeight = MetroFramework.MetroComboBoxWeight.Light
        Me.UnitAcc_Selection.FormattingEnabled = True
        Me.UnitAcc_Selection.ItemHeight = 23
        Me.UnitAcc_Selection.Items.AddRange(New Object() {"User Defined", "Count/s^2", "RPM/s", "Radiant/s^2", "Meters/s^2", "Millimeters/s^2"})
        Me.UnitAcc_Selection.Location = New System.Drawing.Point(381, 7)
        Me.UnitAcc_Selection.Name = "UnitAcc_Selection"
        Me.UnitAcc_Selection.Size = New System.Drawing.Size(78, 29)
        Me.UnitAcc_Selection.Style = MetroFramework.MetroColorStyle.Red
        Me.UnitAcc_Selection.TabIndex = 3
        Me.UnitAcc_Selection.UseSelectable = True
        '
        'MetroLabel9
        '
        Me.MetroLabel9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel9.AutoSize = True
        Me.MetroLabel9.Location = New System.Drawing.Point(6, 12)
        Me.MetroLabel9.Name = "MetroLabel9"
        Me.MetroLabel9.Size = New System.Drawing.Size(57, 19)
        Me.MetroLabel9.TabIndex = 4
        Me.MetroLabel9.Text = "Position:"
        '
        'FInfoGroupControl
        '
        Me.FInfoGroupControl.Appearance.BackColor = System.Drawing.Color.IndianRed
        Me.FInfoGroupControl.Appearance.Options.UseBackColor = True
        Me.FInfoGroupControl.AppearanceCaption.BackColor = System.Drawing.Color.White
        Me.FInfoGroupControl.AppearanceCaption.BorderColor = System.Drawing.Color.Firebrick
        Me.FInfoGroupControl.AppearanceCaption.Font = New System.Drawing.Font("Segoe UI Light", 10.0!, System.Drawing.FontStyle.Bold)
        Me.FInfoGroupControl.AppearanceCaption.ForeColor = System.Drawing.Color.Maroon
        Me.FInfoGroupControl.AppearanceCaption.Options.UseBackColor = True
        Me.FInfoGroupControl.AppearanceCaption.Options.UseBorderColor = True
        Me.FInfoGroupControl.AppearanceCaption.Options.UseFont = True
        Me.FInfoGroupControl.AppearanceCaption.Options.UseForeColor = True
        Me.FInfoGroupControl.AppearanceCaption.Options.UseTextOptions = True
        Me.FInfoGroupControl.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.FInfoGroupControl.CaptionImageOptions.Image = CType(resources.GetObject("FInfoGroupControl.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.FInfoGroupControl.CaptionLocation = DevExpress.Utils.Locations.Top
        Me.FInfoGroupControl.Controls.Add(Me.TableLayoutPanel3)
        Me.FInfoGroupControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FInfoGroupControl.GroupStyle = DevExpress.Utils.GroupStyle.Card
        Me.FInfoGroupControl.Location = New System.Drawing.Point(158, 3)
        Me.FInfoGroupControl.Name = "FInfoGroupControl"
        Me.FInfoGroupControl.Size = New System.Drawing.Size(149, 65)
        Me.FInfoGroupControl.TabIndex = 1
        Me.FInfoGroupControl.Text = "Factor Info:"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.InfoText, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 22)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(149, 43)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'InfoText
        '
        Me.InfoText.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InfoText.Location = New System.Drawing.Point(3, 10)
        Me.InfoText.Name = "InfoText"
        Me.InfoText.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoText.Properties.Appearance.Options.UseFont = True
        Me.InfoText.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.InfoText.Properties.ContextImageOptions.Image = CType(resources.GetObject("InfoText.Properties.ContextImageOptions.Image"), System.Drawing.Image)
        Me.InfoText.Size = New System.Drawing.Size(143, 22)
        Me.InfoText.TabIndex = 0
        '
        'MTypeGroupControl
        '
        Me.MTypeGroupControl.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.MTypeGroupControl.Appearance.Options.UseBackColor = True
        Me.MTypeGroupControl.AppearanceCaption.BackColor = System.Drawing.Color.White
        Me.MTypeGroupControl.AppearanceCaption.BorderColor = System.Drawing.Color.Firebrick
        Me.MTypeGroupControl.AppearanceCaption.Font = New System.Drawing.Font("Segoe UI Light", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MTypeGroupControl.AppearanceCaption.Options.UseBackColor = True
        Me.MTypeGroupControl.AppearanceCaption.Options.UseBorderColor = True
        Me.MTypeGroupControl.AppearanceCaption.Options.UseFont = True
        Me.MTypeGroupControl.AppearanceCaption.Options.UseTextOptions = True
        Me.MTypeGroupControl.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.MTypeGroupControl.CaptionImageOptions.Image = CType(resources.GetObject("MTypeGroupControl.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.MTypeGroupControl.Controls.Add(Me.MTypeTableLayoutPanel)
        Me.MTypeGroupControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MTypeGroupControl.GroupStyle = DevExpress.Utils.GroupStyle.Card
        Me.MTypeGroupControl.Location = New System.Drawing.Point(3, 3)
        Me.MTypeGroupControl.Name = "MTypeGroupControl"
        Me.MTypeGroupControl.Size = New System.Drawing.Size(149, 65)
        Me.MTypeGroupControl.TabIndex = 0
        Me.MTypeGroupControl.Text = "Motor Type:"
        '
        'MTypeTableLayoutPanel
        '
        Me.MTypeTableLayoutPanel.BackColor = System.Drawing.Color.White
        Me.MTypeTableLayoutPanel.ColumnCount = 1
        Me.MTypeTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.MTypeTableLayoutPanel.Controls.Add(Me.MTypeMetroComboBox, 0, 0)
        Me.MTypeTableLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MTypeTableLayoutPanel.Location = New System.Drawing.Point(0, 22)
        Me.MTypeTableLayoutPanel.Name = "MTypeTableLayoutPanel"
        Me.MTypeTableLayoutPanel.RowCount = 1
        Me.MTypeTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.MTypeTableLayoutPanel.Size = New System.Drawing.Size(149, 43)
        Me.MTypeTableLayoutPanel.TabIndex = 0
        '
        'MTypeMetroComboBox
        '
        Me.MTypeMetroComboBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTypeMetroComboBox.FontWeight = MetroFramework.MetroComboBoxWeight.Light
        Me.MTypeMetroComboBox.FormattingEnabled = True
        Me.MTypeMetroComboBox.ItemHeight = 23
        Me.MTypeMetroComboBox.Items.AddRange(New Object() {"Motoroller", "Traditional"})
        Me.MTypeMetroComboBox.Location = New System.Drawing.Point(14, 7)
        Me.MTypeMetroComboBox.Name = "MTypeMetroComboBox"
        Me.MTypeMetroComboBox.Size = New System.Drawing.Size(121, 29)
        Me.MTypeMetroComboBox.Style = MetroFramework.MetroColorStyle.Red
        Me.MTypeMetroComboBox.TabIndex = 0
        Me.MTypeMetroComboBox.UseSelectable = True
        '
        'ConvFacGroupBox0
        '
        Me.ConvFacGroupBox0.BackColor = System.Drawing.Color.White
        Me.ConvFacGroupBox0.Controls.Add(Me.TableLayoutPanel1)
        Me.ConvFacGroupBox0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ConvFacGroupBox0.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.ConvFacGroupBox0.Location = New System.Drawing.Point(0, 0)
        Me.ConvFacGroupBox0.Name = "ConvFacGroupBox0"
        Me.ConvFacGroupBox0.Size = New System.Drawing.Size(784, 142)
        Me.ConvFacGroupBox0.TabIndex = 0
        Me.ConvFacGroupBox0.TabStop = False
        Me.ConvFacGroupBox0.Text = "Scale:"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.Controls.Add(Me.PosGroupBox, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.VelGroupBox, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.AccGroupBox, 2, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 25)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(778, 114)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'VelGroupBox
        '
        Me.VelGroupBox.Controls.Add(Me.VelTableLayoutPanel)
        Me.VelGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VelGroupBox.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.VelGroupBox.Location = New System.Drawing.Point(262, 3)
        Me.VelGroupBox.Name = "VelGroupBox"
        Me.VelGroupBox.Size = New System.Drawing.Size(253, 108)
        Me.VelGroupBox.TabIndex = 1
        Me.VelGroupBox.TabStop = False
        Me.VelGroupBox.Text = "Velocity:"
        '
        'VelTableLayoutPanel
        '
        Me.VelTableLayoutPanel.ColumnCount = 3
        Me.VelTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.VelTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.VelTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.VelTableLayoutPanel.Controls.Add(Me.Label8, 1, 1)
        Me.VelTableLayoutPanel.Controls.Add(Me.Label5, 1, 0)
        Me.VelTableLayoutPanel.Controls.Add(Me.VelNumNumericUpDown, 2, 0)
        Me.VelTableLayoutPanel.Controls.Add(Me.VelDenNumericUpDown, 2, 1)
        Me.VelTableLayoutPanel.Controls.Add(Me.HelpVelConvFacButton, 0, 0)
        Me.VelTableLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VelTableLayoutPanel.Location = New System.Drawing.Point(3, 23)
        Me.VelTableLayoutPanel.Name = "VelTableLayoutPanel"
        Me.VelTableLayoutPanel.RowCount = 2
        Me.VelTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.VelTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.VelTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.VelTableLayoutPanel.Size = New System.Drawing.Size(247, 82)
        Me.VelTableLayoutPanel.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.Label8.Location = New System.Drawing.Point(57, 51)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 20)
        Me.Label8.TabIndex = 148
        Me.Label8.Text = "Den:"
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.Label5.Location = New System.Drawing.Point(52, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(43, 20)
        Me.Label5.TabIndex = 147
        Me.Label5.Text = "Num:"
        '
        'VelNumNumericUpDown
        '
        Me.VelNumNumericUpDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VelNumNumericUpDown.EditValue = "0"
        Me.VelNumNumericUpDown.Location = New System.Drawing.Point(101, 8)
        Me.VelNumNumericUpDown.Name = "VelNumNumericUpDown"
        Me.VelNumNumericUpDown.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.VelNumNumericUpDown.Properties.Appearance.Options.UseFont = True
        Me.VelNumNumericUpDown.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.VelNumNumericUpDown.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.VelNumNumericUpDown.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.VelNumNumericUpDown.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.VelNumNumericUpDown.Properties.MaskSettings.Set("mask", "d")
        Me.VelNumNumericUpDown.Properties.ValidateOnEnterKey = True
        Me.VelNumNumericUpDown.Size = New System.Drawing.Size(143, 24)
        Me.VelNumNumericUpDown.TabIndex = 108
        '
        'VelDenNumericUpDown
        '
        Me.VelDenNumericUpDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VelDenNumericUpDown.EditValue = "0"
        Me.VelDenNumericUpDown.Location = New System.Drawing.Point(101, 49)
        Me.VelDenNumericUpDown.Name = "VelDenNumericUpDown"
        Me.VelDenNumericUpDown.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.VelDenNumericUpDown.Properties.Appearance.Options.UseFont = True
        Me.VelDenNumericUpDown.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.VelDenNumericUpDown.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.VelDenNumericUpDown.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.VelDenNumericUpDown.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.VelDenNumericUpDown.Properties.MaskSettings.Set("mask", "d")
        Me.VelDenNumericUpDown.Properties.ValidateOnEnterKey = True
        Me.VelDenNumericUpDown.Size = New System.Drawing.Size(143, 24)
        Me.VelDenNumericUpDown.TabIndex = 110
        '
        'AccGroupBox
        '
        Me.AccGroupBox.Controls.Add(Me.AccTableLayoutPanel)
        Me.AccGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AccGroupBox.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.AccGroupBox.Location = New System.Drawing.Point(521, 3)
        Me.AccGroupBox.Name = "AccGroupBox"
        Me.AccGroupBox.Size = New System.Drawing.Size(254, 108)
        Me.AccGroupBox.TabIndex = 2
        Me.AccGroupBox.TabStop = False
        Me.AccGroupBox.Text = "Acceleration:"
        '
        'AccTableLayoutPanel
        '
        Me.AccTableLayoutPanel.ColumnCount = 3
        Me.AccTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.AccTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.AccTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.AccTableLayoutPanel.Controls.Add(Me.Label9, 1, 1)
        Me.AccTableLayoutPanel.Controls.Add(Me.Label6, 1, 0)
        Me.AccTableLayoutPanel.Controls.Add(Me.AccNumNumericUpDown, 2, 0)
        Me.AccTableLayoutPanel.Controls.Add(Me.AccDenNumericUpDown, 2, 1)
        Me.AccTableLayoutPanel.Controls.Add(Me.HelpAccConvFacButton, 0, 0)
        Me.AccTableLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AccTableLayoutPanel.Location = New System.Drawing.Point(3, 23)
        Me.AccTableLayoutPanel.Name = "AccTableLayoutPanel"
        Me.AccTableLayoutPanel.RowCount = 2
        Me.AccTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.AccTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.AccTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.AccTableLayoutPanel.Size = New System.Drawing.Size(248, 82)
        Me.AccTableLayoutPanel.TabIndex = 2
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.Label9.Location = New System.Drawing.Point(57, 51)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 20)
        Me.Label9.TabIndex = 148
        Me.Label9.Text = "Den:"
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.Label6.Location = New System.Drawing.Point(52, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 20)
        Me.Label6.TabIndex = 147
        Me.Label6.Text = "Num:"
        '
        'AccNumNumericUpDown
        '
        Me.AccNumNumericUpDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AccNumNumericUpDown.EditValue = "0"
        Me.AccNumNumericUpDown.Location = New System.Drawing.Point(101, 8)
        Me.AccNumNumericUpDown.Name = "AccNumNumericUpDown"
        Me.AccNumNumericUpDown.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.AccNumNumericUpDown.Properties.Appearance.Options.UseFont = True
        Me.AccNumNumericUpDown.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.AccNumNumericUpDown.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.AccNumNumericUpDown.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.AccNumNumericUpDown.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.AccNumNumericUpDown.Properties.MaskSettings.Set("mask", "d")
        Me.AccNumNumericUpDown.Properties.ValidateOnEnterKey = True
        Me.AccNumNumericUpDown.Size = New System.Drawing.Size(144, 24)
        Me.AccNumNumericUpDown.TabIndex = 112
        '
        'AccDenNumericUpDown
        '
        Me.AccDenNumericUpDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AccDenNumericUpDown.EditValue = "0"
        Me.AccDenNumericUpDown.Location = New System.Drawing.Point(101, 49)
        Me.AccDenNumericUpDown.Name = "AccDenNumericUpDown"
        Me.AccDenNumericUpDown.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.AccDenNumericUpDown.Properties.Appearance.Options.UseFont = True
        Me.AccDenNumericUpDown.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.AccDenNumericUpDown.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.AccDenNumericUpDown.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.AccDenNumericUpDown.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.AccDenNumericUpDown.Properties.MaskSettings.Set("mask", "d")
        Me.AccDenNumericUpDown.Properties.ValidateOnEnterKey = True
        Me.AccDenNumericUpDown.Size = New System.Drawing.Size(144, 24)
        Me.AccDenNumericUpDown.TabIndex = 114
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.ConvFacGroupBox1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.MotorPictureBox, 1, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(784, 135)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'ConvFacGroupBox1
        '
        Me.ConvFacGroupBox1.BackColor = System.Drawing.Color.White
        Me.ConvFacGroupBox1.Controls.Add(Me.GRatioTableLayoutPanel)
        Me.ConvFacGroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ConvFacGroupBox1.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.ConvFacGroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.ConvFacGroupBox1.Name = "ConvFacGroupBox1"
        Me.ConvFacGroupBox1.Size = New System.Drawing.Size(542, 129)
        Me.ConvFacGroupBox1.TabIndex = 0
        Me.ConvFacGroupBox1.TabStop = False
        Me.ConvFacGroupBox1.Text = "Gear Ratio:"
        '
        'GRatioTableLayoutPanel
        '
        Me.GRatioTableLayoutPanel.ColumnCount = 4
        Me.GRatioTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.96386!))
        Me.GRatioTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 42.77108!))
        Me.GRatioTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 41.26506!))
        Me.GRatioTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 241.0!))
        Me.GRatioTableLayoutPanel.Controls.Add(Me.Radius, 2, 0)
        Me.GRatioTableLayoutPanel.Controls.Add(Me.GearRatio, 2, 1)
        Me.GRatioTableLayoutPanel.Controls.Add(Me.HelpGRatioConvFacButton, 0, 0)
        Me.GRatioTableLayoutPanel.Controls.Add(Me.CalculateButton, 3, 1)
        Me.GRatioTableLayoutPanel.Controls.Add(Me.Label1, 1, 0)
        Me.GRatioTableLayoutPanel.Controls.Add(Me.Label2, 1, 1)
        Me.GRatioTableLayoutPanel.Controls.Add(Me.Label3, 3, 0)
        Me.GRatioTableLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GRatioTableLayoutPanel.Location = New System.Drawing.Point(3, 25)
        Me.GRatioTableLayoutPanel.Name = "GRatioTableLayoutPanel"
        Me.GRatioTableLayoutPanel.RowCount = 2
        Me.GRatioTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.GRatioTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.GRatioTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.GRatioTableLayoutPanel.Size = New System.Drawing.Size(536, 101)
        Me.GRatioTableLayoutPanel.TabIndex = 2
        '
        'Radius
        '
        Me.Radius.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Radius.EditValue = "0"
        Me.Radius.Location = New System.Drawing.Point(176, 13)
        Me.Radius.Name = "Radius"
        Me.Radius.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.Radius.Properties.Appearance.Options.UseFont = True
        Me.Radius.Properties.Appearance.Options.UseTextOptions = True
        Me.Radius.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Radius.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Radius.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Radius.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Radius.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.Radius.Properties.MaskSettings.Set("mask", "f")
        Me.Radius.Properties.MaskSettings.Set("valueAfterDelete", DevExpress.Data.Mask.NumericMaskManager.ValueAfterDelete.Zero)
        Me.Radius.Properties.MaskSettings.Set("valueType", GetType(Decimal))
        Me.Radius.Properties.ValidateOnEnterKey = True
        Me.Radius.Size = New System.Drawing.Size(115, 24)
        Me.Radius.TabIndex = 111
        '
        'GearRatio
        '
        Me.GearRatio.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.GearRatio.EditValue = "1"
        Me.GearRatio.Location = New System.Drawing.Point(176, 63)
        Me.GearRatio.Name = "GearRatio"
        Me.GearRatio.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.GearRatio.Properties.Appearance.Options.UseFont = True
        Me.GearRatio.Properties.Appearance.Options.UseTextOptions = True
        Me.GearRatio.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GearRatio.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GearRatio.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GearRatio.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GearRatio.Properties.MaskSettings.Set("MaskManagerType", GetType(DevExpress.Data.Mask.NumericMaskManager))
        Me.GearRatio.Properties.MaskSettings.Set("mask", "f")
        Me.GearRatio.Properties.MaskSettings.Set("valueType", GetType(Double))
        Me.GearRatio.Properties.ValidateOnEnterKey = True
        Me.GearRatio.Size = New System.Drawing.Size(115, 24)
        Me.GearRatio.TabIndex = 114
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.Label1.Location = New System.Drawing.Point(100, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 20)
        Me.Label1.TabIndex = 143
        Me.Label1.Text = "Diameter:"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.Label2.Location = New System.Drawing.Point(94, 65)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 20)
        Me.Label2.TabIndex = 144
        Me.Label2.Text = "Gear Ratio:"
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.Label3.Location = New System.Drawing.Point(297, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 20)
        Me.Label3.TabIndex = 145
        Me.Label3.Text = "mm"
        '
        'MotorPictureBox
        '
        Me.MotorPictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MotorPictureBox.Image = My.Resources.Resources.PC_su_Rulliera_V2
        Me.MotorPictureBox.Location = New System.Drawing.Point(551, 3)
        Me.MotorPictureBox.Name = "MotorPictureBox"
        Me.MotorPictureBox.Size = New System.Drawing.Size(230, 129)
        Me.MotorPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.MotorPictureBox.TabIndex = 1
        Me.MotorPictureBox.TabStop = False
        '
        'Conversion_Factors
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(784, 384)
        Me.ControlBox = False
        Me.Controls.Add(Me.ConvFacSplitContainer0)
        Me.Name = "Conversion_Factors"
        Me.PosGroupBox.ResumeLayout(False)
        Me.PosTableLayoutPanel.ResumeLayout(False)
        Me.PosTableLayoutPanel.PerformLayout()
        CType(Me.PosNumNumericUpDown.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PosDenNumericUpDown.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ConvFacSplitContainer0.Panel1.ResumeLayout(False)
        Me.ConvFacSplitContainer0.Panel2.ResumeLayout(False)
        CType(Me.ConvFacSplitContainer0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ConvFacSplitContainer0.ResumeLayout(False)
        Me.ConvFacSplitContainer1.Panel1.ResumeLayout(False)
        Me.ConvFacSplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.ConvFacSplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ConvFacSplitContainer1.ResumeLayout(False)
        Me.ConvFacGroupBox2.ResumeLayout(False)
        Me.UnitTableLayoutPanel.ResumeLayout(False)
        CType(Me.USelGroupControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.USelGroupControl.ResumeLayout(False)
        Me.USelTableLayoutPanel.ResumeLayout(False)
        Me.USelTableLayoutPanel.PerformLayout()
        CType(Me.FInfoGroupControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FInfoGroupControl.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        CType(Me.InfoText.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MTypeGroupControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MTypeGroupControl.ResumeLayout(False)
        Me.MTypeTableLayoutPanel.ResumeLayout(False)
        Me.ConvFacGroupBox0.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.VelGroupBox.ResumeLayout(False)
        Me.VelTableLayoutPanel.ResumeLayout(False)
        Me.VelTableLayoutPanel.PerformLayout()
        CType(Me.VelNumNumericUpDown.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VelDenNumericUpDown.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AccGroupBox.ResumeLayout(False)
        Me.AccTableLayoutPanel.ResumeLayout(False)
        Me.AccTableLayoutPanel.PerformLayout()
        CType(Me.AccNumNumericUpDown.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccDenNumericUpDown.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.ConvFacGroupBox1.ResumeLayout(False)
        Me.GRatioTableLayoutPanel.ResumeLayout(False)
        Me.GRatioTableLayoutPanel.PerformLayout()
        CType(Me.Radius.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GearRatio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MotorPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents HelpVelConvFacButton As MetroFramework.Controls.MetroButton
    Friend WithEvents HelpAccConvFacButton As MetroFramework.Controls.MetroButton
    Friend WithEvents HelpPosConvFacButton As MetroFramework.Controls.MetroButton
    Friend WithEvents ConvFacToolTip As MetroFramework.Components.MetroToolTip
    Friend WithEvents ConvFacSplitContainer0 As System.Windows.Forms.SplitContainer
    Friend WithEvents ConvFacSplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents ConvFacGroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ConvFacGroupBox0 As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PosGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents PosTableLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents VelGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents AccGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ConvFacGroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PosNumNumericUpDown As DevExpress.XtraEditors.TextEdit
    Friend WithEvents VelTableLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents AccTableLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents MotorPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents UnitTableLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents MTypeGroupControl As DevExpress.XtraEditors.GroupControl
    Friend WithEvents MTypeMetroComboBox As MetroFramework.Controls.MetroComboBox
    Friend WithEvents GRatioTableLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents HelpGRatioConvFacButton As MetroFramework.Controls.MetroButton
    Friend WithEvents Radius As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FInfoGroupControl As DevExpress.XtraEditors.GroupControl
    Friend WithEvents InfoText As DevExpress.XtraEditors.TextEdit
    Friend WithEvents USelGroupControl As DevExpress.XtraEditors.GroupControl
    Friend WithEvents UnitPos_Selection As MetroFramework.Controls.MetroComboBox
    Friend WithEvents BehaviorManager1 As DevExpress.Utils.Behaviors.BehaviorManager
    Friend WithEvents PosDenNumericUpDown As DevExpress.XtraEditors.TextEdit
    Friend WithEvents USelTableLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents MetroLabel11 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel10 As MetroFramework.Controls.MetroLabel
    Friend WithEvents UnitVel_Selection As MetroFramework.Controls.MetroComboBox
    Friend WithEvents UnitAcc_Selection As MetroFramework.Controls.MetroComboBox
    Friend WithEvents MetroLabel9 As MetroFramework.Controls.MetroLabel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents MTypeTableLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents GearRatio As DevExpress.XtraEditors.TextEdit
    Friend WithEvents VelNumNumericUpDown As DevExpress.XtraEditors.TextEdit
    Friend WithEvents VelDenNumericUpDown As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AccNumNumericUpDown As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AccDenNumericUpDown As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CalculateButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label7 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
End Class
