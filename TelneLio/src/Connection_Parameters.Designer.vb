<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Connection_Parameters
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.RTUGroupBox = New System.Windows.Forms.GroupBox()
        Me.RTUTableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.RTUCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.M_PortComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.M_AddressTextBox1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.M_BaudRateComboBox = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.M_TimeoutTextBox1 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.MainTimer_TextBox = New System.Windows.Forms.TextBox()
        Me.TCPGroupBox = New System.Windows.Forms.GroupBox()
        Me.TCPTableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.TCPCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.M_AddressIPTextBox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.M_PortTextBox = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.M_AddressTextBox2 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.M_TimeoutTextBox2 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TCPMainTimer_TextBox = New System.Windows.Forms.TextBox()
        Me.CANGroupBox = New System.Windows.Forms.GroupBox()
        Me.CANTableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.CanOpenCheckBox = New System.Windows.Forms.CheckBox()
        Me.ListViewAvailInterfaces = New System.Windows.Forms.ListView()
        Me.LblHWID = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ListBoxBaudrate = New System.Windows.Forms.ListBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.NodeIDSelector = New System.Windows.Forms.NumericUpDown()
        Me.AutoNID = New System.Windows.Forms.CheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.C_MainTimer_TextBox = New System.Windows.Forms.TextBox()
        Me.ConnParCloseButton = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.RTUGroupBox.SuspendLayout()
        Me.RTUTableLayoutPanel.SuspendLayout()
        Me.TCPGroupBox.SuspendLayout()
        Me.TCPTableLayoutPanel.SuspendLayout()
        Me.CANGroupBox.SuspendLayout()
        Me.CANTableLayoutPanel.SuspendLayout()
        CType(Me.NodeIDSelector, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.Controls.Add(Me.RTUGroupBox, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TCPGroupBox, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.CANGroupBox, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ConnParCloseButton, 2, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(20, 60)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(760, 400)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'RTUGroupBox
        '
        Me.RTUGroupBox.Controls.Add(Me.RTUTableLayoutPanel)
        Me.RTUGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RTUGroupBox.Font = New System.Drawing.Font("Segoe UI Light", 9.75!)
        Me.RTUGroupBox.Name = "RTUGroupBox"
        Me.RTUGroupBox.TabIndex = 0
        Me.RTUGroupBox.TabStop = False
        Me.RTUGroupBox.Text = "Modbus RTU"
        '
        'RTUTableLayoutPanel
        '
        Me.RTUTableLayoutPanel.ColumnCount = 2
        Me.RTUTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.RTUTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.RTUTableLayoutPanel.Controls.Add(Me.RTUCheckBox, 0, 0)
        Me.RTUTableLayoutPanel.Controls.Add(Me.Label1, 0, 1)
        Me.RTUTableLayoutPanel.Controls.Add(Me.M_PortComboBox1, 1, 1)
        Me.RTUTableLayoutPanel.Controls.Add(Me.Label2, 0, 2)
        Me.RTUTableLayoutPanel.Controls.Add(Me.M_AddressTextBox1, 1, 2)
        Me.RTUTableLayoutPanel.Controls.Add(Me.Label3, 0, 3)
        Me.RTUTableLayoutPanel.Controls.Add(Me.M_BaudRateComboBox, 1, 3)
        Me.RTUTableLayoutPanel.Controls.Add(Me.Label4, 0, 4)
        Me.RTUTableLayoutPanel.Controls.Add(Me.M_TimeoutTextBox1, 1, 4)
        Me.RTUTableLayoutPanel.Controls.Add(Me.Label5, 0, 5)
        Me.RTUTableLayoutPanel.Controls.Add(Me.MainTimer_TextBox, 1, 5)
        Me.RTUTableLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RTUTableLayoutPanel.Name = "RTUTableLayoutPanel"
        Me.RTUTableLayoutPanel.RowCount = 7
        Me.RTUTableLayoutPanel.TabIndex = 0
        '
        'RTUCheckBox
        '
        Me.RTUCheckBox.AutoSize = True
        Me.RTUTableLayoutPanel.SetColumnSpan(Me.RTUCheckBox, 2)
        Me.RTUCheckBox.Checked = True
        Me.RTUCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.RTUCheckBox.Name = "RTUCheckBox"
        Me.RTUCheckBox.TabIndex = 0
        Me.RTUCheckBox.Text = "Modbus RTU"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Port:"
        '
        'M_PortComboBox1
        '
        Me.M_PortComboBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.M_PortComboBox1.Name = "M_PortComboBox1"
        Me.M_PortComboBox1.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Address:"
        '
        'M_AddressTextBox1
        '
        Me.M_AddressTextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.M_AddressTextBox1.Name = "M_AddressTextBox1"
        Me.M_AddressTextBox1.ReadOnly = True
        Me.M_AddressTextBox1.TabIndex = 2
        Me.M_AddressTextBox1.Text = "1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Baud rate:"
        '
        'M_BaudRateComboBox
        '
        Me.M_BaudRateComboBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.M_BaudRateComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.M_BaudRateComboBox.Enabled = False
        Me.M_BaudRateComboBox.Items.AddRange(New Object() {"9600", "19200", "38400", "57600", "115200", "230400", "460800"})
        Me.M_BaudRateComboBox.Name = "M_BaudRateComboBox"
        Me.M_BaudRateComboBox.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Timeout (ms):"
        '
        'M_TimeoutTextBox1
        '
        Me.M_TimeoutTextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.M_TimeoutTextBox1.Name = "M_TimeoutTextBox1"
        Me.M_TimeoutTextBox1.ReadOnly = True
        Me.M_TimeoutTextBox1.TabIndex = 4
        Me.M_TimeoutTextBox1.Text = "1000"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Poll time (ms):"
        '
        'MainTimer_TextBox
        '
        Me.MainTimer_TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainTimer_TextBox.Name = "MainTimer_TextBox"
        Me.MainTimer_TextBox.TabIndex = 5
        Me.MainTimer_TextBox.Text = "100"
        '
        'TCPGroupBox
        '
        Me.TCPGroupBox.Controls.Add(Me.TCPTableLayoutPanel)
        Me.TCPGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TCPGroupBox.Font = New System.Drawing.Font("Segoe UI Light", 9.75!)
        Me.TCPGroupBox.Name = "TCPGroupBox"
        Me.TCPGroupBox.TabIndex = 1
        Me.TCPGroupBox.TabStop = False
        Me.TCPGroupBox.Text = "Modbus TCP"
        '
        'TCPTableLayoutPanel
        '
        Me.TCPTableLayoutPanel.ColumnCount = 2
        Me.TCPTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TCPTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TCPTableLayoutPanel.Controls.Add(Me.TCPCheckBox, 0, 0)
        Me.TCPTableLayoutPanel.Controls.Add(Me.Label6, 0, 1)
        Me.TCPTableLayoutPanel.Controls.Add(Me.M_AddressIPTextBox, 1, 1)
        Me.TCPTableLayoutPanel.Controls.Add(Me.Label7, 0, 2)
        Me.TCPTableLayoutPanel.Controls.Add(Me.M_PortTextBox, 1, 2)
        Me.TCPTableLayoutPanel.Controls.Add(Me.Label8, 0, 3)
        Me.TCPTableLayoutPanel.Controls.Add(Me.M_AddressTextBox2, 1, 3)
        Me.TCPTableLayoutPanel.Controls.Add(Me.Label9, 0, 4)
        Me.TCPTableLayoutPanel.Controls.Add(Me.M_TimeoutTextBox2, 1, 4)
        Me.TCPTableLayoutPanel.Controls.Add(Me.Label10, 0, 5)
        Me.TCPTableLayoutPanel.Controls.Add(Me.TCPMainTimer_TextBox, 1, 5)
        Me.TCPTableLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TCPTableLayoutPanel.Name = "TCPTableLayoutPanel"
        Me.TCPTableLayoutPanel.RowCount = 7
        Me.TCPTableLayoutPanel.TabIndex = 0
        '
        'TCPCheckBox
        '
        Me.TCPCheckBox.AutoSize = True
        Me.TCPTableLayoutPanel.SetColumnSpan(Me.TCPCheckBox, 2)
        Me.TCPCheckBox.Name = "TCPCheckBox"
        Me.TCPCheckBox.TabIndex = 0
        Me.TCPCheckBox.Text = "Modbus TCP"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "IP address:"
        '
        'M_AddressIPTextBox
        '
        Me.M_AddressIPTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.M_AddressIPTextBox.Name = "M_AddressIPTextBox"
        Me.M_AddressIPTextBox.TabIndex = 1
        Me.M_AddressIPTextBox.Text = "127.0.0.1"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Port:"
        '
        'M_PortTextBox
        '
        Me.M_PortTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.M_PortTextBox.Name = "M_PortTextBox"
        Me.M_PortTextBox.ReadOnly = True
        Me.M_PortTextBox.TabIndex = 2
        Me.M_PortTextBox.Text = "502"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Unit:"
        '
        'M_AddressTextBox2
        '
        Me.M_AddressTextBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.M_AddressTextBox2.Name = "M_AddressTextBox2"
        Me.M_AddressTextBox2.ReadOnly = True
        Me.M_AddressTextBox2.TabIndex = 3
        Me.M_AddressTextBox2.Text = "1"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Timeout (ms):"
        '
        'M_TimeoutTextBox2
        '
        Me.M_TimeoutTextBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.M_TimeoutTextBox2.Name = "M_TimeoutTextBox2"
        Me.M_TimeoutTextBox2.TabIndex = 4
        Me.M_TimeoutTextBox2.Text = "1000"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Poll time (ms):"
        '
        'TCPMainTimer_TextBox
        '
        Me.TCPMainTimer_TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TCPMainTimer_TextBox.Name = "TCPMainTimer_TextBox"
        Me.TCPMainTimer_TextBox.TabIndex = 5
        Me.TCPMainTimer_TextBox.Text = "100"
        '
        'CANGroupBox
        '
        Me.CANGroupBox.Controls.Add(Me.CANTableLayoutPanel)
        Me.CANGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CANGroupBox.Font = New System.Drawing.Font("Segoe UI Light", 9.75!)
        Me.CANGroupBox.Name = "CANGroupBox"
        Me.CANGroupBox.TabIndex = 2
        Me.CANGroupBox.TabStop = False
        Me.CANGroupBox.Text = "CANopen"
        '
        'CANTableLayoutPanel
        '
        Me.CANTableLayoutPanel.ColumnCount = 2
        Me.CANTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.CANTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.CANTableLayoutPanel.Controls.Add(Me.CanOpenCheckBox, 0, 0)
        Me.CANTableLayoutPanel.Controls.Add(Me.ListViewAvailInterfaces, 0, 1)
        Me.CANTableLayoutPanel.Controls.Add(Me.LblHWID, 0, 2)
        Me.CANTableLayoutPanel.Controls.Add(Me.Label11, 0, 3)
        Me.CANTableLayoutPanel.Controls.Add(Me.ListBoxBaudrate, 1, 3)
        Me.CANTableLayoutPanel.Controls.Add(Me.Label12, 0, 4)
        Me.CANTableLayoutPanel.Controls.Add(Me.NodeIDSelector, 1, 4)
        Me.CANTableLayoutPanel.Controls.Add(Me.AutoNID, 1, 5)
        Me.CANTableLayoutPanel.Controls.Add(Me.Label13, 0, 6)
        Me.CANTableLayoutPanel.Controls.Add(Me.C_MainTimer_TextBox, 1, 6)
        Me.CANTableLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CANTableLayoutPanel.Name = "CANTableLayoutPanel"
        Me.CANTableLayoutPanel.RowCount = 8
        Me.CANTableLayoutPanel.TabIndex = 0
        '
        'CanOpenCheckBox
        '
        Me.CanOpenCheckBox.AutoSize = True
        Me.CANTableLayoutPanel.SetColumnSpan(Me.CanOpenCheckBox, 2)
        Me.CanOpenCheckBox.Name = "CanOpenCheckBox"
        Me.CanOpenCheckBox.TabIndex = 0
        Me.CanOpenCheckBox.Text = "CANopen (IXXAT)"
        '
        'ListViewAvailInterfaces
        '
        Me.CANTableLayoutPanel.SetColumnSpan(Me.ListViewAvailInterfaces, 2)
        Me.ListViewAvailInterfaces.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListViewAvailInterfaces.HideSelection = False
        Me.ListViewAvailInterfaces.MultiSelect = False
        Me.ListViewAvailInterfaces.Name = "ListViewAvailInterfaces"
        Me.ListViewAvailInterfaces.Size = New System.Drawing.Size(230, 60)
        Me.ListViewAvailInterfaces.TabIndex = 1
        Me.ListViewAvailInterfaces.UseCompatibleStateImageBehavior = False
        Me.ListViewAvailInterfaces.View = System.Windows.Forms.View.List
        '
        'LblHWID
        '
        Me.LblHWID.AutoSize = True
        Me.CANTableLayoutPanel.SetColumnSpan(Me.LblHWID, 2)
        Me.LblHWID.Name = "LblHWID"
        Me.LblHWID.Text = "Hardware ID / Serial Number: -"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Bit rate (kbit/s):"
        '
        'ListBoxBaudrate
        '
        Me.ListBoxBaudrate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBoxBaudrate.Items.AddRange(New Object() {"125", "250", "500", "800", "1000"})
        Me.ListBoxBaudrate.Name = "ListBoxBaudrate"
        Me.ListBoxBaudrate.Size = New System.Drawing.Size(110, 60)
        Me.ListBoxBaudrate.TabIndex = 2
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "Node ID:"
        '
        'NodeIDSelector
        '
        Me.NodeIDSelector.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NodeIDSelector.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NodeIDSelector.Name = "NodeIDSelector"
        Me.NodeIDSelector.TabIndex = 3
        Me.NodeIDSelector.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'AutoNID
        '
        Me.AutoNID.AutoSize = True
        Me.AutoNID.Enabled = False
        Me.AutoNID.Name = "AutoNID"
        Me.AutoNID.TabIndex = 4
        Me.AutoNID.Text = "AutoNID"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "Poll time (ms):"
        '
        'C_MainTimer_TextBox
        '
        Me.C_MainTimer_TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C_MainTimer_TextBox.Name = "C_MainTimer_TextBox"
        Me.C_MainTimer_TextBox.TabIndex = 5
        Me.C_MainTimer_TextBox.Text = "100"
        '
        'ConnParCloseButton
        '
        Me.ConnParCloseButton.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.ConnParCloseButton.Name = "ConnParCloseButton"
        Me.ConnParCloseButton.Size = New System.Drawing.Size(100, 30)
        Me.ConnParCloseButton.TabIndex = 3
        Me.ConnParCloseButton.Text = "Close"
        Me.ConnParCloseButton.UseVisualStyleBackColor = True
        '
        'Connection_Parameters
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 480)
        Me.ControlBox = False
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "Connection_Parameters"
        Me.Style = MetroFramework.MetroColorStyle.Red
        Me.Text = "Connection Parameters"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.RTUGroupBox.ResumeLayout(False)
        Me.RTUTableLayoutPanel.ResumeLayout(False)
        Me.RTUTableLayoutPanel.PerformLayout()
        Me.TCPGroupBox.ResumeLayout(False)
        Me.TCPTableLayoutPanel.ResumeLayout(False)
        Me.TCPTableLayoutPanel.PerformLayout()
        Me.CANGroupBox.ResumeLayout(False)
        Me.CANTableLayoutPanel.ResumeLayout(False)
        Me.CANTableLayoutPanel.PerformLayout()
        CType(Me.NodeIDSelector, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents RTUGroupBox As GroupBox
    Friend WithEvents RTUTableLayoutPanel As TableLayoutPanel
    Friend WithEvents RTUCheckBox As CheckBox
    Friend WithEvents Label1 As Label
    Friend WithEvents M_PortComboBox1 As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents M_AddressTextBox1 As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents M_BaudRateComboBox As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents M_TimeoutTextBox1 As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents MainTimer_TextBox As TextBox
    Friend WithEvents TCPGroupBox As GroupBox
    Friend WithEvents TCPTableLayoutPanel As TableLayoutPanel
    Friend WithEvents TCPCheckBox As CheckBox
    Friend WithEvents Label6 As Label
    Friend WithEvents M_AddressIPTextBox As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents M_PortTextBox As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents M_AddressTextBox2 As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents M_TimeoutTextBox2 As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents TCPMainTimer_TextBox As TextBox
    Friend WithEvents CANGroupBox As GroupBox
    Friend WithEvents CANTableLayoutPanel As TableLayoutPanel
    Friend WithEvents CanOpenCheckBox As CheckBox
    Friend WithEvents ListViewAvailInterfaces As ListView
    Friend WithEvents LblHWID As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents ListBoxBaudrate As ListBox
    Friend WithEvents Label12 As Label
    Friend WithEvents NodeIDSelector As NumericUpDown
    Friend WithEvents AutoNID As CheckBox
    Friend WithEvents Label13 As Label
    Friend WithEvents C_MainTimer_TextBox As TextBox
    Friend WithEvents ConnParCloseButton As Button
End Class
