<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Input_OutputDuetSTO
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Input_OutputDuetSTO))
        Me.GroupBox_Form = New System.Windows.Forms.GroupBox()
        Me.In_Out_DuetADSTO_SplitContainer = New System.Windows.Forms.SplitContainer()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.LEDIn0Picture = New System.Windows.Forms.PictureBox()
        Me.LEDIn1Picture = New System.Windows.Forms.PictureBox()
        Me.LEDBrakePicture = New System.Windows.Forms.PictureBox()
        Me.BrakeCheckBox = New System.Windows.Forms.CheckBox()
        Me.BrakePolarity = New MetroFramework.Controls.MetroComboBox()
        Me.Brake = New MetroFramework.Controls.MetroComboBox()
        Me.HelpDriveConnections = New MetroFramework.Controls.MetroButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.InOutApplyButton = New DevExpress.XtraEditors.SimpleButton()
        Me.InOutTimer = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox_Form.SuspendLayout()
        CType(Me.In_Out_DuetADSTO_SplitContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.In_Out_DuetADSTO_SplitContainer.Panel1.SuspendLayout()
        Me.In_Out_DuetADSTO_SplitContainer.Panel2.SuspendLayout()
        Me.In_Out_DuetADSTO_SplitContainer.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.LEDIn0Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LEDIn1Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LEDBrakePicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox_Form
        '
        Me.GroupBox_Form.BackColor = System.Drawing.Color.White
        Me.GroupBox_Form.Controls.Add(Me.In_Out_DuetADSTO_SplitContainer)
        Me.GroupBox_Form.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox_Form.Font = New System.Drawing.Font("Segoe UI Light", 14.0!)
        Me.GroupBox_Form.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox_Form.Name = "GroupBox_Form"
        Me.GroupBox_Form.Size = New System.Drawing.Size(784, 384)
        Me.GroupBox_Form.TabIndex = 0
        Me.GroupBox_Form.TabStop = False
        Me.GroupBox_Form.Text = "DuetAD Input-Output"
        '
        'In_Out_DuetADSTO_SplitContainer
        '
        Me.In_Out_DuetADSTO_SplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.In_Out_DuetADSTO_SplitContainer.Location = New System.Drawing.Point(3, 28)
        Me.In_Out_DuetADSTO_SplitContainer.Name = "In_Out_DuetADSTO_SplitContainer"
        '
        'In_Out_DuetADSTO_SplitContainer.Panel1
        '
        Me.In_Out_DuetADSTO_SplitContainer.Panel1.Controls.Add(Me.PictureBox1)
        '
        'In_Out_DuetADSTO_SplitContainer.Panel2
        '
        Me.In_Out_DuetADSTO_SplitContainer.Panel2.Controls.Add(Me.TableLayoutPanel1)
        Me.In_Out_DuetADSTO_SplitContainer.Size = New System.Drawing.Size(778, 353)
        Me.In_Out_DuetADSTO_SplitContainer.SplitterDistance = 213
        Me.In_Out_DuetADSTO_SplitContainer.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = My.Resources.DuetAD_vista_dall_alto
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(213, 353)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.LEDIn0Picture, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LEDIn1Picture, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LEDBrakePicture, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.BrakeCheckBox, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.BrakePolarity, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Brake, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.HelpDriveConnections, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.InOutApplyButton, 4, 3)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 28.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 28.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 28.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(561, 353)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'LEDIn0Picture
        '
        Me.LEDIn0Picture.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LEDIn0Picture.Image = My.Resources.Led_Black
        Me.LEDIn0Picture.Location = New System.Drawing.Point(13, 34)
        Me.LEDIn0Picture.Name = "LEDIn0Picture"
        Me.LEDIn0Picture.Size = New System.Drawing.Size(30, 30)
        Me.LEDIn0Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LEDIn0Picture.TabIndex = 0
        Me.LEDIn0Picture.TabStop = False
        '
        'LEDIn1Picture
        '
        Me.LEDIn1Picture.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LEDIn1Picture.Image = My.Resources.Led_Black
        Me.LEDIn1Picture.Location = New System.Drawing.Point(13, 132)
        Me.LEDIn1Picture.Name = "LEDIn1Picture"
        Me.LEDIn1Picture.Size = New System.Drawing.Size(30, 30)
        Me.LEDIn1Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LEDIn1Picture.TabIndex = 1
        Me.LEDIn1Picture.TabStop = False
        '
        'LEDBrakePicture
        '
        Me.LEDBrakePicture.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LEDBrakePicture.Image = My.Resources.Led_Black
        Me.LEDBrakePicture.Location = New System.Drawing.Point(13, 230)
        Me.LEDBrakePicture.Name = "LEDBrakePicture"
        Me.LEDBrakePicture.Size = New System.Drawing.Size(30, 30)
        Me.LEDBrakePicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LEDBrakePicture.TabIndex = 2
        Me.LEDBrakePicture.TabStop = False
        '
        'BrakeCheckBox
        '
        Me.BrakeCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BrakeCheckBox.AutoSize = True
        Me.BrakeCheckBox.Location = New System.Drawing.Point(398, 238)
        Me.BrakeCheckBox.Name = "BrakeCheckBox"
        Me.BrakeCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.BrakeCheckBox.TabIndex = 33
        Me.BrakeCheckBox.UseVisualStyleBackColor = True
        '
        'BrakePolarity
        '
        Me.BrakePolarity.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BrakePolarity.FormattingEnabled = True
        Me.BrakePolarity.ItemHeight = 23
        Me.BrakePolarity.Items.AddRange(New Object() {"High", "Low"})
        Me.BrakePolarity.Location = New System.Drawing.Point(267, 230)
        Me.BrakePolarity.Margin = New System.Windows.Forms.Padding(2)
        Me.BrakePolarity.Name = "BrakePolarity"
        Me.BrakePolarity.Size = New System.Drawing.Size(82, 29)
        Me.BrakePolarity.Style = MetroFramework.MetroColorStyle.Red
        Me.BrakePolarity.TabIndex = 26
        Me.BrakePolarity.UseSelectable = True
        '
        'Brake
        '
        Me.Brake.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Brake.FormattingEnabled = True
        Me.Brake.ItemHeight = 23
        Me.Brake.Items.AddRange(New Object() {"Manual", "Automatic"})
        Me.Brake.Location = New System.Drawing.Point(69, 230)
        Me.Brake.Name = "Brake"
        Me.Brake.Size = New System.Drawing.Size(142, 29)
        Me.Brake.Style = MetroFramework.MetroColorStyle.Red
        Me.Brake.TabIndex = 12
        Me.Brake.UseSelectable = True
        '
        'HelpDriveConnections
        '
        Me.HelpDriveConnections.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.HelpDriveConnections.BackColor = System.Drawing.Color.White
        Me.HelpDriveConnections.BackgroundImage = My.Resources.icons8_aiuto_96
        Me.HelpDriveConnections.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HelpDriveConnections.Location = New System.Drawing.Point(3, 317)
        Me.HelpDriveConnections.Name = "HelpDriveConnections"
        Me.HelpDriveConnections.Size = New System.Drawing.Size(33, 33)
        Me.HelpDriveConnections.TabIndex = 41
        Me.HelpDriveConnections.UseSelectable = True
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.Label1.Location = New System.Drawing.Point(77, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(125, 19)
        Me.Label1.TabIndex = 42
        Me.Label1.Text = "STO Input A STATUS"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.Label2.Location = New System.Drawing.Point(253, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 19)
        Me.Label2.TabIndex = 43
        Me.Label2.Text = "STO CHANNEL A"
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.Label3.Location = New System.Drawing.Point(78, 137)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(124, 19)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "STO Input B STATUS"
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.Label4.Location = New System.Drawing.Point(253, 137)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(109, 19)
        Me.Label4.TabIndex = 45
        Me.Label4.Text = "STO CHANNEL B"
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.Label5.Location = New System.Drawing.Point(449, 235)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(83, 19)
        Me.Label5.TabIndex = 46
        Me.Label5.Text = "Motor Brake"
        '
        'InOutApplyButton
        '
        Me.InOutApplyButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InOutApplyButton.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.InOutApplyButton.Appearance.Options.UseFont = True
        Me.InOutApplyButton.ImageOptions.Image = CType(resources.GetObject("InOutApplyButton.ImageOptions.Image"), System.Drawing.Image)
        Me.InOutApplyButton.Location = New System.Drawing.Point(481, 324)
        Me.InOutApplyButton.Name = "InOutApplyButton"
        Me.InOutApplyButton.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.InOutApplyButton.Size = New System.Drawing.Size(77, 26)
        Me.InOutApplyButton.TabIndex = 37
        Me.InOutApplyButton.Text = "Apply"
        Me.InOutApplyButton.ToolTip = "Refresh Parameters"
        '
        'InOutTimer
        '
        '
        'Input_OutputDuetSTO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 384)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox_Form)
        Me.Name = "Input_OutputDuetSTO"
        Me.ShowIcon = False
        Me.GroupBox_Form.ResumeLayout(False)
        Me.In_Out_DuetADSTO_SplitContainer.Panel1.ResumeLayout(False)
        Me.In_Out_DuetADSTO_SplitContainer.Panel2.ResumeLayout(False)
        CType(Me.In_Out_DuetADSTO_SplitContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.In_Out_DuetADSTO_SplitContainer.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.LEDIn0Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LEDIn1Picture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LEDBrakePicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox_Form As GroupBox
    Friend WithEvents In_Out_DuetADSTO_SplitContainer As SplitContainer
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents LEDIn0Picture As PictureBox
    Friend WithEvents LEDIn1Picture As PictureBox
    Friend WithEvents LEDBrakePicture As PictureBox
    Friend WithEvents BrakeCheckBox As CheckBox
    Friend WithEvents BrakePolarity As MetroFramework.Controls.MetroComboBox
    Friend WithEvents Brake As MetroFramework.Controls.MetroComboBox
    Friend WithEvents InOutTimer As Timer
    Friend WithEvents HelpDriveConnections As MetroFramework.Controls.MetroButton
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents InOutApplyButton As DevExpress.XtraEditors.SimpleButton
End Class
