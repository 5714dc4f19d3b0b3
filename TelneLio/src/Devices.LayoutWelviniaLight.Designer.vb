Partial Class Devices
    Inherits MetroFramework.Forms.MetroForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel2, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel3, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel4, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel5, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel6, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel7, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel10, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel11, 1, 8)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 10
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(597, 260)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'MetroLabel12
        '
        Me.MetroLabel12.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel12.AutoSize = True
        Me.MetroLabel12.Location = New System.Drawing.Point(358, 3)
        Me.MetroLabel12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel12.Name = "MetroLabel12"
        Me.MetroLabel12.Size = New System.Drawing.Size(86, 19)
        Me.MetroLabel12.TabIndex = 11
        Me.MetroLabel12.Text = "24 Vdc+/-5%"
        '
        'MetroLabel13
        '
        Me.MetroLabel13.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel13.AutoSize = True
        Me.MetroLabel13.Location = New System.Drawing.Point(398, 29)
        Me.MetroLabel13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel13.Name = "MetroLabel13"
        Me.MetroLabel13.Size = New System.Drawing.Size(46, 19)
        Me.MetroLabel13.TabIndex = 12
        Me.MetroLabel13.Text = "12 Vdc"
        '
        'MetroLabel14
        '
        Me.MetroLabel14.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel14.AutoSize = True
        Me.MetroLabel14.Location = New System.Drawing.Point(396, 55)
        Me.MetroLabel14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel14.Name = "MetroLabel14"
        Me.MetroLabel14.Size = New System.Drawing.Size(48, 19)
        Me.MetroLabel14.TabIndex = 13
        Me.MetroLabel14.Text = "48 Vdc"
        '
        'MetroLabel15
        '
        Me.MetroLabel15.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel15.AutoSize = True
        Me.MetroLabel15.Location = New System.Drawing.Point(396, 81)
        Me.MetroLabel15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel15.Name = "MetroLabel15"
        Me.MetroLabel15.Size = New System.Drawing.Size(48, 19)
        Me.MetroLabel15.TabIndex = 14
        Me.MetroLabel15.Text = "60 Vdc"
        '
        'WELVINIA550SelectButton
        '
        Me.WELVINIA550SelectButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WELVINIA550SelectButton.Location = New System.Drawing.Point(515, 238)
        Me.WELVINIA550SelectButton.Margin = New System.Windows.Forms.Padding(2)
        Me.WELVINIA550SelectButton.Name = "WELVINIA550SelectButton"
        Me.WELVINIA550SelectButton.Size = New System.Drawing.Size(80, 20)
        Me.WELVINIA550SelectButton.TabIndex = 22
        Me.WELVINIA550SelectButton.Text = "Select Drive"
        Me.WELVINIA550SelectButton.UseSelectable = True
        '
        'MetroLabel16
        '
        Me.MetroLabel16.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel16.AutoSize = True
        Me.MetroLabel16.Location = New System.Drawing.Point(415, 107)
        Me.MetroLabel16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel16.Name = "MetroLabel16"
        Me.MetroLabel16.Size = New System.Drawing.Size(29, 19)
        Me.MetroLabel16.TabIndex = 15
        Me.MetroLabel16.Text = "4 A"
        '
        'MetroLabel17
        '
        Me.MetroLabel17.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel17.AutoSize = True
        Me.MetroLabel17.Location = New System.Drawing.Point(410, 133)
        Me.MetroLabel17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel17.Name = "MetroLabel17"
        Me.MetroLabel17.Size = New System.Drawing.Size(34, 19)
        Me.MetroLabel17.TabIndex = 16
        Me.MetroLabel17.Text = "15 A"
        '
        'MetroLabel18
        '
        Me.MetroLabel18.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel18.AutoSize = True
        Me.MetroLabel18.Location = New System.Drawing.Point(397, 159)
        Me.MetroLabel18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel18.Name = "MetroLabel18"
        Me.MetroLabel18.Size = New System.Drawing.Size(47, 19)
        Me.MetroLabel18.TabIndex = 17
        Me.MetroLabel18.Text = "240 W"
        '
        'MetroLabel21
        '
        Me.MetroLabel21.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel21.AutoSize = True
        Me.MetroLabel21.Location = New System.Drawing.Point(346, 185)
        Me.MetroLabel21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel21.Name = "MetroLabel21"
        Me.MetroLabel21.Size = New System.Drawing.Size(98, 19)
        Me.MetroLabel21.TabIndex = 20
        Me.MetroLabel21.Text = "242x86x27 mm"
        '
        'MetroLabel22
        '
        Me.MetroLabel22.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel22.AutoSize = True
        Me.MetroLabel22.Location = New System.Drawing.Point(368, 211)
        Me.MetroLabel22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel22.Name = "MetroLabel22"
        Me.MetroLabel22.Size = New System.Drawing.Size(76, 19)
        Me.MetroLabel22.TabIndex = 21
        Me.MetroLabel22.Text = "Wall Mount"
        '
        'MetroLabel1
        '
        Me.MetroLabel1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel1.AutoSize = True
        Me.MetroLabel1.Location = New System.Drawing.Point(209, 3)
        Me.MetroLabel1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel1.Name = "MetroLabel1"
        Me.MetroLabel1.Size = New System.Drawing.Size(86, 19)
        Me.MetroLabel1.TabIndex = 0
        Me.MetroLabel1.Text = "Logic Supply:"
        '
        'MetroLabel2
        '
        Me.MetroLabel2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel2.AutoSize = True
        Me.MetroLabel2.Location = New System.Drawing.Point(136, 29)
        Me.MetroLabel2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel2.Name = "MetroLabel2"
        Me.MetroLabel2.Size = New System.Drawing.Size(159, 19)
        Me.MetroLabel2.TabIndex = 1
        Me.MetroLabel2.Text = "Minimum Supply Voltage:"
        '
        'MetroLabel3
        '
        Me.MetroLabel3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel3.AutoSize = True
        Me.MetroLabel3.Location = New System.Drawing.Point(142, 55)
        Me.MetroLabel3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel3.Name = "MetroLabel3"
        Me.MetroLabel3.Size = New System.Drawing.Size(153, 19)
        Me.MetroLabel3.TabIndex = 2
        Me.MetroLabel3.Text = "Nominal Supply Voltage:"
        '
        'MetroLabel4
        '
        Me.MetroLabel4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel4.AutoSize = True
        Me.MetroLabel4.Location = New System.Drawing.Point(133, 81)
        Me.MetroLabel4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel4.Name = "MetroLabel4"
        Me.MetroLabel4.Size = New System.Drawing.Size(162, 19)
        Me.MetroLabel4.TabIndex = 3
        Me.MetroLabel4.Text = "Maximum Supply Voltage:"
        '
        'MetroLabel5
        '
        Me.MetroLabel5.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel5.AutoSize = True
        Me.MetroLabel5.Location = New System.Drawing.Point(185, 107)
        Me.MetroLabel5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel5.Name = "MetroLabel5"
        Me.MetroLabel5.Size = New System.Drawing.Size(110, 19)
        Me.MetroLabel5.TabIndex = 4
        Me.MetroLabel5.Text = "Nominal Current:"
        '
        'MetroLabel6
        '
        Me.MetroLabel6.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel6.AutoSize = True
        Me.MetroLabel6.Location = New System.Drawing.Point(208, 133)
        Me.MetroLabel6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel6.Name = "MetroLabel6"
        Me.MetroLabel6.Size = New System.Drawing.Size(87, 19)
        Me.MetroLabel6.TabIndex = 5
        Me.MetroLabel6.Text = "Peak Current:"
        '
        'MetroLabel7
        '
        Me.MetroLabel7.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel7.AutoSize = True
        Me.MetroLabel7.Location = New System.Drawing.Point(201, 159)
        Me.MetroLabel7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel7.Name = "MetroLabel7"
        Me.MetroLabel7.Size = New System.Drawing.Size(94, 19)
        Me.MetroLabel7.TabIndex = 6
        Me.MetroLabel7.Text = "Output Power:"
        '
        'MetroLabel10
        '
        Me.MetroLabel10.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel10.AutoSize = True
        Me.MetroLabel10.Location = New System.Drawing.Point(217, 185)
        Me.MetroLabel10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel10.Name = "MetroLabel10"
        Me.MetroLabel10.Size = New System.Drawing.Size(78, 19)
        Me.MetroLabel10.TabIndex = 9
        Me.MetroLabel10.Text = "Dimensions:"
        '
        'MetroLabel11
        '
        Me.MetroLabel11.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel11.AutoSize = True
        Me.MetroLabel11.Location = New System.Drawing.Point(185, 211)
        Me.MetroLabel11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel11.Name = "MetroLabel11"
        Me.MetroLabel11.Size = New System.Drawing.Size(110, 19)
        Me.MetroLabel11.TabIndex = 10
        Me.MetroLabel11.Text = "Mounting Model:"
        '
        'SplitContainer2
        '
        Me.SplitContainer2.BackColor = System.Drawing.Color.White
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.PictureBox1)
        Me.SplitContainer2.Size = New System.Drawing.Size(174, 302)
        Me.SplitContainer2.SplitterDistance = 226
        Me.SplitContainer2.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = My.Resources.Resources.WELVINIA
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(174, 226)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'DevicesTabControl
        '
        Me.DevicesTabControl.AccessibleDescription = ""
        Me.DevicesTabControl.AccessibleName = ""
        Me.DevicesTabControl.Controls.Add(Me.WELVINIATabPage)
        Me.DevicesTabControl.Controls.Add(Me.DuetADTabPage)
        Me.DevicesTabControl.Controls.Add(Me.PalletConvTabPage)
        Me.DevicesTabControl.Controls.Add(Me.WELVINIALightTabPage)
        Me.DevicesTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DevicesTabControl.Location = New System.Drawing.Point(20, 60)
        Me.DevicesTabControl.Name = "DevicesTabControl"
        Me.DevicesTabControl.SelectedIndex = 1
        Me.DevicesTabControl.Size = New System.Drawing.Size(791, 344)
        Me.DevicesTabControl.Style = MetroFramework.MetroColorStyle.Red
        Me.DevicesTabControl.TabIndex = 0
        Me.DevicesTabControl.UseSelectable = True
        '
        'WELVINIALightTabPage
        '
        Me.WELVINIALightTabPage.Controls.Add(Me.SplitContainer7)
        Me.WELVINIALightTabPage.HorizontalScrollbarBarColor = False
        Me.WELVINIALightTabPage.HorizontalScrollbarHighlightOnWheel = False
        Me.WELVINIALightTabPage.HorizontalScrollbarSize = 0
        Me.WELVINIALightTabPage.Location = New System.Drawing.Point(4, 38)
        Me.WELVINIALightTabPage.Name = "WELVINIALightTabPage"
        Me.WELVINIALightTabPage.Size = New System.Drawing.Size(783, 302)
        Me.WELVINIALightTabPage.TabIndex = 8
        Me.WELVINIALightTabPage.Text = "WELVINIA Light"
        Me.WELVINIALightTabPage.VerticalScrollbarBarColor = False
        Me.WELVINIALightTabPage.VerticalScrollbarHighlightOnWheel = False
        Me.WELVINIALightTabPage.VerticalScrollbarSize = 0
        '
        'SplitContainer7
        '
        Me.SplitContainer7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer7.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer7.Name = "SplitContainer7"
        '
        'SplitContainer7.Panel1
        '
        Me.SplitContainer7.Panel1.Controls.Add(Me.MetroTabControl2)
        '
        'SplitContainer7.Panel2
        '
        Me.SplitContainer7.Panel2.Controls.Add(Me.SplitContainer8)
        Me.SplitContainer7.Size = New System.Drawing.Size(783, 302)
        Me.SplitContainer7.SplitterDistance = 605
        Me.SplitContainer7.TabIndex = 5
        '
        'MetroTabControl2
        '
        Me.MetroTabControl2.Controls.Add(Me.MetroTabPage3)
        Me.MetroTabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MetroTabControl2.Location = New System.Drawing.Point(0, 0)
        Me.MetroTabControl2.Name = "MetroTabControl2"
        Me.MetroTabControl2.SelectedIndex = 0
        Me.MetroTabControl2.Size = New System.Drawing.Size(605, 302)
        Me.MetroTabControl2.Style = MetroFramework.MetroColorStyle.Red
        Me.MetroTabControl2.TabIndex = 0
        Me.MetroTabControl2.UseSelectable = True
        '
        'MetroTabPage3
        '
        Me.MetroTabPage3.Controls.Add(Me.TableLayoutPanel8)
        Me.MetroTabPage3.HorizontalScrollbarBarColor = False
        Me.MetroTabPage3.HorizontalScrollbarHighlightOnWheel = False
        Me.MetroTabPage3.HorizontalScrollbarSize = 0
        Me.MetroTabPage3.Location = New System.Drawing.Point(4, 38)
        Me.MetroTabPage3.Name = "MetroTabPage3"
        Me.MetroTabPage3.Size = New System.Drawing.Size(597, 260)
        Me.MetroTabPage3.TabIndex = 0
        Me.MetroTabPage3.Text = "WELVINIA Light 48V"
        Me.MetroTabPage3.VerticalScrollbarBarColor = False
        Me.MetroTabPage3.VerticalScrollbarHighlightOnWheel = False
        Me.MetroTabPage3.VerticalScrollbarSize = 0
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel8.ColumnCount = 4
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.MetroLabel166, 2, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.MetroLabel167, 2, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.MetroLabel168, 2, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.WELVINIALightSelectButton, 3, 9)
        Me.TableLayoutPanel8.Controls.Add(Me.MetroLabel169, 2, 4)
        Me.TableLayoutPanel8.Controls.Add(Me.MetroLabel170, 2, 5)
        Me.TableLayoutPanel8.Controls.Add(Me.MetroLabel171, 2, 6)
        Me.TableLayoutPanel8.Controls.Add(Me.MetroLabel172, 2, 7)
        Me.TableLayoutPanel8.Controls.Add(Me.MetroLabel173, 1, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.MetroLabel174, 1, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.MetroLabel176, 1, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.MetroLabel177, 1, 4)
        Me.TableLayoutPanel8.Controls.Add(Me.MetroLabel178, 1, 5)
        Me.TableLayoutPanel8.Controls.Add(Me.MetroLabel179, 1, 6)
        Me.TableLayoutPanel8.Controls.Add(Me.MetroLabel180, 1, 7)
        Me.TableLayoutPanel8.Controls.Add(Me.MetroLabel181, 1, 8)
        Me.TableLayoutPanel8.Controls.Add(Me.MetroLabel182, 2, 8)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel8.Margin = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 10
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(597, 260)
        Me.TableLayoutPanel8.TabIndex = 3
        '
        'MetroLabel166
        '
        Me.MetroLabel166.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel166.AutoSize = True
        Me.MetroLabel166.Location = New System.Drawing.Point(396, 29)
        Me.MetroLabel166.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel166.Name = "MetroLabel166"
        Me.MetroLabel166.Size = New System.Drawing.Size(48, 19)
        Me.MetroLabel166.TabIndex = 12
        Me.MetroLabel166.Text = "24 Vdc"
        '
        'MetroLabel167
        '
        Me.MetroLabel167.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel167.AutoSize = True
        Me.MetroLabel167.Location = New System.Drawing.Point(396, 55)
        Me.MetroLabel167.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel167.Name = "MetroLabel167"
        Me.MetroLabel167.Size = New System.Drawing.Size(48, 19)
        Me.MetroLabel167.TabIndex = 13
        Me.MetroLabel167.Text = "48 Vdc"
        '
        'MetroLabel168
        '
        Me.MetroLabel168.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel168.AutoSize = True
        Me.MetroLabel168.Location = New System.Drawing.Point(396, 81)
        Me.MetroLabel168.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel168.Name = "MetroLabel168"
        Me.MetroLabel168.Size = New System.Drawing.Size(48, 19)
        Me.MetroLabel168.TabIndex = 14
        Me.MetroLabel168.Text = "52 Vdc"
        '
        'WELVINIALightSelectButton
        '
        Me.WELVINIALightSelectButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WELVINIALightSelectButton.Location = New System.Drawing.Point(515, 238)
        Me.WELVINIALightSelectButton.Margin = New System.Windows.Forms.Padding(2)
        Me.WELVINIALightSelectButton.Name = "WELVINIALightSelectButton"
        Me.WELVINIALightSelectButton.Size = New System.Drawing.Size(80, 20)
        Me.WELVINIALightSelectButton.TabIndex = 22
        Me.WELVINIALightSelectButton.Text = "Select Drive"
        Me.WELVINIALightSelectButton.UseSelectable = True
        '
        'MetroLabel169
        '
        Me.MetroLabel169.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel169.AutoSize = True
        Me.MetroLabel169.Location = New System.Drawing.Point(415, 107)
        Me.MetroLabel169.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel169.Name = "MetroLabel169"
        Me.MetroLabel169.Size = New System.Drawing.Size(29, 19)
        Me.MetroLabel169.TabIndex = 15
        Me.MetroLabel169.Text = "3 A"
        '
        'MetroLabel170
        '
        Me.MetroLabel170.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel170.AutoSize = True
        Me.MetroLabel170.Location = New System.Drawing.Point(415, 133)
        Me.MetroLabel170.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel170.Name = "MetroLabel170"
        Me.MetroLabel170.Size = New System.Drawing.Size(29, 19)
        Me.MetroLabel170.TabIndex = 16
        Me.MetroLabel170.Text = "8 A"
        '
        'MetroLabel171
        '
        Me.MetroLabel171.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel171.AutoSize = True
        Me.MetroLabel171.Location = New System.Drawing.Point(404, 159)
        Me.MetroLabel171.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel171.Name = "MetroLabel171"
        Me.MetroLabel171.Size = New System.Drawing.Size(40, 19)
        Me.MetroLabel171.TabIndex = 17
        Me.MetroLabel171.Text = "50 W"
        '
        'MetroLabel172
        '
        Me.MetroLabel172.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel172.AutoSize = True
        Me.MetroLabel172.Location = New System.Drawing.Point(393, 185)
        Me.MetroLabel172.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel172.Name = "MetroLabel172"
        Me.MetroLabel172.Size = New System.Drawing.Size(51, 19)
        Me.MetroLabel172.TabIndex = 20
        Me.MetroLabel172.Text = "50 mm"
        '
        'MetroLabel173
        '
        Me.MetroLabel173.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel173.AutoSize = True
        Me.MetroLabel173.Location = New System.Drawing.Point(136, 29)
        Me.MetroLabel173.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel173.Name = "MetroLabel173"
        Me.MetroLabel173.Size = New System.Drawing.Size(159, 19)
        Me.MetroLabel173.TabIndex = 1
        Me.MetroLabel173.Text = "Minimum Supply Voltage:"
        '
        'MetroLabel174
        '
        Me.MetroLabel174.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel174.AutoSize = True
        Me.MetroLabel174.Location = New System.Drawing.Point(142, 55)
        Me.MetroLabel174.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel174.Name = "MetroLabel174"
        Me.MetroLabel174.Size = New System.Drawing.Size(153, 19)
        Me.MetroLabel174.TabIndex = 2
        Me.MetroLabel174.Text = "Nominal Supply Voltage:"
        '
        'MetroLabel176
        '
        Me.MetroLabel176.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel176.AutoSize = True
        Me.MetroLabel176.Location = New System.Drawing.Point(133, 81)
        Me.MetroLabel176.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel176.Name = "MetroLabel176"
        Me.MetroLabel176.Size = New System.Drawing.Size(162, 19)
        Me.MetroLabel176.TabIndex = 3
        Me.MetroLabel176.Text = "Maximum Supply Voltage:"
        '
        'MetroLabel177
        '
        Me.MetroLabel177.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel177.AutoSize = True
        Me.MetroLabel177.Location = New System.Drawing.Point(185, 107)
        Me.MetroLabel177.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel177.Name = "MetroLabel177"
        Me.MetroLabel177.Size = New System.Drawing.Size(110, 19)
        Me.MetroLabel177.TabIndex = 4
        Me.MetroLabel177.Text = "Nominal Current:"
        '
        'MetroLabel178
        '
        Me.MetroLabel178.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel178.AutoSize = True
        Me.MetroLabel178.Location = New System.Drawing.Point(208, 133)
        Me.MetroLabel178.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel178.Name = "MetroLabel178"
        Me.MetroLabel178.Size = New System.Drawing.Size(87, 19)
        Me.MetroLabel178.TabIndex = 5
        Me.MetroLabel178.Text = "Peak Current:"
        '
        'MetroLabel179
        '
        Me.MetroLabel179.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel179.AutoSize = True
        Me.MetroLabel179.Location = New System.Drawing.Point(201, 159)
        Me.MetroLabel179.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel179.Name = "MetroLabel179"
        Me.MetroLabel179.Size = New System.Drawing.Size(94, 19)
        Me.MetroLabel179.TabIndex = 6
        Me.MetroLabel179.Text = "Output Power:"
        '
        'MetroLabel180
        '
        Me.MetroLabel180.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel180.AutoSize = True
        Me.MetroLabel180.Location = New System.Drawing.Point(228, 185)
        Me.MetroLabel180.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel180.Name = "MetroLabel180"
        Me.MetroLabel180.Size = New System.Drawing.Size(67, 19)
        Me.MetroLabel180.TabIndex = 9
        Me.MetroLabel180.Text = "Diameter:"
        '
        'MetroLabel181
        '
        Me.MetroLabel181.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel181.AutoSize = True
        Me.MetroLabel181.Location = New System.Drawing.Point(231, 211)
        Me.MetroLabel181.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel181.Name = "MetroLabel181"
        Me.MetroLabel181.Size = New System.Drawing.Size(64, 19)
        Me.MetroLabel181.TabIndex = 23
        Me.MetroLabel181.Text = "Field Bus:"
        '
        'MetroLabel182
        '
        Me.MetroLabel182.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel182.AutoSize = True
        Me.MetroLabel182.Location = New System.Drawing.Point(374, 211)
        Me.MetroLabel182.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel182.Name = "MetroLabel182"
        Me.MetroLabel182.Size = New System.Drawing.Size(70, 19)
        Me.MetroLabel182.TabIndex = 24
        Me.MetroLabel182.Text = "CANOpen"
        '
        'SplitContainer8
        '
        Me.SplitContainer8.BackColor = System.Drawing.Color.White
        Me.SplitContainer8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer8.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer8.Name = "SplitContainer8"
        Me.SplitContainer8.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer8.Panel1
        '
        Me.SplitContainer8.Panel1.Controls.Add(Me.PictureBox4)
        Me.SplitContainer8.Size = New System.Drawing.Size(174, 302)
        Me.SplitContainer8.SplitterDistance = 228
        Me.SplitContainer8.TabIndex = 0
        '
        'PictureBox4
        '
        Me.PictureBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox4.Image = My.Resources.Resources.WELVINIA_LIGHT___faston
        Me.PictureBox4.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(174, 228)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 0
        Me.PictureBox4.TabStop = False
        '
        'MetroTabPage7
        '
        Me.MetroTabPage7.Controls.Add(Me.TableLayoutPanel9)
        Me.MetroTabPage7.HorizontalScrollbarBarColor = True
        Me.MetroTabPage7.HorizontalScrollbarHighlightOnWheel = False
        Me.MetroTabPage7.HorizontalScrollbarSize = 10
        Me.MetroTabPage7.Location = New System.Drawing.Point(4, 38)
        Me.MetroTabPage7.Name = "MetroTabPage7"
        Me.MetroTabPage7.Size = New System.Drawing.Size(597, 260)
        Me.MetroTabPage7.TabIndex = 3
        Me.MetroTabPage7.Text = "DuetAD EthernetIP"
        Me.MetroTabPage7.VerticalScrollbarBarColor = True
        Me.MetroTabPage7.VerticalScrollbarHighlightOnWheel = False
        Me.MetroTabPage7.VerticalScrollbarSize = 10
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel9.ColumnCount = 4
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.MetroLabel175, 2, 8)
        Me.TableLayoutPanel9.Controls.Add(Me.MetroLabel183, 0, 9)
        Me.TableLayoutPanel9.Controls.Add(Me.MetroLabel184, 1, 9)
        Me.TableLayoutPanel9.Controls.Add(Me.MetroLabel185, 1, 8)
        Me.TableLayoutPanel9.Controls.Add(Me.MetroLabel186, 0, 8)
        Me.TableLayoutPanel9.Controls.Add(Me.MetroLabel187, 0, 7)
        Me.TableLayoutPanel9.Controls.Add(Me.MetroLabel188, 0, 6)
        Me.TableLayoutPanel9.Controls.Add(Me.MetroLabel189, 1, 6)
        Me.TableLayoutPanel9.Controls.Add(Me.MetroLabel190, 0, 5)
        Me.TableLayoutPanel9.Controls.Add(Me.MetroLabel191, 0, 4)
        Me.TableLayoutPanel9.Controls.Add(Me.MetroLabel192, 1, 4)
        Me.TableLayoutPanel9.Controls.Add(Me.MetroLabel193, 0, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.MetroLabel194, 1, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.MetroLabel195, 0, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.MetroLabel196, 1, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.MetroLabel197, 0, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.MetroLabel198, 1, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.MetroLabel199, 1, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.MetroLabel200, 2, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.MetroLabel201, 1, 7)
        Me.TableLayoutPanel9.Controls.Add(Me.MetroLabel202, 1, 5)
        Me.TableLayoutPanel9.Controls.Add(Me.MetroLabel203, 2, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.MetroLabel204, 2, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.MetroLabel205, 2, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.MetroLabel206, 2, 4)
        Me.TableLayoutPanel9.Controls.Add(Me.MetroLabel207, 2, 5)
        Me.TableLayoutPanel9.Controls.Add(Me.MetroLabel208, 2, 6)
        Me.TableLayoutPanel9.Controls.Add(Me.MetroLabel209, 2, 7)
        Me.TableLayoutPanel9.Controls.Add(Me.MetroLabel210, 2, 9)
        Me.TableLayoutPanel9.Controls.Add(Me.DuetADEthIPSelectButton, 3, 10)
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel9.Margin = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 11
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(597, 260)
        Me.TableLayoutPanel9.TabIndex = 5
        '
        'MetroLabel175
        '
        Me.MetroLabel175.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel175.AutoSize = True
        Me.MetroLabel175.Location = New System.Drawing.Point(406, 186)
        Me.MetroLabel175.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel175.Name = "MetroLabel175"
        Me.MetroLabel175.Size = New System.Drawing.Size(69, 19)
        Me.MetroLabel175.TabIndex = 22
        Me.MetroLabel175.Text = "Integrated"
        '
        'MetroLabel183
        '
        Me.MetroLabel183.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel183.AutoSize = True
        Me.MetroLabel183.Location = New System.Drawing.Point(113, 209)
        Me.MetroLabel183.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel183.Name = "MetroLabel183"
        Me.MetroLabel183.Size = New System.Drawing.Size(64, 19)
        Me.MetroLabel183.TabIndex = 9
        Me.MetroLabel183.Text = "Field Bus:"
        '
        'MetroLabel184
        '
        Me.MetroLabel184.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel184.AutoSize = True
        Me.MetroLabel184.Location = New System.Drawing.Point(258, 209)
        Me.MetroLabel184.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel184.Name = "MetroLabel184"
        Me.MetroLabel184.Size = New System.Drawing.Size(68, 19)
        Me.MetroLabel184.TabIndex = 20
        Me.MetroLabel184.Text = "EthernetIP"
        '
        'MetroLabel185
        '
        Me.MetroLabel185.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel185.AutoSize = True
        Me.MetroLabel185.Location = New System.Drawing.Point(257, 186)
        Me.MetroLabel185.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel185.Name = "MetroLabel185"
        Me.MetroLabel185.Size = New System.Drawing.Size(69, 19)
        Me.MetroLabel185.TabIndex = 21
        Me.MetroLabel185.Text = "Integrated"
        '
        'MetroLabel186
        '
        Me.MetroLabel186.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel186.AutoSize = True
        Me.MetroLabel186.Location = New System.Drawing.Point(67, 186)
        Me.MetroLabel186.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel186.Name = "MetroLabel186"
        Me.MetroLabel186.Size = New System.Drawing.Size(110, 19)
        Me.MetroLabel186.TabIndex = 10
        Me.MetroLabel186.Text = "Mounting Model:"
        '
        'MetroLabel187
        '
        Me.MetroLabel187.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel187.AutoSize = True
        Me.MetroLabel187.Location = New System.Drawing.Point(83, 163)
        Me.MetroLabel187.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel187.Name = "MetroLabel187"
        Me.MetroLabel187.Size = New System.Drawing.Size(94, 19)
        Me.MetroLabel187.TabIndex = 24
        Me.MetroLabel187.Text = "Output Power:"
        '
        'MetroLabel188
        '
        Me.MetroLabel188.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel188.AutoSize = True
        Me.MetroLabel188.Location = New System.Drawing.Point(90, 140)
        Me.MetroLabel188.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel188.Name = "MetroLabel188"
        Me.MetroLabel188.Size = New System.Drawing.Size(87, 19)
        Me.MetroLabel188.TabIndex = 5
        Me.MetroLabel188.Text = "Peak Current:"
        '
        'MetroLabel189
        '
        Me.MetroLabel189.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel189.AutoSize = True
        Me.MetroLabel189.Location = New System.Drawing.Point(290, 140)
        Me.MetroLabel189.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel189.Name = "MetroLabel189"
        Me.MetroLabel189.Size = New System.Drawing.Size(36, 19)
        Me.MetroLabel189.TabIndex = 16
        Me.MetroLabel189.Text = "50 A"
        '
        'MetroLabel190
        '
        Me.MetroLabel190.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel190.AutoSize = True
        Me.MetroLabel190.Location = New System.Drawing.Point(67, 117)
        Me.MetroLabel190.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel190.Name = "MetroLabel190"
        Me.MetroLabel190.Size = New System.Drawing.Size(110, 19)
        Me.MetroLabel190.TabIndex = 23
        Me.MetroLabel190.Text = "Nominal Current:"
        '
        'MetroLabel191
        '
        Me.MetroLabel191.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel191.AutoSize = True
        Me.MetroLabel191.Location = New System.Drawing.Point(15, 94)
        Me.MetroLabel191.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel191.Name = "MetroLabel191"
        Me.MetroLabel191.Size = New System.Drawing.Size(162, 19)
        Me.MetroLabel191.TabIndex = 3
        Me.MetroLabel191.Text = "Maximum Supply Voltage:"
        '
        'MetroLabel192
        '
        Me.MetroLabel192.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel192.AutoSize = True
        Me.MetroLabel192.Location = New System.Drawing.Point(278, 94)
        Me.MetroLabel192.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel192.Name = "MetroLabel192"
        Me.MetroLabel192.Size = New System.Drawing.Size(48, 19)
        Me.MetroLabel192.TabIndex = 14
        Me.MetroLabel192.Text = "55 Vdc"
        '
        'MetroLabel193
        '
        Me.MetroLabel193.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel193.AutoSize = True
        Me.MetroLabel193.Location = New System.Drawing.Point(24, 71)
        Me.MetroLabel193.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel193.Name = "MetroLabel193"
        Me.MetroLabel193.Size = New System.Drawing.Size(153, 19)
        Me.MetroLabel193.TabIndex = 2
        Me.MetroLabel193.Text = "Nominal Supply Voltage:"
        '
        'MetroLabel194
        '
        Me.MetroLabel194.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel194.AutoSize = True
        Me.MetroLabel194.Location = New System.Drawing.Point(278, 71)
        Me.MetroLabel194.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel194.Name = "MetroLabel194"
        Me.MetroLabel194.Size = New System.Drawing.Size(48, 19)
        Me.MetroLabel194.TabIndex = 13
        Me.MetroLabel194.Text = "48 Vdc"
        '
        'MetroLabel195
        '
        Me.MetroLabel195.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel195.AutoSize = True
        Me.MetroLabel195.Location = New System.Drawing.Point(18, 48)
        Me.MetroLabel195.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel195.Name = "MetroLabel195"
        Me.MetroLabel195.Size = New System.Drawing.Size(159, 19)
        Me.MetroLabel195.TabIndex = 1
        Me.MetroLabel195.Text = "Minimum Supply Voltage:"
        '
        'MetroLabel196
        '
        Me.MetroLabel196.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel196.AutoSize = True
        Me.MetroLabel196.Location = New System.Drawing.Point(285, 48)
        Me.MetroLabel196.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel196.Name = "MetroLabel196"
        Me.MetroLabel196.Size = New System.Drawing.Size(41, 19)
        Me.MetroLabel196.TabIndex = 12
        Me.MetroLabel196.Text = "7 Vdc"
        '
        'MetroLabel197
        '
        Me.MetroLabel197.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel197.AutoSize = True
        Me.MetroLabel197.Location = New System.Drawing.Point(91, 25)
        Me.MetroLabel197.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel197.Name = "MetroLabel197"
        Me.MetroLabel197.Size = New System.Drawing.Size(86, 19)
        Me.MetroLabel197.TabIndex = 0
        Me.MetroLabel197.Text = "Logic Supply:"
        '
        'MetroLabel198
        '
        Me.MetroLabel198.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel198.AutoSize = True
    End Sub

End Class
