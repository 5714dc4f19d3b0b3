Partial Class Devices
    Inherits MetroFramework.Forms.MetroForm

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.TableLayoutPanel3.Controls.Add(Me.MetroLabel33, 0, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.MetroLabel38, 0, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.MetroLabel40, 1, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.MetroLabel41, 0, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.MetroLabel42, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.MetroLabel45, 1, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.MetroLabel46, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.MetroLabel47, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.MetroLabel48, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.MetroLabel49, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.MetroLabel50, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.MetroLabel51, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.MetroLabel52, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.MetroLabel53, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.MetroLabel54, 1, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.MetroLabel55, 1, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.MetroLabel56, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.MetroLabel57, 2, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.MetroLabel58, 2, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.MetroLabel59, 2, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.MetroLabel60, 2, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.MetroLabel61, 2, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.MetroLabel62, 2, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.MetroLabel63, 2, 9)
        Me.TableLayoutPanel3.Controls.Add(Me.DuetADEthSelectButton, 3, 10)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 11
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(597, 260)
        Me.TableLayoutPanel3.TabIndex = 4
        '
        'MetroLabel19
        '
        Me.MetroLabel19.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel19.AutoSize = True
        Me.MetroLabel19.Location = New System.Drawing.Point(406, 186)
        Me.MetroLabel19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel19.Name = "MetroLabel19"
        Me.MetroLabel19.Size = New System.Drawing.Size(69, 19)
        Me.MetroLabel19.TabIndex = 22
        Me.MetroLabel19.Text = "Integrated"
        '
        'MetroLabel20
        '
        Me.MetroLabel20.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel20.AutoSize = True
        Me.MetroLabel20.Location = New System.Drawing.Point(113, 209)
        Me.MetroLabel20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel20.Name = "MetroLabel20"
        Me.MetroLabel20.Size = New System.Drawing.Size(64, 19)
        Me.MetroLabel20.TabIndex = 9
        Me.MetroLabel20.Text = "Field Bus:"
        '
        'MetroLabel27
        '
        Me.MetroLabel27.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel27.AutoSize = True
        Me.MetroLabel27.Location = New System.Drawing.Point(264, 209)
        Me.MetroLabel27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel27.Name = "MetroLabel27"
        Me.MetroLabel27.Size = New System.Drawing.Size(62, 19)
        Me.MetroLabel27.TabIndex = 20
        Me.MetroLabel27.Text = "EtherCAT"
        '
        'MetroLabel29
        '
        Me.MetroLabel29.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel29.AutoSize = True
        Me.MetroLabel29.Location = New System.Drawing.Point(257, 186)
        Me.MetroLabel29.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel29.Name = "MetroLabel29"
        Me.MetroLabel29.Size = New System.Drawing.Size(69, 19)
        Me.MetroLabel29.TabIndex = 21
        Me.MetroLabel29.Text = "Integrated"
        '
        'MetroLabel32
        '
        Me.MetroLabel32.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel32.AutoSize = True
        Me.MetroLabel32.Location = New System.Drawing.Point(67, 186)
        Me.MetroLabel32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel32.Name = "MetroLabel32"
        Me.MetroLabel32.Size = New System.Drawing.Size(110, 19)
        Me.MetroLabel32.TabIndex = 10
        Me.MetroLabel32.Text = "Mounting Model:"
        '
        'MetroLabel33
        '
        Me.MetroLabel33.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel33.AutoSize = True
        Me.MetroLabel33.Location = New System.Drawing.Point(83, 163)
        Me.MetroLabel33.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel33.Name = "MetroLabel33"
        Me.MetroLabel33.Size = New System.Drawing.Size(94, 19)
        Me.MetroLabel33.TabIndex = 24
        Me.MetroLabel33.Text = "Output Power:"
        '
        'MetroLabel38
        '
        Me.MetroLabel38.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel38.AutoSize = True
        Me.MetroLabel38.Location = New System.Drawing.Point(90, 140)
        Me.MetroLabel38.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel38.Name = "MetroLabel38"
        Me.MetroLabel38.Size = New System.Drawing.Size(87, 19)
        Me.MetroLabel38.TabIndex = 5
        Me.MetroLabel38.Text = "Peak Current:"
        '
        'MetroLabel40
        '
        Me.MetroLabel40.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel40.AutoSize = True
        Me.MetroLabel40.Location = New System.Drawing.Point(290, 140)
        Me.MetroLabel40.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel40.Name = "MetroLabel40"
        Me.MetroLabel40.Size = New System.Drawing.Size(36, 19)
        Me.MetroLabel40.TabIndex = 16
        Me.MetroLabel40.Text = "50 A"
        '
        'MetroLabel41
        '
        Me.MetroLabel41.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel41.AutoSize = True
        Me.MetroLabel41.Location = New System.Drawing.Point(67, 117)
        Me.MetroLabel41.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel41.Name = "MetroLabel41"
        Me.MetroLabel41.Size = New System.Drawing.Size(110, 19)
        Me.MetroLabel41.TabIndex = 23
        Me.MetroLabel41.Text = "Nominal Current:"
        '
        'MetroLabel42
        '
        Me.MetroLabel42.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel42.AutoSize = True
        Me.MetroLabel42.Location = New System.Drawing.Point(15, 94)
        Me.MetroLabel42.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel42.Name = "MetroLabel42"
        Me.MetroLabel42.Size = New System.Drawing.Size(162, 19)
        Me.MetroLabel42.TabIndex = 3
        Me.MetroLabel42.Text = "Maximum Supply Voltage:"
        '
        'MetroLabel45
        '
        Me.MetroLabel45.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel45.AutoSize = True
        Me.MetroLabel45.Location = New System.Drawing.Point(278, 94)
        Me.MetroLabel45.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel45.Name = "MetroLabel45"
        Me.MetroLabel45.Size = New System.Drawing.Size(48, 19)
        Me.MetroLabel45.TabIndex = 14
        Me.MetroLabel45.Text = "55 Vdc"
        '
        'MetroLabel46
        '
        Me.MetroLabel46.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel46.AutoSize = True
        Me.MetroLabel46.Location = New System.Drawing.Point(24, 71)
        Me.MetroLabel46.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel46.Name = "MetroLabel46"
        Me.MetroLabel46.Size = New System.Drawing.Size(153, 19)
        Me.MetroLabel46.TabIndex = 2
        Me.MetroLabel46.Text = "Nominal Supply Voltage:"
        '
        'MetroLabel47
        '
        Me.MetroLabel47.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel47.AutoSize = True
        Me.MetroLabel47.Location = New System.Drawing.Point(278, 71)
        Me.MetroLabel47.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel47.Name = "MetroLabel47"
        Me.MetroLabel47.Size = New System.Drawing.Size(48, 19)
        Me.MetroLabel47.TabIndex = 13
        Me.MetroLabel47.Text = "48 Vdc"
        '
        'MetroLabel48
        '
        Me.MetroLabel48.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel48.AutoSize = True
        Me.MetroLabel48.Location = New System.Drawing.Point(18, 48)
        Me.MetroLabel48.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel48.Name = "MetroLabel48"
        Me.MetroLabel48.Size = New System.Drawing.Size(159, 19)
        Me.MetroLabel48.TabIndex = 1
        Me.MetroLabel48.Text = "Minimum Supply Voltage:"
        '
        'MetroLabel49
        '
        Me.MetroLabel49.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel49.AutoSize = True
        Me.MetroLabel49.Location = New System.Drawing.Point(285, 48)
        Me.MetroLabel49.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel49.Name = "MetroLabel49"
        Me.MetroLabel49.Size = New System.Drawing.Size(41, 19)
        Me.MetroLabel49.TabIndex = 12
        Me.MetroLabel49.Text = "7 Vdc"
        '
        'MetroLabel50
        '
        Me.MetroLabel50.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel50.AutoSize = True
        Me.MetroLabel50.Location = New System.Drawing.Point(91, 25)
        Me.MetroLabel50.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel50.Name = "MetroLabel50"
        Me.MetroLabel50.Size = New System.Drawing.Size(86, 19)
        Me.MetroLabel50.TabIndex = 0
        Me.MetroLabel50.Text = "Logic Supply:"
        '
        'MetroLabel51
        '
        Me.MetroLabel51.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel51.AutoSize = True
        Me.MetroLabel51.Location = New System.Drawing.Point(233, 25)
        Me.MetroLabel51.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel51.Name = "MetroLabel51"
        Me.MetroLabel51.Size = New System.Drawing.Size(93, 19)
        Me.MetroLabel51.TabIndex = 11
        Me.MetroLabel51.Text = "24 Vdc+/-20%"
        '
        'MetroLabel52
        '
        Me.MetroLabel52.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel52.AutoSize = True
        Me.MetroLabel52.FontWeight = MetroFramework.MetroLabelWeight.Regular
        Me.MetroLabel52.Location = New System.Drawing.Point(201, 2)
        Me.MetroLabel52.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel52.Name = "MetroLabel52"
        Me.MetroLabel52.Size = New System.Drawing.Size(105, 19)
        Me.MetroLabel52.TabIndex = 25
        Me.MetroLabel52.Text = "Duet AD 1,5 03"
        '
        'MetroLabel53
        '
        Me.MetroLabel53.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel53.AutoSize = True
        Me.MetroLabel53.FontWeight = MetroFramework.MetroLabelWeight.Regular
        Me.MetroLabel53.Location = New System.Drawing.Point(350, 2)
        Me.MetroLabel53.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel53.Name = "MetroLabel53"
        Me.MetroLabel53.Size = New System.Drawing.Size(105, 19)
        Me.MetroLabel53.TabIndex = 26
        Me.MetroLabel53.Text = "Duet AD 2,8 02"
        '
        'MetroLabel54
        '
        Me.MetroLabel54.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel54.AutoSize = True
        Me.MetroLabel54.Location = New System.Drawing.Point(279, 163)
        Me.MetroLabel54.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel54.Name = "MetroLabel54"
        Me.MetroLabel54.Size = New System.Drawing.Size(47, 19)
        Me.MetroLabel54.TabIndex = 27
        Me.MetroLabel54.Text = "480 W"
        '
        'MetroLabel55
        '
        Me.MetroLabel55.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel55.AutoSize = True
        Me.MetroLabel55.Location = New System.Drawing.Point(292, 117)
        Me.MetroLabel55.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel55.Name = "MetroLabel55"
        Me.MetroLabel55.Size = New System.Drawing.Size(34, 19)
        Me.MetroLabel55.TabIndex = 28
        Me.MetroLabel55.Text = "15 A"
        '
        'MetroLabel56
        '
        Me.MetroLabel56.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel56.AutoSize = True
        Me.MetroLabel56.Location = New System.Drawing.Point(382, 25)
        Me.MetroLabel56.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel56.Name = "MetroLabel56"
        Me.MetroLabel56.Size = New System.Drawing.Size(93, 19)
        Me.MetroLabel56.TabIndex = 29
        Me.MetroLabel56.Text = "24 Vdc+/-20%"
        '
        'MetroLabel57
        '
        Me.MetroLabel57.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel57.AutoSize = True
        Me.MetroLabel57.Location = New System.Drawing.Point(434, 48)
        Me.MetroLabel57.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel57.Name = "MetroLabel57"
        Me.MetroLabel57.Size = New System.Drawing.Size(41, 19)
        Me.MetroLabel57.TabIndex = 30
        Me.MetroLabel57.Text = "7 Vdc"
        '
        'MetroLabel58
        '
        Me.MetroLabel58.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel58.AutoSize = True
        Me.MetroLabel58.Location = New System.Drawing.Point(427, 71)
        Me.MetroLabel58.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel58.Name = "MetroLabel58"
        Me.MetroLabel58.Size = New System.Drawing.Size(48, 19)
        Me.MetroLabel58.TabIndex = 31
        Me.MetroLabel58.Text = "48 Vdc"
        '
        'MetroLabel59
        '
        Me.MetroLabel59.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel59.AutoSize = True
        Me.MetroLabel59.Location = New System.Drawing.Point(427, 94)
        Me.MetroLabel59.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel59.Name = "MetroLabel59"
        Me.MetroLabel59.Size = New System.Drawing.Size(48, 19)
        Me.MetroLabel59.TabIndex = 32
        Me.MetroLabel59.Text = "55 Vdc"
        '
        'MetroLabel60
        '
        Me.MetroLabel60.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel60.AutoSize = True
        Me.MetroLabel60.Location = New System.Drawing.Point(439, 117)
        Me.MetroLabel60.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel60.Name = "MetroLabel60"
        Me.MetroLabel60.Size = New System.Drawing.Size(36, 19)
        Me.MetroLabel60.TabIndex = 33
        Me.MetroLabel60.Text = "25 A"
        '
        'MetroLabel61
        '
        Me.MetroLabel61.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel61.AutoSize = True
        Me.MetroLabel61.Location = New System.Drawing.Point(439, 140)
        Me.MetroLabel61.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel61.Name = "MetroLabel61"
        Me.MetroLabel61.Size = New System.Drawing.Size(36, 19)
        Me.MetroLabel61.TabIndex = 34
        Me.MetroLabel61.Text = "70 A"
        '
        'MetroLabel62
        '
        Me.MetroLabel62.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel62.AutoSize = True
        Me.MetroLabel62.Location = New System.Drawing.Point(428, 163)
        Me.MetroLabel62.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel62.Name = "MetroLabel62"
        Me.MetroLabel62.Size = New System.Drawing.Size(47, 19)
        Me.MetroLabel62.TabIndex = 35
        Me.MetroLabel62.Text = "630 W"
        '
        'MetroLabel63
        '
        Me.MetroLabel63.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel63.AutoSize = True
        Me.MetroLabel63.Location = New System.Drawing.Point(413, 209)
        Me.MetroLabel63.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel63.Name = "MetroLabel63"
        Me.MetroLabel63.Size = New System.Drawing.Size(62, 19)
        Me.MetroLabel63.TabIndex = 36
        Me.MetroLabel63.Text = "EtherCAT"
        '
        'DuetADEthSelectButton
        '
        Me.DuetADEthSelectButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DuetADEthSelectButton.Location = New System.Drawing.Point(515, 238)
        Me.DuetADEthSelectButton.Margin = New System.Windows.Forms.Padding(2)
        Me.DuetADEthSelectButton.Name = "DuetADEthSelectButton"
        Me.DuetADEthSelectButton.Size = New System.Drawing.Size(80, 20)
        Me.DuetADEthSelectButton.TabIndex = 22
        Me.DuetADEthSelectButton.Text = "Select Drive"
        Me.DuetADEthSelectButton.UseSelectable = True
        '
        'MetroTabPage5
        '
        Me.MetroTabPage5.Controls.Add(Me.TableLayoutPanel4)
        Me.MetroTabPage5.HorizontalScrollbarBarColor = False
        Me.MetroTabPage5.HorizontalScrollbarHighlightOnWheel = False
        Me.MetroTabPage5.HorizontalScrollbarSize = 0
        Me.MetroTabPage5.Location = New System.Drawing.Point(4, 38)
        Me.MetroTabPage5.Name = "MetroTabPage5"
        Me.MetroTabPage5.Size = New System.Drawing.Size(597, 260)
        Me.MetroTabPage5.TabIndex = 2
        Me.MetroTabPage5.Text = "DuetAD Profinet"
        Me.MetroTabPage5.VerticalScrollbarBarColor = False
        Me.MetroTabPage5.VerticalScrollbarHighlightOnWheel = False
        Me.MetroTabPage5.VerticalScrollbarSize = 0
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel4.ColumnCount = 4
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.MetroLabel64, 2, 8)
        Me.TableLayoutPanel4.Controls.Add(Me.MetroLabel65, 0, 9)
        Me.TableLayoutPanel4.Controls.Add(Me.MetroLabel66, 1, 9)
        Me.TableLayoutPanel4.Controls.Add(Me.MetroLabel140, 1, 8)
        Me.TableLayoutPanel4.Controls.Add(Me.MetroLabel141, 0, 8)
        Me.TableLayoutPanel4.Controls.Add(Me.MetroLabel142, 0, 7)
        Me.TableLayoutPanel4.Controls.Add(Me.MetroLabel143, 0, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.MetroLabel144, 1, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.MetroLabel145, 0, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.MetroLabel146, 0, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.MetroLabel147, 1, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.MetroLabel148, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.MetroLabel149, 1, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.MetroLabel150, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.MetroLabel151, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.MetroLabel152, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.MetroLabel153, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.MetroLabel154, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.MetroLabel155, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.MetroLabel156, 1, 7)
        Me.TableLayoutPanel4.Controls.Add(Me.MetroLabel157, 1, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.MetroLabel158, 2, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.MetroLabel159, 2, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.MetroLabel160, 2, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.MetroLabel161, 2, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.MetroLabel162, 2, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.MetroLabel163, 2, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.MetroLabel164, 2, 7)
        Me.TableLayoutPanel4.Controls.Add(Me.MetroLabel165, 2, 9)
        Me.TableLayoutPanel4.Controls.Add(Me.DuetADProfiSelectButton, 3, 10)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 11
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(597, 260)
        Me.TableLayoutPanel4.TabIndex = 4
        '
        'MetroLabel64
        '
        Me.MetroLabel64.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel64.AutoSize = True
        Me.MetroLabel64.Location = New System.Drawing.Point(406, 186)
        Me.MetroLabel64.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel64.Name = "MetroLabel64"
        Me.MetroLabel64.Size = New System.Drawing.Size(69, 19)
        Me.MetroLabel64.TabIndex = 22
        Me.MetroLabel64.Text = "Integrated"
        '
        'MetroLabel65
        '
        Me.MetroLabel65.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel65.AutoSize = True
        Me.MetroLabel65.Location = New System.Drawing.Point(113, 209)
        Me.MetroLabel65.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel65.Name = "MetroLabel65"
        Me.MetroLabel65.Size = New System.Drawing.Size(64, 19)
        Me.MetroLabel65.TabIndex = 9
        Me.MetroLabel65.Text = "Field Bus:"
        '
        'MetroLabel66
        '
        Me.MetroLabel66.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel66.AutoSize = True
        Me.MetroLabel66.Location = New System.Drawing.Point(271, 209)
        Me.MetroLabel66.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel66.Name = "MetroLabel66"
        Me.MetroLabel66.Size = New System.Drawing.Size(55, 19)
        Me.MetroLabel66.TabIndex = 20
        Me.MetroLabel66.Text = "Profinet"
        '
        'MetroLabel140
        '
        Me.MetroLabel140.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel140.AutoSize = True
        Me.MetroLabel140.Location = New System.Drawing.Point(257, 186)
        Me.MetroLabel140.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel140.Name = "MetroLabel140"
        Me.MetroLabel140.Size = New System.Drawing.Size(69, 19)
        Me.MetroLabel140.TabIndex = 21
        Me.MetroLabel140.Text = "Integrated"
        '
        'MetroLabel141
        '
        Me.MetroLabel141.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel141.AutoSize = True
        Me.MetroLabel141.Location = New System.Drawing.Point(67, 186)
        Me.MetroLabel141.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel141.Name = "MetroLabel141"
        Me.MetroLabel141.Size = New System.Drawing.Size(110, 19)
        Me.MetroLabel141.TabIndex = 10
        Me.MetroLabel141.Text = "Mounting Model:"
        '
        'MetroLabel142
        '
        Me.MetroLabel142.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel142.AutoSize = True
        Me.MetroLabel142.Location = New System.Drawing.Point(83, 163)
        Me.MetroLabel142.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel142.Name = "MetroLabel142"
        Me.MetroLabel142.Size = New System.Drawing.Size(94, 19)
        Me.MetroLabel142.TabIndex = 24
        Me.MetroLabel142.Text = "Output Power:"
        '
        'MetroLabel143
        '
        Me.MetroLabel143.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel143.AutoSize = True
        Me.MetroLabel143.Location = New System.Drawing.Point(90, 140)
        Me.MetroLabel143.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel143.Name = "MetroLabel143"
        Me.MetroLabel143.Size = New System.Drawing.Size(87, 19)
        Me.MetroLabel143.TabIndex = 5
        Me.MetroLabel143.Text = "Peak Current:"
        '
        'MetroLabel144
        '
        Me.MetroLabel144.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel144.AutoSize = True
        Me.MetroLabel144.Location = New System.Drawing.Point(290, 140)
        Me.MetroLabel144.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel144.Name = "MetroLabel144"
        Me.MetroLabel144.Size = New System.Drawing.Size(36, 19)
        Me.MetroLabel144.TabIndex = 16
        Me.MetroLabel144.Text = "50 A"
        '
        'MetroLabel145
        '
        Me.MetroLabel145.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel145.AutoSize = True
        Me.MetroLabel145.Location = New System.Drawing.Point(67, 117)
        Me.MetroLabel145.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel145.Name = "MetroLabel145"
        Me.MetroLabel145.Size = New System.Drawing.Size(110, 19)
        Me.MetroLabel145.TabIndex = 23
        Me.MetroLabel145.Text = "Nominal Current:"
        '
        'MetroLabel146
        '
        Me.MetroLabel146.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel146.AutoSize = True
        Me.MetroLabel146.Location = New System.Drawing.Point(15, 94)
        Me.MetroLabel146.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel146.Name = "MetroLabel146"
        Me.MetroLabel146.Size = New System.Drawing.Size(162, 19)
        Me.MetroLabel146.TabIndex = 3
        Me.MetroLabel146.Text = "Maximum Supply Voltage:"
        '
        'MetroLabel147
        '
        Me.MetroLabel147.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel147.AutoSize = True
        Me.MetroLabel147.Location = New System.Drawing.Point(278, 94)
        Me.MetroLabel147.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel147.Name = "MetroLabel147"
        Me.MetroLabel147.Size = New System.Drawing.Size(48, 19)
        Me.MetroLabel147.TabIndex = 14
        Me.MetroLabel147.Text = "55 Vdc"
        '
        'MetroLabel148
        '
        Me.MetroLabel148.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel148.AutoSize = True
        Me.MetroLabel148.Location = New System.Drawing.Point(24, 71)
        Me.MetroLabel148.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel148.Name = "MetroLabel148"
        Me.MetroLabel148.Size = New System.Drawing.Size(153, 19)
        Me.MetroLabel148.TabIndex = 2
        Me.MetroLabel148.Text = "Nominal Supply Voltage:"
        '
        'MetroLabel149
        '
        Me.MetroLabel149.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel149.AutoSize = True
        Me.MetroLabel149.Location = New System.Drawing.Point(278, 71)
        Me.MetroLabel149.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel149.Name = "MetroLabel149"
        Me.MetroLabel149.Size = New System.Drawing.Size(48, 19)
        Me.MetroLabel149.TabIndex = 13
        Me.MetroLabel149.Text = "48 Vdc"
        '
        'MetroLabel150
        '
        Me.MetroLabel150.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel150.AutoSize = True
        Me.MetroLabel150.Location = New System.Drawing.Point(18, 48)
        Me.MetroLabel150.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel150.Name = "MetroLabel150"
        Me.MetroLabel150.Size = New System.Drawing.Size(159, 19)
        Me.MetroLabel150.TabIndex = 1
        Me.MetroLabel150.Text = "Minimum Supply Voltage:"
        '
        'MetroLabel151
        '
        Me.MetroLabel151.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel151.AutoSize = True
        Me.MetroLabel151.Location = New System.Drawing.Point(285, 48)
        Me.MetroLabel151.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel151.Name = "MetroLabel151"
        Me.MetroLabel151.Size = New System.Drawing.Size(41, 19)
        Me.MetroLabel151.TabIndex = 12
        Me.MetroLabel151.Text = "7 Vdc"
        '
        'MetroLabel152
        '
        Me.MetroLabel152.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel152.AutoSize = True
        Me.MetroLabel152.Location = New System.Drawing.Point(91, 25)
        Me.MetroLabel152.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel152.Name = "MetroLabel152"
        Me.MetroLabel152.Size = New System.Drawing.Size(86, 19)
        Me.MetroLabel152.TabIndex = 0
        Me.MetroLabel152.Text = "Logic Supply:"
        '
        'MetroLabel153
        '
        Me.MetroLabel153.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel153.AutoSize = True
        Me.MetroLabel153.Location = New System.Drawing.Point(233, 25)
        Me.MetroLabel153.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel153.Name = "MetroLabel153"
        Me.MetroLabel153.Size = New System.Drawing.Size(93, 19)
        Me.MetroLabel153.TabIndex = 11
        Me.MetroLabel153.Text = "24 Vdc+/-20%"
        '
        'MetroLabel154
        '
        Me.MetroLabel154.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel154.AutoSize = True
        Me.MetroLabel154.FontWeight = MetroFramework.MetroLabelWeight.Regular
        Me.MetroLabel154.Location = New System.Drawing.Point(201, 2)
        Me.MetroLabel154.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel154.Name = "MetroLabel154"
        Me.MetroLabel154.Size = New System.Drawing.Size(105, 19)
        Me.MetroLabel154.TabIndex = 25
        Me.MetroLabel154.Text = "Duet AD 1,5 03"
        '
        'MetroLabel155
        '
        Me.MetroLabel155.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel155.AutoSize = True
        Me.MetroLabel155.FontWeight = MetroFramework.MetroLabelWeight.Regular
        Me.MetroLabel155.Location = New System.Drawing.Point(350, 2)
        Me.MetroLabel155.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel155.Name = "MetroLabel155"
        Me.MetroLabel155.Size = New System.Drawing.Size(105, 19)
        Me.MetroLabel155.TabIndex = 26
        Me.MetroLabel155.Text = "Duet AD 2,8 02"
        '
        'MetroLabel156
        '
        Me.MetroLabel156.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel156.AutoSize = True
        Me.MetroLabel156.Location = New System.Drawing.Point(279, 163)
        Me.MetroLabel156.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel156.Name = "MetroLabel156"
        Me.MetroLabel156.Size = New System.Drawing.Size(47, 19)
        Me.MetroLabel156.TabIndex = 27
        Me.MetroLabel156.Text = "480 W"
        '
        'MetroLabel157
        '
        Me.MetroLabel157.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel157.AutoSize = True
        Me.MetroLabel157.Location = New System.Drawing.Point(292, 117)
        Me.MetroLabel157.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel157.Name = "MetroLabel157"
        Me.MetroLabel157.Size = New System.Drawing.Size(34, 19)
        Me.MetroLabel157.TabIndex = 28
        Me.MetroLabel157.Text = "15 A"
        '
        'MetroLabel158
        '
        Me.MetroLabel158.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel158.AutoSize = True
        Me.MetroLabel158.Location = New System.Drawing.Point(382, 25)
        Me.MetroLabel158.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel158.Name = "MetroLabel158"
        Me.MetroLabel158.Size = New System.Drawing.Size(93, 19)
        Me.MetroLabel158.TabIndex = 29
        Me.MetroLabel158.Text = "24 Vdc+/-20%"
        '
        'MetroLabel159
        '
        Me.MetroLabel159.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel159.AutoSize = True
        Me.MetroLabel159.Location = New System.Drawing.Point(434, 48)
        Me.MetroLabel159.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel159.Name = "MetroLabel159"
        Me.MetroLabel159.Size = New System.Drawing.Size(41, 19)
        Me.MetroLabel159.TabIndex = 30
        Me.MetroLabel159.Text = "7 Vdc"
        '
        'MetroLabel160
        '
        Me.MetroLabel160.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel160.AutoSize = True
        Me.MetroLabel160.Location = New System.Drawing.Point(427, 71)
        Me.MetroLabel160.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel160.Name = "MetroLabel160"
        Me.MetroLabel160.Size = New System.Drawing.Size(48, 19)
        Me.MetroLabel160.TabIndex = 31
        Me.MetroLabel160.Text = "48 Vdc"
        '
        'MetroLabel161
        '
        Me.MetroLabel161.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel161.AutoSize = True
        Me.MetroLabel161.Location = New System.Drawing.Point(427, 94)
        Me.MetroLabel161.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel161.Name = "MetroLabel161"
        Me.MetroLabel161.Size = New System.Drawing.Size(48, 19)
        Me.MetroLabel161.TabIndex = 32
        Me.MetroLabel161.Text = "55 Vdc"
        '
        'MetroLabel162
        '
        Me.MetroLabel162.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel162.AutoSize = True
        Me.MetroLabel162.Location = New System.Drawing.Point(439, 117)
        Me.MetroLabel162.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel162.Name = "MetroLabel162"
        Me.MetroLabel162.Size = New System.Drawing.Size(36, 19)
        Me.MetroLabel162.TabIndex = 33
        Me.MetroLabel162.Text = "25 A"
        '
        'MetroLabel163
        '
        Me.MetroLabel163.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel163.AutoSize = True
        Me.MetroLabel163.Location = New System.Drawing.Point(439, 140)
        Me.MetroLabel163.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel163.Name = "MetroLabel163"
        Me.MetroLabel163.Size = New System.Drawing.Size(36, 19)
        Me.MetroLabel163.TabIndex = 34
        Me.MetroLabel163.Text = "70 A"
        '
        'MetroLabel164
        '
        Me.MetroLabel164.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel164.AutoSize = True
        Me.MetroLabel164.Location = New System.Drawing.Point(428, 163)
        Me.MetroLabel164.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel164.Name = "MetroLabel164"
        Me.MetroLabel164.Size = New System.Drawing.Size(47, 19)
        Me.MetroLabel164.TabIndex = 35
        Me.MetroLabel164.Text = "630 W"
        '
        'MetroLabel165
        '
        Me.MetroLabel165.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel165.AutoSize = True
        Me.MetroLabel165.Location = New System.Drawing.Point(420, 209)
        Me.MetroLabel165.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel165.Name = "MetroLabel165"
        Me.MetroLabel165.Size = New System.Drawing.Size(55, 19)
        Me.MetroLabel165.TabIndex = 36
        Me.MetroLabel165.Text = "Profinet"
        '
        'DuetADProfiSelectButton
        '
        Me.DuetADProfiSelectButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DuetADProfiSelectButton.Location = New System.Drawing.Point(515, 238)
        Me.DuetADProfiSelectButton.Margin = New System.Windows.Forms.Padding(2)
        Me.DuetADProfiSelectButton.Name = "DuetADProfiSelectButton"
        Me.DuetADProfiSelectButton.Size = New System.Drawing.Size(80, 20)
        Me.DuetADProfiSelectButton.TabIndex = 22
        Me.DuetADProfiSelectButton.Text = "Select Drive"
        Me.DuetADProfiSelectButton.UseSelectable = True
        '
        'SplitContainer4
        '
        Me.SplitContainer4.BackColor = System.Drawing.Color.White
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer4.Name = "SplitContainer4"
        Me.SplitContainer4.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.Controls.Add(Me.PictureBox2)
        Me.SplitContainer4.Size = New System.Drawing.Size(174, 302)
        Me.SplitContainer4.SplitterDistance = 225
        Me.SplitContainer4.TabIndex = 0
        '
        'PictureBox2
        '
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2.Image = My.Resources.Resources.DuetAD80
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(174, 225)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'WELVINIATabPage
        '
        Me.WELVINIATabPage.Controls.Add(Me.SplitContainer1)
        Me.WELVINIATabPage.HorizontalScrollbarBarColor = False
        Me.WELVINIATabPage.HorizontalScrollbarHighlightOnWheel = False
        Me.WELVINIATabPage.HorizontalScrollbarSize = 0
        Me.WELVINIATabPage.Location = New System.Drawing.Point(4, 38)
        Me.WELVINIATabPage.Name = "WELVINIATabPage"
        Me.WELVINIATabPage.Size = New System.Drawing.Size(783, 302)
        Me.WELVINIATabPage.TabIndex = 0
        Me.WELVINIATabPage.Text = "WELVINIA"
        Me.WELVINIATabPage.VerticalScrollbarBarColor = False
        Me.WELVINIATabPage.VerticalScrollbarHighlightOnWheel = False
        Me.WELVINIATabPage.VerticalScrollbarSize = 0
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.WELVINIATabControl)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(783, 302)
        Me.SplitContainer1.SplitterDistance = 605
        Me.SplitContainer1.TabIndex = 2
        '
        'WELVINIATabControl
        '
        Me.WELVINIATabControl.Controls.Add(Me.MetroTabPage1)
        Me.WELVINIATabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WELVINIATabControl.Location = New System.Drawing.Point(0, 0)
        Me.WELVINIATabControl.Name = "WELVINIATabControl"
        Me.WELVINIATabControl.SelectedIndex = 0
        Me.WELVINIATabControl.Size = New System.Drawing.Size(605, 302)
        Me.WELVINIATabControl.Style = MetroFramework.MetroColorStyle.Red
        Me.WELVINIATabControl.TabIndex = 0
        Me.WELVINIATabControl.UseSelectable = True
        '
        'MetroTabPage1
        '
        Me.MetroTabPage1.Controls.Add(Me.TableLayoutPanel1)
        Me.MetroTabPage1.HorizontalScrollbarBarColor = False
        Me.MetroTabPage1.HorizontalScrollbarHighlightOnWheel = False
        Me.MetroTabPage1.HorizontalScrollbarSize = 0
        Me.MetroTabPage1.Location = New System.Drawing.Point(4, 38)
        Me.MetroTabPage1.Name = "MetroTabPage1"
        Me.MetroTabPage1.Size = New System.Drawing.Size(597, 260)
        Me.MetroTabPage1.TabIndex = 0
        Me.MetroTabPage1.Text = "WELVINIA5/50"
        Me.MetroTabPage1.VerticalScrollbarBarColor = False
        Me.MetroTabPage1.VerticalScrollbarHighlightOnWheel = False
        Me.MetroTabPage1.VerticalScrollbarSize = 0
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel12, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel13, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel14, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel15, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.WELVINIA550SelectButton, 3, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel16, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel17, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel18, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel21, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel22, 2, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel1, 1, 0)
    End Sub

End Class
