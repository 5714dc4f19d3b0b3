<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Load_Parameter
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
        Me.LoadParamSplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.LoadParamSplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.FileGroupBox = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.LPOkButton = New MetroFramework.Controls.MetroButton()
        Me.LPCancelButton = New MetroFramework.Controls.MetroButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.FileAx1ComboBox = New MetroFramework.Controls.MetroComboBox()
        Me.FileAx2ComboBox = New MetroFramework.Controls.MetroComboBox()
        Me.FileGenericComboBox = New MetroFramework.Controls.MetroComboBox()
        Me.MetroLabel1 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel2 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel3 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel4 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel5 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel6 = New MetroFramework.Controls.MetroLabel()
        CType(Me.LoadParamSplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LoadParamSplitContainer1.Panel1.SuspendLayout()
        Me.LoadParamSplitContainer1.Panel2.SuspendLayout()
        Me.LoadParamSplitContainer1.SuspendLayout()
        CType(Me.LoadParamSplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LoadParamSplitContainer2.Panel1.SuspendLayout()
        Me.LoadParamSplitContainer2.Panel2.SuspendLayout()
        Me.LoadParamSplitContainer2.SuspendLayout()
        Me.FileGroupBox.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'LoadParamSplitContainer1
        '
        Me.LoadParamSplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LoadParamSplitContainer1.Location = New System.Drawing.Point(20, 60)
        Me.LoadParamSplitContainer1.Name = "LoadParamSplitContainer1"
        Me.LoadParamSplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'LoadParamSplitContainer1.Panel1
        '
        Me.LoadParamSplitContainer1.Panel1.Controls.Add(Me.LoadParamSplitContainer2)
        '
        'LoadParamSplitContainer1.Panel2
        '
        Me.LoadParamSplitContainer1.Panel2.Controls.Add(Me.TableLayoutPanel1)
        Me.LoadParamSplitContainer1.Size = New System.Drawing.Size(352, 192)
        Me.LoadParamSplitContainer1.SplitterDistance = 136
        Me.LoadParamSplitContainer1.TabIndex = 0
        '
        'LoadParamSplitContainer2
        '
        Me.LoadParamSplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LoadParamSplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.LoadParamSplitContainer2.Name = "LoadParamSplitContainer2"
        '
        'LoadParamSplitContainer2.Panel1
        '
        Me.LoadParamSplitContainer2.Panel1.Controls.Add(Me.FileGroupBox)
        '
        'LoadParamSplitContainer2.Panel2
        '
        Me.LoadParamSplitContainer2.Panel2.Controls.Add(Me.GroupBox1)
        Me.LoadParamSplitContainer2.Size = New System.Drawing.Size(352, 136)
        Me.LoadParamSplitContainer2.SplitterDistance = 154
        Me.LoadParamSplitContainer2.TabIndex = 0
        '
        'FileGroupBox
        '
        Me.FileGroupBox.Controls.Add(Me.TableLayoutPanel2)
        Me.FileGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FileGroupBox.Font = New System.Drawing.Font("Segoe UI Light", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileGroupBox.Location = New System.Drawing.Point(0, 0)
        Me.FileGroupBox.Name = "FileGroupBox"
        Me.FileGroupBox.Size = New System.Drawing.Size(154, 136)
        Me.FileGroupBox.TabIndex = 0
        Me.FileGroupBox.TabStop = False
        Me.FileGroupBox.Text = "File"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.FileGenericComboBox, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.FileAx2ComboBox, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.FileAx1ComboBox, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 21)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(148, 112)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.LPOkButton, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LPCancelButton, 3, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(352, 52)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'LPOkButton
        '
        Me.LPOkButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LPOkButton.Location = New System.Drawing.Point(182, 14)
        Me.LPOkButton.Name = "LPOkButton"
        Me.LPOkButton.Size = New System.Drawing.Size(75, 23)
        Me.LPOkButton.Style = MetroFramework.MetroColorStyle.Red
        Me.LPOkButton.TabIndex = 0
        Me.LPOkButton.Text = "OK"
        Me.LPOkButton.UseSelectable = True
        '
        'LPCancelButton
        '
        Me.LPCancelButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LPCancelButton.Location = New System.Drawing.Point(270, 14)
        Me.LPCancelButton.Name = "LPCancelButton"
        Me.LPCancelButton.Size = New System.Drawing.Size(75, 23)
        Me.LPCancelButton.Style = MetroFramework.MetroColorStyle.Red
        Me.LPCancelButton.TabIndex = 1
        Me.LPCancelButton.Text = "Cancel"
        Me.LPCancelButton.UseSelectable = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel3)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI Light", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(194, 136)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Servo"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 21.875!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 78.125!))
        Me.TableLayoutPanel3.Controls.Add(Me.MetroLabel6, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.MetroLabel5, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.MetroLabel1, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.MetroLabel2, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.MetroLabel3, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.MetroLabel4, 1, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 21)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 3
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(188, 112)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'FileAx1ComboBox
        '
        Me.FileAx1ComboBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FileAx1ComboBox.FormattingEnabled = True
        Me.FileAx1ComboBox.ItemHeight = 23
        Me.FileAx1ComboBox.Items.AddRange(New Object() {"Axis #1", "Axis #2", "Generic"})
        Me.FileAx1ComboBox.Location = New System.Drawing.Point(13, 8)
        Me.FileAx1ComboBox.Name = "FileAx1ComboBox"
        Me.FileAx1ComboBox.Size = New System.Drawing.Size(121, 29)
        Me.FileAx1ComboBox.Style = MetroFramework.MetroColorStyle.Red
        Me.FileAx1ComboBox.TabIndex = 0
        Me.FileAx1ComboBox.UseSelectable = True
        '
        'FileAx2ComboBox
        '
        Me.FileAx2ComboBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FileAx2ComboBox.FormattingEnabled = True
        Me.FileAx2ComboBox.ItemHeight = 23
        Me.FileAx2ComboBox.Items.AddRange(New Object() {"Axis #1", "Axis #2", "Generic"})
        Me.FileAx2ComboBox.Location = New System.Drawing.Point(13, 41)
        Me.FileAx2ComboBox.Name = "FileAx2ComboBox"
        Me.FileAx2ComboBox.Size = New System.Drawing.Size(121, 29)
        Me.FileAx2ComboBox.Style = MetroFramework.MetroColorStyle.Red
        Me.FileAx2ComboBox.TabIndex = 1
        Me.FileAx2ComboBox.UseSelectable = True
        '
        'FileGenericComboBox
        '
        Me.FileGenericComboBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FileGenericComboBox.FormattingEnabled = True
        Me.FileGenericComboBox.ItemHeight = 23
        Me.FileGenericComboBox.Items.AddRange(New Object() {"Axis #1", "Axis #2", "Generic"})
        Me.FileGenericComboBox.Location = New System.Drawing.Point(13, 78)
        Me.FileGenericComboBox.Name = "FileGenericComboBox"
        Me.FileGenericComboBox.Size = New System.Drawing.Size(121, 29)
        Me.FileGenericComboBox.Style = MetroFramework.MetroColorStyle.Red
        Me.FileGenericComboBox.TabIndex = 2
        Me.FileGenericComboBox.UseSelectable = True
        '
        'MetroLabel1
        '
        Me.MetroLabel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel1.AutoSize = True
        Me.MetroLabel1.Location = New System.Drawing.Point(8, 9)
        Me.MetroLabel1.Name = "MetroLabel1"
        Me.MetroLabel1.Size = New System.Drawing.Size(24, 19)
        Me.MetroLabel1.TabIndex = 0
        Me.MetroLabel1.Text = "->"
        '
        'MetroLabel2
        '
        Me.MetroLabel2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel2.AutoSize = True
        Me.MetroLabel2.Location = New System.Drawing.Point(8, 46)
        Me.MetroLabel2.Name = "MetroLabel2"
        Me.MetroLabel2.Size = New System.Drawing.Size(24, 19)
        Me.MetroLabel2.TabIndex = 1
        Me.MetroLabel2.Text = "->"
        '
        'MetroLabel3
        '
        Me.MetroLabel3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel3.AutoSize = True
        Me.MetroLabel3.Location = New System.Drawing.Point(8, 83)
        Me.MetroLabel3.Name = "MetroLabel3"
        Me.MetroLabel3.Size = New System.Drawing.Size(24, 19)
        Me.MetroLabel3.TabIndex = 2
        Me.MetroLabel3.Text = "->"
        '
        'MetroLabel4
        '
        Me.MetroLabel4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel4.AutoSize = True
        Me.MetroLabel4.Location = New System.Drawing.Point(90, 9)
        Me.MetroLabel4.Name = "MetroLabel4"
        Me.MetroLabel4.Size = New System.Drawing.Size(49, 19)
        Me.MetroLabel4.TabIndex = 3
        Me.MetroLabel4.Text = "Axis #1"
        '
        'MetroLabel5
        '
        Me.MetroLabel5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel5.AutoSize = True
        Me.MetroLabel5.Location = New System.Drawing.Point(89, 46)
        Me.MetroLabel5.Name = "MetroLabel5"
        Me.MetroLabel5.Size = New System.Drawing.Size(51, 19)
        Me.MetroLabel5.TabIndex = 4
        Me.MetroLabel5.Text = "Axis #2"
        '
        'MetroLabel6
        '
        Me.MetroLabel6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel6.AutoSize = True
        Me.MetroLabel6.Location = New System.Drawing.Point(88, 83)
        Me.MetroLabel6.Name = "MetroLabel6"
        Me.MetroLabel6.Size = New System.Drawing.Size(53, 19)
        Me.MetroLabel6.TabIndex = 4
        Me.MetroLabel6.Text = "Generic"
        '
        'Load_Parameter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(392, 272)
        Me.ControlBox = False
        Me.Controls.Add(Me.LoadParamSplitContainer1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Load_Parameter"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Style = MetroFramework.MetroColorStyle.Red
        Me.Text = "Parameters Destination"
        Me.LoadParamSplitContainer1.Panel1.ResumeLayout(False)
        Me.LoadParamSplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.LoadParamSplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LoadParamSplitContainer1.ResumeLayout(False)
        Me.LoadParamSplitContainer2.Panel1.ResumeLayout(False)
        Me.LoadParamSplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.LoadParamSplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LoadParamSplitContainer2.ResumeLayout(False)
        Me.FileGroupBox.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LoadParamSplitContainer1 As SplitContainer
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents LPOkButton As MetroFramework.Controls.MetroButton
    Friend WithEvents LPCancelButton As MetroFramework.Controls.MetroButton
    Friend WithEvents LoadParamSplitContainer2 As SplitContainer
    Friend WithEvents FileGroupBox As GroupBox
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents FileGenericComboBox As MetroFramework.Controls.MetroComboBox
    Friend WithEvents FileAx2ComboBox As MetroFramework.Controls.MetroComboBox
    Friend WithEvents FileAx1ComboBox As MetroFramework.Controls.MetroComboBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents MetroLabel6 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel5 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel1 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel2 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel3 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel4 As MetroFramework.Controls.MetroLabel
End Class
