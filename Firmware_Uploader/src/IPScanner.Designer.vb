<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IPScanner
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.IpAddressList = New System.Windows.Forms.DataGridView()
        Me.IP_ADDRESS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.STATUS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MACAddress = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.MetroLabel1 = New MetroFramework.Controls.MetroLabel()
        Me.SubNETval = New MetroFramework.Controls.MetroTextBox()
        Me.ScanButton = New MetroFramework.Controls.MetroButton()
        Me.SelectButton = New MetroFramework.Controls.MetroButton()
        Me.BackgroundWorkerIPScan = New System.ComponentModel.BackgroundWorker()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.IpAddressList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.IpAddressList, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(20, 60)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 80.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(470, 379)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'IpAddressList
        '
        Me.IpAddressList.AllowUserToDeleteRows = False
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI Light", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.IpAddressList.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.IpAddressList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.IpAddressList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IP_ADDRESS, Me.STATUS, Me.MACAddress})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI Light", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.IpAddressList.DefaultCellStyle = DataGridViewCellStyle4
        Me.IpAddressList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IpAddressList.GridColor = System.Drawing.Color.White
        Me.IpAddressList.Location = New System.Drawing.Point(3, 78)
        Me.IpAddressList.Name = "IpAddressList"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Segoe UI Light", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.IpAddressList.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.IpAddressList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.IpAddressList.Size = New System.Drawing.Size(464, 298)
        Me.IpAddressList.TabIndex = 0
        '
        'IP_ADDRESS
        '
        Me.IP_ADDRESS.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.IP_ADDRESS.HeaderText = "IP_ADDRESS"
        Me.IP_ADDRESS.Name = "IP_ADDRESS"
        Me.IP_ADDRESS.ReadOnly = True
        '
        'STATUS
        '
        Me.STATUS.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.STATUS.HeaderText = "STATUS"
        Me.STATUS.Name = "STATUS"
        Me.STATUS.ReadOnly = True
        '
        'MACAddress
        '
        Me.MACAddress.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.MACAddress.HeaderText = "MAC ADDRESS"
        Me.MACAddress.Name = "MACAddress"
        Me.MACAddress.ReadOnly = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 4
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.MetroLabel1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.SubNETval, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ScanButton, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.SelectButton, 3, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(464, 69)
        Me.TableLayoutPanel2.TabIndex = 1
        '
        'MetroLabel1
        '
        Me.MetroLabel1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel1.AutoSize = True
        Me.MetroLabel1.Location = New System.Drawing.Point(37, 25)
        Me.MetroLabel1.Name = "MetroLabel1"
        Me.MetroLabel1.Size = New System.Drawing.Size(52, 19)
        Me.MetroLabel1.TabIndex = 0
        Me.MetroLabel1.Text = "Subnet:"
        '
        'SubNETval
        '
        Me.SubNETval.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.SubNETval.CustomButton.Image = Nothing
        Me.SubNETval.CustomButton.Location = New System.Drawing.Point(157, 1)
        Me.SubNETval.CustomButton.Name = ""
        Me.SubNETval.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.SubNETval.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.SubNETval.CustomButton.TabIndex = 1
        Me.SubNETval.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.SubNETval.CustomButton.UseSelectable = True
        Me.SubNETval.CustomButton.Visible = False
        Me.SubNETval.Lines = New String() {"192.168.0."}
        Me.SubNETval.Location = New System.Drawing.Point(95, 23)
        Me.SubNETval.MaxLength = 32767
        Me.SubNETval.Name = "SubNETval"
        Me.SubNETval.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.SubNETval.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.SubNETval.SelectedText = ""
        Me.SubNETval.SelectionLength = 0
        Me.SubNETval.SelectionStart = 0
        Me.SubNETval.ShortcutsEnabled = True
        Me.SubNETval.Size = New System.Drawing.Size(179, 23)
        Me.SubNETval.TabIndex = 1
        Me.SubNETval.Text = "192.168.0."
        Me.SubNETval.UseSelectable = True
        Me.SubNETval.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.SubNETval.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'ScanButton
        '
        Me.ScanButton.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ScanButton.FontSize = MetroFramework.MetroButtonSize.Medium
        Me.ScanButton.FontWeight = MetroFramework.MetroButtonWeight.Light
        Me.ScanButton.Location = New System.Drawing.Point(280, 23)
        Me.ScanButton.Name = "ScanButton"
        Me.ScanButton.Size = New System.Drawing.Size(75, 23)
        Me.ScanButton.TabIndex = 2
        Me.ScanButton.Text = "Scan"
        Me.ScanButton.UseSelectable = True
        '
        'SelectButton
        '
        Me.SelectButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SelectButton.FontSize = MetroFramework.MetroButtonSize.Medium
        Me.SelectButton.FontWeight = MetroFramework.MetroButtonWeight.Light
        Me.SelectButton.Location = New System.Drawing.Point(379, 23)
        Me.SelectButton.Name = "SelectButton"
        Me.SelectButton.Size = New System.Drawing.Size(75, 23)
        Me.SelectButton.TabIndex = 3
        Me.SelectButton.Text = "Select IP"
        Me.SelectButton.UseSelectable = True
        '
        'BackgroundWorkerIPScan
        '
        '
        'IPScanner
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(510, 459)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "IPScanner"
        Me.Style = MetroFramework.MetroColorStyle.Red
        Me.Text = "IP Scanner"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.IpAddressList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents IpAddressList As DataGridView
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents MetroLabel1 As MetroFramework.Controls.MetroLabel
    Friend WithEvents SubNETval As MetroFramework.Controls.MetroTextBox
    Friend WithEvents ScanButton As MetroFramework.Controls.MetroButton
    Friend WithEvents BackgroundWorkerIPScan As System.ComponentModel.BackgroundWorker
    Friend WithEvents SelectButton As MetroFramework.Controls.MetroButton
    Friend WithEvents IP_ADDRESS As DataGridViewTextBoxColumn
    Friend WithEvents STATUS As DataGridViewTextBoxColumn
    Friend WithEvents MACAddress As DataGridViewTextBoxColumn
End Class
