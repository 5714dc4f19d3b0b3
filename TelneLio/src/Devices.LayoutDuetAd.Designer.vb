Partial Class Devices
    Inherits MetroFramework.Forms.MetroForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        MetroLabel101.Location = New System.Drawing.Point(142, 48)
        MetroLabel101.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel101.Name = "MetroLabel101"
        MetroLabel101.Size = New System.Drawing.Size(153, 19)
        MetroLabel101.TabIndex = 2
        MetroLabel101.Text = "Nominal Supply Voltage:"
        MetroLabel102.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel102.AutoSize = True
        MetroLabel102.Location = New System.Drawing.Point(133, 71)
        MetroLabel102.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel102.Name = "MetroLabel102"
        MetroLabel102.Size = New System.Drawing.Size(162, 19)
        MetroLabel102.TabIndex = 3
        MetroLabel102.Text = "Maximum Supply Voltage:"
        MetroLabel107.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel107.AutoSize = True
        MetroLabel107.Location = New System.Drawing.Point(185, 94)
        MetroLabel107.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel107.Name = "MetroLabel107"
        MetroLabel107.Size = New System.Drawing.Size(110, 19)
        MetroLabel107.TabIndex = 23
        MetroLabel107.Text = "Nominal Current:"
        MetroLabel108.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel108.AutoSize = True
        MetroLabel108.Location = New System.Drawing.Point(208, 117)
        MetroLabel108.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel108.Name = "MetroLabel108"
        MetroLabel108.Size = New System.Drawing.Size(87, 19)
        MetroLabel108.TabIndex = 5
        MetroLabel108.Text = "Peak Current:"
        MetroLabel110.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel110.AutoSize = True
        MetroLabel110.Location = New System.Drawing.Point(201, 140)
        MetroLabel110.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel110.Name = "MetroLabel110"
        MetroLabel110.Size = New System.Drawing.Size(94, 19)
        MetroLabel110.TabIndex = 24
        MetroLabel110.Text = "Output Power:"
        MetroLabel124.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel124.AutoSize = True
        MetroLabel124.Location = New System.Drawing.Point(217, 163)
        MetroLabel124.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel124.Name = "MetroLabel124"
        MetroLabel124.Size = New System.Drawing.Size(78, 19)
        MetroLabel124.TabIndex = 26
        MetroLabel124.Text = "Dimensions:"
        MetroLabel114.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel114.AutoSize = True
        MetroLabel114.Location = New System.Drawing.Point(185, 186)
        MetroLabel114.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel114.Name = "MetroLabel114"
        MetroLabel114.Size = New System.Drawing.Size(110, 19)
        MetroLabel114.TabIndex = 10
        MetroLabel114.Text = "Mounting Model:"
        MetroLabel112.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel112.AutoSize = True
        MetroLabel112.Location = New System.Drawing.Point(231, 209)
        MetroLabel112.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel112.Name = "MetroLabel112"
        MetroLabel112.Size = New System.Drawing.Size(64, 19)
        MetroLabel112.TabIndex = 9
        MetroLabel112.Text = "Field Bus:"
        MetroTabPage6.Controls.Add(TableLayoutPanel6)
        MetroTabPage6.HorizontalScrollbarBarColor = False
        MetroTabPage6.HorizontalScrollbarHighlightOnWheel = False
        MetroTabPage6.HorizontalScrollbarSize = 0
        MetroTabPage6.Location = New System.Drawing.Point(4, 38)
        MetroTabPage6.Name = "MetroTabPage6"
        MetroTabPage6.Size = New System.Drawing.Size(597, 260)
        MetroTabPage6.TabIndex = 0
        MetroTabPage6.Text = "Pallet Conveyor Profinet"
        MetroTabPage6.VerticalScrollbarBarColor = False
        MetroTabPage6.VerticalScrollbarHighlightOnWheel = False
        MetroTabPage6.VerticalScrollbarSize = 0
        TableLayoutPanel6.BackColor = System.Drawing.Color.White
        TableLayoutPanel6.ColumnCount = 4
        TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        TableLayoutPanel6.Controls.Add(MetroLabel87, 2, 0)
        TableLayoutPanel6.Controls.Add(MetroLabel88, 2, 1)
        TableLayoutPanel6.Controls.Add(MetroLabel89, 2, 2)
        TableLayoutPanel6.Controls.Add(MetroLabel90, 2, 3)
        TableLayoutPanel6.Controls.Add(PCProfiSelectButton, 3, 10)
        TableLayoutPanel6.Controls.Add(MetroLabel97, 2, 9)
        TableLayoutPanel6.Controls.Add(MetroLabel119, 2, 8)
        TableLayoutPanel6.Controls.Add(MetroLabel121, 2, 7)
        TableLayoutPanel6.Controls.Add(MetroLabel95, 2, 6)
        TableLayoutPanel6.Controls.Add(MetroLabel93, 2, 5)
        TableLayoutPanel6.Controls.Add(MetroLabel122, 2, 4)
        TableLayoutPanel6.Controls.Add(MetroLabel83, 1, 0)
        TableLayoutPanel6.Controls.Add(MetroLabel84, 1, 1)
        TableLayoutPanel6.Controls.Add(MetroLabel85, 1, 2)
        TableLayoutPanel6.Controls.Add(MetroLabel86, 1, 3)
        TableLayoutPanel6.Controls.Add(MetroLabel91, 1, 4)
        TableLayoutPanel6.Controls.Add(MetroLabel92, 1, 5)
        TableLayoutPanel6.Controls.Add(MetroLabel94, 1, 6)
        TableLayoutPanel6.Controls.Add(MetroLabel120, 1, 7)
        TableLayoutPanel6.Controls.Add(MetroLabel98, 1, 8)
        TableLayoutPanel6.Controls.Add(MetroLabel96, 1, 9)
        TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel6.Location = New System.Drawing.Point(0, 0)
        TableLayoutPanel6.Margin = New System.Windows.Forms.Padding(2)
        TableLayoutPanel6.Name = "TableLayoutPanel6"
        TableLayoutPanel6.RowCount = 11
        TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        TableLayoutPanel6.Size = New System.Drawing.Size(597, 260)
        TableLayoutPanel6.TabIndex = 6
        MetroLabel87.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel87.AutoSize = True
        MetroLabel87.Location = New System.Drawing.Point(353, 2)
        MetroLabel87.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel87.Name = "MetroLabel87"
        MetroLabel87.Size = New System.Drawing.Size(91, 19)
        MetroLabel87.TabIndex = 11
        MetroLabel87.Text = "24 Vdc+/-10%"
        MetroLabel88.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel88.AutoSize = True
        MetroLabel88.Location = New System.Drawing.Point(398, 25)
        MetroLabel88.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel88.Name = "MetroLabel88"
        MetroLabel88.Size = New System.Drawing.Size(46, 19)
        MetroLabel88.TabIndex = 12
        MetroLabel88.Text = "15 Vdc"
        MetroLabel89.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel89.AutoSize = True
        MetroLabel89.Location = New System.Drawing.Point(396, 48)
        MetroLabel89.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel89.Name = "MetroLabel89"
        MetroLabel89.Size = New System.Drawing.Size(48, 19)
        MetroLabel89.TabIndex = 13
        MetroLabel89.Text = "48 Vdc"
        MetroLabel90.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel90.AutoSize = True
        MetroLabel90.Location = New System.Drawing.Point(396, 71)
        MetroLabel90.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel90.Name = "MetroLabel90"
        MetroLabel90.Size = New System.Drawing.Size(48, 19)
        MetroLabel90.TabIndex = 14
        MetroLabel90.Text = "60 Vdc"
        PCProfiSelectButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        PCProfiSelectButton.Location = New System.Drawing.Point(515, 238)
        PCProfiSelectButton.Margin = New System.Windows.Forms.Padding(2)
        PCProfiSelectButton.Name = "PCProfiSelectButton"
        PCProfiSelectButton.Size = New System.Drawing.Size(80, 20)
        PCProfiSelectButton.TabIndex = 22
        PCProfiSelectButton.Text = "Select Drive"
        PCProfiSelectButton.UseSelectable = True
        MetroLabel97.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel97.AutoSize = True
        MetroLabel97.Location = New System.Drawing.Point(389, 209)
        MetroLabel97.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel97.Name = "MetroLabel97"
        MetroLabel97.Size = New System.Drawing.Size(55, 19)
        MetroLabel97.TabIndex = 20
        MetroLabel97.Text = "Profinet"
        MetroLabel119.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel119.AutoSize = True
        MetroLabel119.Location = New System.Drawing.Point(368, 186)
        MetroLabel119.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel119.Name = "MetroLabel119"
        MetroLabel119.Size = New System.Drawing.Size(76, 19)
        MetroLabel119.TabIndex = 21
        MetroLabel119.Text = "Wall Mount"
        MetroLabel121.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel121.AutoSize = True
        MetroLabel121.Location = New System.Drawing.Point(333, 163)
        MetroLabel121.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel121.Name = "MetroLabel121"
        MetroLabel121.Size = New System.Drawing.Size(111, 19)
        MetroLabel121.TabIndex = 27
        MetroLabel121.Text = "173x105,5x45 mm"
        MetroLabel95.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel95.AutoSize = True
        MetroLabel95.Location = New System.Drawing.Point(397, 140)
        MetroLabel95.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel95.Name = "MetroLabel95"
        MetroLabel95.Size = New System.Drawing.Size(47, 19)
        MetroLabel95.TabIndex = 25
        MetroLabel95.Text = "335 W"
        MetroLabel93.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel93.AutoSize = True
        MetroLabel93.Location = New System.Drawing.Point(410, 117)
        MetroLabel93.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel93.Name = "MetroLabel93"
        MetroLabel93.Size = New System.Drawing.Size(34, 19)
        MetroLabel93.TabIndex = 16
        MetroLabel93.Text = "15 A"
        MetroLabel122.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel122.AutoSize = True
        MetroLabel122.Location = New System.Drawing.Point(415, 94)
        MetroLabel122.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel122.Name = "MetroLabel122"
        MetroLabel122.Size = New System.Drawing.Size(29, 19)
        MetroLabel122.TabIndex = 28
        MetroLabel122.Text = "6 A"
        MetroLabel83.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel83.AutoSize = True
        MetroLabel83.Location = New System.Drawing.Point(209, 2)
        MetroLabel83.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel83.Name = "MetroLabel83"
        MetroLabel83.Size = New System.Drawing.Size(86, 19)
        MetroLabel83.TabIndex = 0
        MetroLabel83.Text = "Logic Supply:"
        MetroLabel84.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel84.AutoSize = True
        MetroLabel84.Location = New System.Drawing.Point(136, 25)
        MetroLabel84.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel84.Name = "MetroLabel84"
        MetroLabel84.Size = New System.Drawing.Size(159, 19)
        MetroLabel84.TabIndex = 1
        MetroLabel84.Text = "Minimum Supply Voltage:"
        MetroLabel85.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel85.AutoSize = True
        MetroLabel85.Location = New System.Drawing.Point(142, 48)
        MetroLabel85.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel85.Name = "MetroLabel85"
        MetroLabel85.Size = New System.Drawing.Size(153, 19)
        MetroLabel85.TabIndex = 2
        MetroLabel85.Text = "Nominal Supply Voltage:"
        MetroLabel86.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel86.AutoSize = True
        MetroLabel86.Location = New System.Drawing.Point(133, 71)
        MetroLabel86.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel86.Name = "MetroLabel86"
        MetroLabel86.Size = New System.Drawing.Size(162, 19)
        MetroLabel86.TabIndex = 3
        MetroLabel86.Text = "Maximum Supply Voltage:"
        MetroLabel91.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel91.AutoSize = True
        MetroLabel91.Location = New System.Drawing.Point(185, 94)
        MetroLabel91.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel91.Name = "MetroLabel91"
        MetroLabel91.Size = New System.Drawing.Size(110, 19)
        MetroLabel91.TabIndex = 23
        MetroLabel91.Text = "Nominal Current:"
        MetroLabel92.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel92.AutoSize = True
        MetroLabel92.Location = New System.Drawing.Point(208, 117)
        MetroLabel92.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel92.Name = "MetroLabel92"
        MetroLabel92.Size = New System.Drawing.Size(87, 19)
        MetroLabel92.TabIndex = 5
        MetroLabel92.Text = "Peak Current:"
        MetroLabel94.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel94.AutoSize = True
        MetroLabel94.Location = New System.Drawing.Point(201, 140)
        MetroLabel94.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel94.Name = "MetroLabel94"
        MetroLabel94.Size = New System.Drawing.Size(94, 19)
        MetroLabel94.TabIndex = 24
        MetroLabel94.Text = "Output Power:"
        MetroLabel120.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel120.AutoSize = True
        MetroLabel120.Location = New System.Drawing.Point(217, 163)
        MetroLabel120.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel120.Name = "MetroLabel120"
        MetroLabel120.Size = New System.Drawing.Size(78, 19)
        MetroLabel120.TabIndex = 26
        MetroLabel120.Text = "Dimensions:"
        MetroLabel98.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel98.AutoSize = True
        MetroLabel98.Location = New System.Drawing.Point(185, 186)
        MetroLabel98.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel98.Name = "MetroLabel98"
        MetroLabel98.Size = New System.Drawing.Size(110, 19)
        MetroLabel98.TabIndex = 10
        MetroLabel98.Text = "Mounting Model:"
        MetroLabel96.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel96.AutoSize = True
        MetroLabel96.Location = New System.Drawing.Point(231, 209)
        MetroLabel96.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel96.Name = "MetroLabel96"
        MetroLabel96.Size = New System.Drawing.Size(64, 19)
        MetroLabel96.TabIndex = 9
        MetroLabel96.Text = "Field Bus:"
        SplitContainer6.BackColor = System.Drawing.Color.White
        SplitContainer6.Dock = System.Windows.Forms.DockStyle.Fill
        SplitContainer6.Location = New System.Drawing.Point(0, 0)
        SplitContainer6.Name = "SplitContainer6"
        SplitContainer6.Orientation = System.Windows.Forms.Orientation.Horizontal
        SplitContainer6.Panel1.Controls.Add(PictureBox3)
        SplitContainer6.Size = New System.Drawing.Size(174, 302)
        SplitContainer6.SplitterDistance = 221
        SplitContainer6.TabIndex = 0
        PictureBox3.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox3.Image = My.Resources.Resources.PC3D
        PictureBox3.Location = New System.Drawing.Point(0, 0)
        PictureBox3.Name = "PictureBox3"
        PictureBox3.Size = New System.Drawing.Size(174, 221)
        PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        PictureBox3.TabIndex = 0
        PictureBox3.TabStop = False
        DuetADTabPage.Controls.Add(SplitContainer3)
        DuetADTabPage.HorizontalScrollbarBarColor = False
        DuetADTabPage.HorizontalScrollbarHighlightOnWheel = False
        DuetADTabPage.HorizontalScrollbarSize = 0
        DuetADTabPage.Location = New System.Drawing.Point(4, 38)
        DuetADTabPage.Name = "DuetADTabPage"
        DuetADTabPage.Size = New System.Drawing.Size(783, 302)
        DuetADTabPage.TabIndex = 1
        DuetADTabPage.Text = "Duet AD"
        DuetADTabPage.VerticalScrollbarBarColor = False
        DuetADTabPage.VerticalScrollbarHighlightOnWheel = False
        DuetADTabPage.VerticalScrollbarSize = 0
        SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        SplitContainer3.Location = New System.Drawing.Point(0, 0)
        SplitContainer3.Name = "SplitContainer3"
        SplitContainer3.Panel1.Controls.Add(DuetADTabControl)
        SplitContainer3.Panel2.Controls.Add(SplitContainer4)
        SplitContainer3.Size = New System.Drawing.Size(783, 302)
        SplitContainer3.SplitterDistance = 605
        SplitContainer3.TabIndex = 3
        DuetADTabControl.Controls.Add(MetroTabPage2)
        DuetADTabControl.Controls.Add(MetroTabPage4)
        DuetADTabControl.Controls.Add(MetroTabPage5)
        DuetADTabControl.Controls.Add(MetroTabPage7)
        DuetADTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        DuetADTabControl.Location = New System.Drawing.Point(0, 0)
        DuetADTabControl.Name = "DuetADTabControl"
        DuetADTabControl.SelectedIndex = 3
        DuetADTabControl.Size = New System.Drawing.Size(605, 302)
        DuetADTabControl.Style = MetroFramework.MetroColorStyle.Red
        DuetADTabControl.TabIndex = 0
        DuetADTabControl.UseSelectable = True
        MetroTabPage2.Controls.Add(TableLayoutPanel2)
        MetroTabPage2.HorizontalScrollbarBarColor = False
        MetroTabPage2.HorizontalScrollbarHighlightOnWheel = False
        MetroTabPage2.HorizontalScrollbarSize = 0
        MetroTabPage2.Location = New System.Drawing.Point(4, 38)
        MetroTabPage2.Name = "MetroTabPage2"
        MetroTabPage2.Size = New System.Drawing.Size(597, 260)
        MetroTabPage2.TabIndex = 0
        MetroTabPage2.Text = "DuetAD"
        MetroTabPage2.VerticalScrollbarBarColor = False
        MetroTabPage2.VerticalScrollbarHighlightOnWheel = False
        MetroTabPage2.VerticalScrollbarSize = 0
        TableLayoutPanel2.BackColor = System.Drawing.Color.White
        TableLayoutPanel2.ColumnCount = 4
        TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        TableLayoutPanel2.Controls.Add(MetroLabel138, 2, 8)
        TableLayoutPanel2.Controls.Add(MetroLabel30, 0, 9)
        TableLayoutPanel2.Controls.Add(MetroLabel44, 1, 9)
        TableLayoutPanel2.Controls.Add(MetroLabel43, 1, 8)
        TableLayoutPanel2.Controls.Add(MetroLabel31, 0, 8)
        TableLayoutPanel2.Controls.Add(MetroLabel9, 0, 7)
        TableLayoutPanel2.Controls.Add(MetroLabel28, 0, 6)
        TableLayoutPanel2.Controls.Add(MetroLabel39, 1, 6)
        TableLayoutPanel2.Controls.Add(MetroLabel8, 0, 5)
        TableLayoutPanel2.Controls.Add(MetroLabel26, 0, 4)
        TableLayoutPanel2.Controls.Add(MetroLabel37, 1, 4)
        TableLayoutPanel2.Controls.Add(MetroLabel25, 0, 3)
        TableLayoutPanel2.Controls.Add(MetroLabel36, 1, 3)
        TableLayoutPanel2.Controls.Add(MetroLabel24, 0, 2)
        TableLayoutPanel2.Controls.Add(MetroLabel35, 1, 2)
        TableLayoutPanel2.Controls.Add(MetroLabel23, 0, 1)
        TableLayoutPanel2.Controls.Add(MetroLabel34, 1, 1)
        TableLayoutPanel2.Controls.Add(MetroLabel127, 1, 0)
        TableLayoutPanel2.Controls.Add(MetroLabel128, 2, 0)
        TableLayoutPanel2.Controls.Add(MetroLabel129, 1, 7)
        TableLayoutPanel2.Controls.Add(MetroLabel130, 1, 5)
        TableLayoutPanel2.Controls.Add(MetroLabel131, 2, 1)
        TableLayoutPanel2.Controls.Add(MetroLabel132, 2, 2)
        TableLayoutPanel2.Controls.Add(MetroLabel133, 2, 3)
        TableLayoutPanel2.Controls.Add(MetroLabel134, 2, 4)
        TableLayoutPanel2.Controls.Add(MetroLabel135, 2, 5)
        TableLayoutPanel2.Controls.Add(MetroLabel136, 2, 6)
        TableLayoutPanel2.Controls.Add(MetroLabel137, 2, 7)
        TableLayoutPanel2.Controls.Add(MetroLabel139, 2, 9)
        TableLayoutPanel2.Controls.Add(DuetADSelectButton, 3, 10)
        TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(2)
        TableLayoutPanel2.Name = "TableLayoutPanel2"
        TableLayoutPanel2.RowCount = 11
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        TableLayoutPanel2.Size = New System.Drawing.Size(597, 260)
        TableLayoutPanel2.TabIndex = 3
        MetroLabel138.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel138.AutoSize = True
        MetroLabel138.Location = New System.Drawing.Point(406, 186)
        MetroLabel138.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel138.Name = "MetroLabel138"
        MetroLabel138.Size = New System.Drawing.Size(69, 19)
        MetroLabel138.TabIndex = 22
        MetroLabel138.Text = "Integrated"
        MetroLabel30.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel30.AutoSize = True
        MetroLabel30.Location = New System.Drawing.Point(113, 209)
        MetroLabel30.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel30.Name = "MetroLabel30"
        MetroLabel30.Size = New System.Drawing.Size(64, 19)
        MetroLabel30.TabIndex = 9
        MetroLabel30.Text = "Field Bus:"
        MetroLabel44.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel44.AutoSize = True
        MetroLabel44.Location = New System.Drawing.Point(256, 209)
        MetroLabel44.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel44.Name = "MetroLabel44"
        MetroLabel44.Size = New System.Drawing.Size(70, 19)
        MetroLabel44.TabIndex = 20
        MetroLabel44.Text = "CANOpen"
        MetroLabel43.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel43.AutoSize = True
        MetroLabel43.Location = New System.Drawing.Point(257, 186)
        MetroLabel43.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel43.Name = "MetroLabel43"
        MetroLabel43.Size = New System.Drawing.Size(69, 19)
        MetroLabel43.TabIndex = 21
        MetroLabel43.Text = "Integrated"
        MetroLabel31.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel31.AutoSize = True
        MetroLabel31.Location = New System.Drawing.Point(67, 186)
        MetroLabel31.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel31.Name = "MetroLabel31"
        MetroLabel31.Size = New System.Drawing.Size(110, 19)
        MetroLabel31.TabIndex = 10
        MetroLabel31.Text = "Mounting Model:"
        MetroLabel9.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel9.AutoSize = True
        MetroLabel9.Location = New System.Drawing.Point(83, 163)
        MetroLabel9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel9.Name = "MetroLabel9"
        MetroLabel9.Size = New System.Drawing.Size(94, 19)
        MetroLabel9.TabIndex = 24
        MetroLabel9.Text = "Output Power:"
        MetroLabel28.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel28.AutoSize = True
        MetroLabel28.Location = New System.Drawing.Point(90, 140)
        MetroLabel28.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel28.Name = "MetroLabel28"
        MetroLabel28.Size = New System.Drawing.Size(87, 19)
        MetroLabel28.TabIndex = 5
        MetroLabel28.Text = "Peak Current:"
        MetroLabel39.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel39.AutoSize = True
        MetroLabel39.Location = New System.Drawing.Point(290, 140)
        MetroLabel39.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel39.Name = "MetroLabel39"
        MetroLabel39.Size = New System.Drawing.Size(36, 19)
        MetroLabel39.TabIndex = 16
        MetroLabel39.Text = "50 A"
        MetroLabel8.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel8.AutoSize = True
        MetroLabel8.Location = New System.Drawing.Point(67, 117)
        MetroLabel8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel8.Name = "MetroLabel8"
        MetroLabel8.Size = New System.Drawing.Size(110, 19)
        MetroLabel8.TabIndex = 23
        MetroLabel8.Text = "Nominal Current:"
        MetroLabel26.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel26.AutoSize = True
        MetroLabel26.Location = New System.Drawing.Point(15, 94)
        MetroLabel26.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel26.Name = "MetroLabel26"
        MetroLabel26.Size = New System.Drawing.Size(162, 19)
        MetroLabel26.TabIndex = 3
        MetroLabel26.Text = "Maximum Supply Voltage:"
        MetroLabel37.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel37.AutoSize = True
        MetroLabel37.Location = New System.Drawing.Point(278, 94)
        MetroLabel37.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel37.Name = "MetroLabel37"
        MetroLabel37.Size = New System.Drawing.Size(48, 19)
        MetroLabel37.TabIndex = 14
        MetroLabel37.Text = "55 Vdc"
        MetroLabel25.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel25.AutoSize = True
        MetroLabel25.Location = New System.Drawing.Point(24, 71)
        MetroLabel25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel25.Name = "MetroLabel25"
        MetroLabel25.Size = New System.Drawing.Size(153, 19)
        MetroLabel25.TabIndex = 2
        MetroLabel25.Text = "Nominal Supply Voltage:"
        MetroLabel36.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel36.AutoSize = True
        MetroLabel36.Location = New System.Drawing.Point(278, 71)
        MetroLabel36.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel36.Name = "MetroLabel36"
        MetroLabel36.Size = New System.Drawing.Size(48, 19)
        MetroLabel36.TabIndex = 13
        MetroLabel36.Text = "48 Vdc"
        MetroLabel24.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel24.AutoSize = True
        MetroLabel24.Location = New System.Drawing.Point(18, 48)
        MetroLabel24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel24.Name = "MetroLabel24"
        MetroLabel24.Size = New System.Drawing.Size(159, 19)
        MetroLabel24.TabIndex = 1
        MetroLabel24.Text = "Minimum Supply Voltage:"
        MetroLabel35.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel35.AutoSize = True
        MetroLabel35.Location = New System.Drawing.Point(285, 48)
        MetroLabel35.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel35.Name = "MetroLabel35"
        MetroLabel35.Size = New System.Drawing.Size(41, 19)
        MetroLabel35.TabIndex = 12
        MetroLabel35.Text = "7 Vdc"
        MetroLabel23.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel23.AutoSize = True
        MetroLabel23.Location = New System.Drawing.Point(91, 25)
        MetroLabel23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel23.Name = "MetroLabel23"
        MetroLabel23.Size = New System.Drawing.Size(86, 19)
        MetroLabel23.TabIndex = 0
        MetroLabel23.Text = "Logic Supply:"
        MetroLabel34.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel34.AutoSize = True
        MetroLabel34.Location = New System.Drawing.Point(233, 25)
        MetroLabel34.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel34.Name = "MetroLabel34"
        MetroLabel34.Size = New System.Drawing.Size(93, 19)
        MetroLabel34.TabIndex = 11
        MetroLabel34.Text = "24 Vdc+/-20%"
        MetroLabel127.Anchor = System.Windows.Forms.AnchorStyles.None
        MetroLabel127.AutoSize = True
        MetroLabel127.FontWeight = MetroFramework.MetroLabelWeight.Regular
        MetroLabel127.Location = New System.Drawing.Point(201, 2)
        MetroLabel127.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel127.Name = "MetroLabel127"
        MetroLabel127.Size = New System.Drawing.Size(105, 19)
        MetroLabel127.TabIndex = 25
        MetroLabel127.Text = "Duet AD 1,5 03"
        MetroLabel128.Anchor = System.Windows.Forms.AnchorStyles.None
        MetroLabel128.AutoSize = True
        MetroLabel128.FontWeight = MetroFramework.MetroLabelWeight.Regular
        MetroLabel128.Location = New System.Drawing.Point(350, 2)
        MetroLabel128.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel128.Name = "MetroLabel128"
        MetroLabel128.Size = New System.Drawing.Size(105, 19)
        MetroLabel128.TabIndex = 26
        MetroLabel128.Text = "Duet AD 2,8 02"
        MetroLabel129.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel129.AutoSize = True
        MetroLabel129.Location = New System.Drawing.Point(279, 163)
        MetroLabel129.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel129.Name = "MetroLabel129"
        MetroLabel129.Size = New System.Drawing.Size(47, 19)
        MetroLabel129.TabIndex = 27
        MetroLabel129.Text = "480 W"
        MetroLabel130.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel130.AutoSize = True
        MetroLabel130.Location = New System.Drawing.Point(292, 117)
        MetroLabel130.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel130.Name = "MetroLabel130"
        MetroLabel130.Size = New System.Drawing.Size(34, 19)
        MetroLabel130.TabIndex = 28
        MetroLabel130.Text = "15 A"
        MetroLabel131.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel131.AutoSize = True
        MetroLabel131.Location = New System.Drawing.Point(382, 25)
        MetroLabel131.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel131.Name = "MetroLabel131"
        MetroLabel131.Size = New System.Drawing.Size(93, 19)
        MetroLabel131.TabIndex = 29
        MetroLabel131.Text = "24 Vdc+/-20%"
        MetroLabel132.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel132.AutoSize = True
        MetroLabel132.Location = New System.Drawing.Point(434, 48)
        MetroLabel132.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel132.Name = "MetroLabel132"
        MetroLabel132.Size = New System.Drawing.Size(41, 19)
        MetroLabel132.TabIndex = 30
        MetroLabel132.Text = "7 Vdc"
        MetroLabel133.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel133.AutoSize = True
        MetroLabel133.Location = New System.Drawing.Point(427, 71)
        MetroLabel133.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel133.Name = "MetroLabel133"
        MetroLabel133.Size = New System.Drawing.Size(48, 19)
        MetroLabel133.TabIndex = 31
        MetroLabel133.Text = "48 Vdc"
        MetroLabel134.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel134.AutoSize = True
        MetroLabel134.Location = New System.Drawing.Point(427, 94)
        MetroLabel134.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel134.Name = "MetroLabel134"
        MetroLabel134.Size = New System.Drawing.Size(48, 19)
        MetroLabel134.TabIndex = 32
        MetroLabel134.Text = "55 Vdc"
        MetroLabel135.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel135.AutoSize = True
        MetroLabel135.Location = New System.Drawing.Point(439, 117)
        MetroLabel135.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel135.Name = "MetroLabel135"
        MetroLabel135.Size = New System.Drawing.Size(36, 19)
        MetroLabel135.TabIndex = 33
        MetroLabel135.Text = "25 A"
        MetroLabel136.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel136.AutoSize = True
        MetroLabel136.Location = New System.Drawing.Point(439, 140)
        MetroLabel136.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel136.Name = "MetroLabel136"
        MetroLabel136.Size = New System.Drawing.Size(36, 19)
        MetroLabel136.TabIndex = 34
        MetroLabel136.Text = "70 A"
        MetroLabel137.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel137.AutoSize = True
        MetroLabel137.Location = New System.Drawing.Point(428, 163)
        MetroLabel137.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel137.Name = "MetroLabel137"
        MetroLabel137.Size = New System.Drawing.Size(47, 19)
        MetroLabel137.TabIndex = 35
        MetroLabel137.Text = "630 W"
        MetroLabel139.Anchor = System.Windows.Forms.AnchorStyles.Right
        MetroLabel139.AutoSize = True
        MetroLabel139.Location = New System.Drawing.Point(405, 209)
        MetroLabel139.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        MetroLabel139.Name = "MetroLabel139"
        MetroLabel139.Size = New System.Drawing.Size(70, 19)
        MetroLabel139.TabIndex = 36
        MetroLabel139.Text = "CANOpen"
        DuetADSelectButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DuetADSelectButton.Location = New System.Drawing.Point(515, 238)
        DuetADSelectButton.Margin = New System.Windows.Forms.Padding(2)
        DuetADSelectButton.Name = "DuetADSelectButton"
        DuetADSelectButton.Size = New System.Drawing.Size(80, 20)
        DuetADSelectButton.TabIndex = 22
        DuetADSelectButton.Text = "Select Drive"
        DuetADSelectButton.UseSelectable = True
        MetroTabPage4.Controls.Add(TableLayoutPanel3)
        MetroTabPage4.HorizontalScrollbarBarColor = False
        MetroTabPage4.HorizontalScrollbarHighlightOnWheel = False
        MetroTabPage4.HorizontalScrollbarSize = 0
        MetroTabPage4.Location = New System.Drawing.Point(4, 38)
        MetroTabPage4.Name = "MetroTabPage4"
        MetroTabPage4.Size = New System.Drawing.Size(597, 260)
        MetroTabPage4.TabIndex = 1
        MetroTabPage4.Text = "DuetAD Ethercat"
        MetroTabPage4.VerticalScrollbarBarColor = False
        MetroTabPage4.VerticalScrollbarHighlightOnWheel = False
        MetroTabPage4.VerticalScrollbarSize = 0
        TableLayoutPanel3.BackColor = System.Drawing.Color.White
        TableLayoutPanel3.ColumnCount = 4
        TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        TableLayoutPanel3.Controls.Add(MetroLabel19, 2, 8)
        TableLayoutPanel3.Controls.Add(MetroLabel20, 0, 9)
        TableLayoutPanel3.Controls.Add(MetroLabel27, 1, 9)
        TableLayoutPanel3.Controls.Add(MetroLabel29, 1, 8)
        TableLayoutPanel3.Controls.Add(MetroLabel32, 0, 8)
    End Sub
End Class
