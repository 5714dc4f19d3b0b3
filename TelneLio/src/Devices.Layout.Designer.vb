Partial Class Devices
    Inherits MetroFramework.Forms.MetroForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PalletConvTabPage = New MetroFramework.Controls.MetroTabPage()
        Me.SplitContainer5 = New System.Windows.Forms.SplitContainer()
        Me.PCTabControl = New MetroFramework.Controls.MetroTabControl()
        Me.MetroTabPage9 = New MetroFramework.Controls.MetroTabPage()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.MetroLabel71 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel72 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel73 = New MetroFramework.Controls.MetroLabel()
        Me.PCEIPSelectButton = New MetroFramework.Controls.MetroButton()
        Me.MetroLabel74 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel118 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel81 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel115 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel117 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel80 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel79 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel67 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel68 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel69 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel70 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel75 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel76 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel82 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel116 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel78 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel77 = New MetroFramework.Controls.MetroLabel()
        Me.MetroTabPage8 = New MetroFramework.Controls.MetroTabPage()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.MetroLabel103 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel104 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel105 = New MetroFramework.Controls.MetroLabel()
        Me.PCEthSelectButton = New MetroFramework.Controls.MetroButton()
        Me.MetroLabel106 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel126 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel109 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel111 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel125 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel123 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel113 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel99 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel100 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel101 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel102 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel107 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel108 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel110 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel124 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel114 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel112 = New MetroFramework.Controls.MetroLabel()
        Me.MetroTabPage6 = New MetroFramework.Controls.MetroTabPage()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.MetroLabel87 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel88 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel89 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel90 = New MetroFramework.Controls.MetroLabel()
        Me.PCProfiSelectButton = New MetroFramework.Controls.MetroButton()
        Me.MetroLabel97 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel119 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel121 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel95 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel93 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel122 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel83 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel84 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel85 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel86 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel91 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel92 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel94 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel120 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel98 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel96 = New MetroFramework.Controls.MetroLabel()
        Me.SplitContainer6 = New System.Windows.Forms.SplitContainer()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.DuetADTabPage = New MetroFramework.Controls.MetroTabPage()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.DuetADTabControl = New MetroFramework.Controls.MetroTabControl()
        Me.MetroTabPage2 = New MetroFramework.Controls.MetroTabPage()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.MetroLabel138 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel30 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel44 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel43 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel31 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel9 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel28 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel39 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel8 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel26 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel37 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel25 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel36 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel24 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel35 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel23 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel34 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel127 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel128 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel129 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel130 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel131 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel132 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel133 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel134 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel135 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel136 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel137 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel139 = New MetroFramework.Controls.MetroLabel()
        Me.DuetADSelectButton = New MetroFramework.Controls.MetroButton()
        Me.MetroTabPage4 = New MetroFramework.Controls.MetroTabPage()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.MetroLabel19 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel20 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel27 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel29 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel32 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel33 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel38 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel40 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel41 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel42 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel45 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel46 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel47 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel48 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel49 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel50 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel51 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel52 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel53 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel54 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel55 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel56 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel57 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel58 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel59 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel60 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel61 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel62 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel63 = New MetroFramework.Controls.MetroLabel()
        Me.DuetADEthSelectButton = New MetroFramework.Controls.MetroButton()
        Me.MetroTabPage5 = New MetroFramework.Controls.MetroTabPage()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.MetroLabel64 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel65 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel66 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel140 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel141 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel142 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel143 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel144 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel145 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel146 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel147 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel148 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel149 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel150 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel151 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel152 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel153 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel154 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel155 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel156 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel157 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel158 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel159 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel160 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel161 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel162 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel163 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel164 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel165 = New MetroFramework.Controls.MetroLabel()
        Me.DuetADProfiSelectButton = New MetroFramework.Controls.MetroButton()
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.WELVINIATabPage = New MetroFramework.Controls.MetroTabPage()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.WELVINIATabControl = New MetroFramework.Controls.MetroTabControl()
        Me.MetroTabPage1 = New MetroFramework.Controls.MetroTabPage()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.MetroLabel12 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel13 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel14 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel15 = New MetroFramework.Controls.MetroLabel()
        Me.WELVINIA550SelectButton = New MetroFramework.Controls.MetroButton()
        Me.MetroLabel16 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel17 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel18 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel21 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel22 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel1 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel2 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel3 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel4 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel5 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel6 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel7 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel10 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel11 = New MetroFramework.Controls.MetroLabel()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.DevicesTabControl = New MetroFramework.Controls.MetroTabControl()
        Me.WELVINIALightTabPage = New MetroFramework.Controls.MetroTabPage()
        Me.SplitContainer7 = New System.Windows.Forms.SplitContainer()
        Me.MetroTabControl2 = New MetroFramework.Controls.MetroTabControl()
        Me.MetroTabPage3 = New MetroFramework.Controls.MetroTabPage()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.MetroLabel166 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel167 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel168 = New MetroFramework.Controls.MetroLabel()
        Me.WELVINIALightSelectButton = New MetroFramework.Controls.MetroButton()
        Me.MetroLabel169 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel170 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel171 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel172 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel173 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel174 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel176 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel177 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel178 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel179 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel180 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel181 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel182 = New MetroFramework.Controls.MetroLabel()
        Me.SplitContainer8 = New System.Windows.Forms.SplitContainer()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.MetroTabPage7 = New MetroFramework.Controls.MetroTabPage()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.MetroLabel175 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel183 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel184 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel185 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel186 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel187 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel188 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel189 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel190 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel191 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel192 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel193 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel194 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel195 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel196 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel197 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel198 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel199 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel200 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel201 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel202 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel203 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel204 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel205 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel206 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel207 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel208 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel209 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel210 = New MetroFramework.Controls.MetroLabel()
        Me.DuetADEthIPSelectButton = New MetroFramework.Controls.MetroButton()
        Me.PalletConvTabPage.SuspendLayout()
        CType(Me.SplitContainer5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer5.Panel1.SuspendLayout()
        Me.SplitContainer5.Panel2.SuspendLayout()
        Me.SplitContainer5.SuspendLayout()
        Me.PCTabControl.SuspendLayout()
        Me.MetroTabPage9.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.MetroTabPage8.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.MetroTabPage6.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        CType(Me.SplitContainer6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer6.Panel1.SuspendLayout()
        Me.SplitContainer6.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DuetADTabPage.SuspendLayout()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.DuetADTabControl.SuspendLayout()
        Me.MetroTabPage2.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.MetroTabPage4.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.MetroTabPage5.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.SplitContainer4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WELVINIATabPage.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.WELVINIATabControl.SuspendLayout()
        Me.MetroTabPage1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DevicesTabControl.SuspendLayout()
        Me.WELVINIALightTabPage.SuspendLayout()
        CType(Me.SplitContainer7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer7.Panel1.SuspendLayout()
        Me.SplitContainer7.Panel2.SuspendLayout()
        Me.SplitContainer7.SuspendLayout()
        Me.MetroTabControl2.SuspendLayout()
        Me.MetroTabPage3.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        CType(Me.SplitContainer8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer8.Panel1.SuspendLayout()
        Me.SplitContainer8.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MetroTabPage7.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.SuspendLayout()
        '
        'PalletConvTabPage
        '
        Me.PalletConvTabPage.Controls.Add(Me.SplitContainer5)
        Me.PalletConvTabPage.HorizontalScrollbarBarColor = False
        Me.PalletConvTabPage.HorizontalScrollbarHighlightOnWheel = False
        Me.PalletConvTabPage.HorizontalScrollbarSize = 0
        Me.PalletConvTabPage.Location = New System.Drawing.Point(4, 38)
        Me.PalletConvTabPage.Name = "PalletConvTabPage"
        Me.PalletConvTabPage.Size = New System.Drawing.Size(783, 302)
        Me.PalletConvTabPage.TabIndex = 2
        Me.PalletConvTabPage.Text = "Pallet Conveyor"
        Me.PalletConvTabPage.VerticalScrollbarBarColor = False
        Me.PalletConvTabPage.VerticalScrollbarHighlightOnWheel = False
        Me.PalletConvTabPage.VerticalScrollbarSize = 0
        '
        'SplitContainer5
        '
        Me.SplitContainer5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer5.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer5.Name = "SplitContainer5"
        '
        'SplitContainer5.Panel1
        '
        Me.SplitContainer5.Panel1.Controls.Add(Me.PCTabControl)
        '
        'SplitContainer5.Panel2
        '
        Me.SplitContainer5.Panel2.Controls.Add(Me.SplitContainer6)
        Me.SplitContainer5.Size = New System.Drawing.Size(783, 302)
        Me.SplitContainer5.SplitterDistance = 605
        Me.SplitContainer5.TabIndex = 3
        '
        'PCTabControl
        '
        Me.PCTabControl.Controls.Add(Me.MetroTabPage9)
        Me.PCTabControl.Controls.Add(Me.MetroTabPage8)
        Me.PCTabControl.Controls.Add(Me.MetroTabPage6)
        Me.PCTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PCTabControl.Location = New System.Drawing.Point(0, 0)
        Me.PCTabControl.Name = "PCTabControl"
        Me.PCTabControl.SelectedIndex = 0
        Me.PCTabControl.Size = New System.Drawing.Size(605, 302)
        Me.PCTabControl.Style = MetroFramework.MetroColorStyle.Red
        Me.PCTabControl.TabIndex = 0
        Me.PCTabControl.UseSelectable = True
        '
        'MetroTabPage9
        '
        Me.MetroTabPage9.Controls.Add(Me.TableLayoutPanel5)
        Me.MetroTabPage9.HorizontalScrollbarBarColor = False
        Me.MetroTabPage9.HorizontalScrollbarHighlightOnWheel = False
        Me.MetroTabPage9.HorizontalScrollbarSize = 0
        Me.MetroTabPage9.Location = New System.Drawing.Point(4, 38)
        Me.MetroTabPage9.Name = "MetroTabPage9"
        Me.MetroTabPage9.Size = New System.Drawing.Size(597, 260)
        Me.MetroTabPage9.TabIndex = 2
        Me.MetroTabPage9.Text = "Pallet Conveyor EthernetIP"
        Me.MetroTabPage9.VerticalScrollbarBarColor = False
        Me.MetroTabPage9.VerticalScrollbarHighlightOnWheel = False
        Me.MetroTabPage9.VerticalScrollbarSize = 0
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel5.ColumnCount = 4
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.MetroLabel71, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.MetroLabel72, 2, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.MetroLabel73, 2, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.PCEIPSelectButton, 3, 10)
        Me.TableLayoutPanel5.Controls.Add(Me.MetroLabel74, 2, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.MetroLabel118, 2, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.MetroLabel81, 2, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.MetroLabel115, 2, 6)
        Me.TableLayoutPanel5.Controls.Add(Me.MetroLabel117, 2, 7)
        Me.TableLayoutPanel5.Controls.Add(Me.MetroLabel80, 2, 8)
        Me.TableLayoutPanel5.Controls.Add(Me.MetroLabel79, 2, 9)
        Me.TableLayoutPanel5.Controls.Add(Me.MetroLabel67, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.MetroLabel68, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.MetroLabel69, 1, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.MetroLabel70, 1, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.MetroLabel75, 1, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.MetroLabel76, 1, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.MetroLabel82, 1, 6)
        Me.TableLayoutPanel5.Controls.Add(Me.MetroLabel116, 1, 7)
        Me.TableLayoutPanel5.Controls.Add(Me.MetroLabel78, 1, 8)
        Me.TableLayoutPanel5.Controls.Add(Me.MetroLabel77, 1, 9)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel5.Margin = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 11
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(597, 260)
        Me.TableLayoutPanel5.TabIndex = 5
        '
        'MetroLabel71
        '
        Me.MetroLabel71.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel71.AutoSize = True
        Me.MetroLabel71.Location = New System.Drawing.Point(353, 2)
        Me.MetroLabel71.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel71.Name = "MetroLabel71"
        Me.MetroLabel71.Size = New System.Drawing.Size(91, 19)
        Me.MetroLabel71.TabIndex = 11
        Me.MetroLabel71.Text = "24 Vdc+/-10%"
        '
        'MetroLabel72
        '
        Me.MetroLabel72.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel72.AutoSize = True
        Me.MetroLabel72.Location = New System.Drawing.Point(398, 25)
        Me.MetroLabel72.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel72.Name = "MetroLabel72"
        Me.MetroLabel72.Size = New System.Drawing.Size(46, 19)
        Me.MetroLabel72.TabIndex = 12
        Me.MetroLabel72.Text = "15 Vdc"
        '
        'MetroLabel73
        '
        Me.MetroLabel73.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel73.AutoSize = True
        Me.MetroLabel73.Location = New System.Drawing.Point(396, 48)
        Me.MetroLabel73.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel73.Name = "MetroLabel73"
        Me.MetroLabel73.Size = New System.Drawing.Size(48, 19)
        Me.MetroLabel73.TabIndex = 13
        Me.MetroLabel73.Text = "48 Vdc"
        '
        'PCEIPSelectButton
        '
        Me.PCEIPSelectButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PCEIPSelectButton.Location = New System.Drawing.Point(515, 238)
        Me.PCEIPSelectButton.Margin = New System.Windows.Forms.Padding(2)
        Me.PCEIPSelectButton.Name = "PCEIPSelectButton"
        Me.PCEIPSelectButton.Size = New System.Drawing.Size(80, 20)
        Me.PCEIPSelectButton.TabIndex = 22
        Me.PCEIPSelectButton.Text = "Select Drive"
        Me.PCEIPSelectButton.UseSelectable = True
        '
        'MetroLabel74
        '
        Me.MetroLabel74.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel74.AutoSize = True
        Me.MetroLabel74.Location = New System.Drawing.Point(396, 71)
        Me.MetroLabel74.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel74.Name = "MetroLabel74"
        Me.MetroLabel74.Size = New System.Drawing.Size(48, 19)
        Me.MetroLabel74.TabIndex = 14
        Me.MetroLabel74.Text = "60 Vdc"
        '
        'MetroLabel118
        '
        Me.MetroLabel118.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel118.AutoSize = True
        Me.MetroLabel118.Location = New System.Drawing.Point(415, 94)
        Me.MetroLabel118.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel118.Name = "MetroLabel118"
        Me.MetroLabel118.Size = New System.Drawing.Size(29, 19)
        Me.MetroLabel118.TabIndex = 28
        Me.MetroLabel118.Text = "6 A"
        '
        'MetroLabel81
        '
        Me.MetroLabel81.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel81.AutoSize = True
        Me.MetroLabel81.Location = New System.Drawing.Point(410, 117)
        Me.MetroLabel81.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel81.Name = "MetroLabel81"
        Me.MetroLabel81.Size = New System.Drawing.Size(34, 19)
        Me.MetroLabel81.TabIndex = 16
        Me.MetroLabel81.Text = "15 A"
        '
        'MetroLabel115
        '
        Me.MetroLabel115.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel115.AutoSize = True
        Me.MetroLabel115.Location = New System.Drawing.Point(397, 140)
        Me.MetroLabel115.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel115.Name = "MetroLabel115"
        Me.MetroLabel115.Size = New System.Drawing.Size(47, 19)
        Me.MetroLabel115.TabIndex = 25
        Me.MetroLabel115.Text = "335 W"
        '
        'MetroLabel117
        '
        Me.MetroLabel117.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel117.AutoSize = True
        Me.MetroLabel117.Location = New System.Drawing.Point(333, 163)
        Me.MetroLabel117.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel117.Name = "MetroLabel117"
        Me.MetroLabel117.Size = New System.Drawing.Size(111, 19)
        Me.MetroLabel117.TabIndex = 27
        Me.MetroLabel117.Text = "173x105,5x45 mm"
        '
        'MetroLabel80
        '
        Me.MetroLabel80.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel80.AutoSize = True
        Me.MetroLabel80.Location = New System.Drawing.Point(368, 186)
        Me.MetroLabel80.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel80.Name = "MetroLabel80"
        Me.MetroLabel80.Size = New System.Drawing.Size(76, 19)
        Me.MetroLabel80.TabIndex = 21
        Me.MetroLabel80.Text = "Wall Mount"
        '
        'MetroLabel79
        '
        Me.MetroLabel79.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel79.AutoSize = True
        Me.MetroLabel79.Location = New System.Drawing.Point(372, 209)
        Me.MetroLabel79.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel79.Name = "MetroLabel79"
        Me.MetroLabel79.Size = New System.Drawing.Size(72, 19)
        Me.MetroLabel79.TabIndex = 20
        Me.MetroLabel79.Text = "Ethernet IP"
        '
        'MetroLabel67
        '
        Me.MetroLabel67.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel67.AutoSize = True
        Me.MetroLabel67.Location = New System.Drawing.Point(209, 2)
        Me.MetroLabel67.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel67.Name = "MetroLabel67"
        Me.MetroLabel67.Size = New System.Drawing.Size(86, 19)
        Me.MetroLabel67.TabIndex = 0
        Me.MetroLabel67.Text = "Logic Supply:"
        '
        'MetroLabel68
        '
        Me.MetroLabel68.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel68.AutoSize = True
        Me.MetroLabel68.Location = New System.Drawing.Point(136, 25)
        Me.MetroLabel68.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel68.Name = "MetroLabel68"
        Me.MetroLabel68.Size = New System.Drawing.Size(159, 19)
        Me.MetroLabel68.TabIndex = 1
        Me.MetroLabel68.Text = "Minimum Supply Voltage:"
        '
        'MetroLabel69
        '
        Me.MetroLabel69.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel69.AutoSize = True
        Me.MetroLabel69.Location = New System.Drawing.Point(142, 48)
        Me.MetroLabel69.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel69.Name = "MetroLabel69"
        Me.MetroLabel69.Size = New System.Drawing.Size(153, 19)
        Me.MetroLabel69.TabIndex = 2
        Me.MetroLabel69.Text = "Nominal Supply Voltage:"
        '
        'MetroLabel70
        '
        Me.MetroLabel70.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel70.AutoSize = True
        Me.MetroLabel70.Location = New System.Drawing.Point(133, 71)
        Me.MetroLabel70.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel70.Name = "MetroLabel70"
        Me.MetroLabel70.Size = New System.Drawing.Size(162, 19)
        Me.MetroLabel70.TabIndex = 3
        Me.MetroLabel70.Text = "Maximum Supply Voltage:"
        '
        'MetroLabel75
        '
        Me.MetroLabel75.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel75.AutoSize = True
        Me.MetroLabel75.Location = New System.Drawing.Point(185, 94)
        Me.MetroLabel75.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel75.Name = "MetroLabel75"
        Me.MetroLabel75.Size = New System.Drawing.Size(110, 19)
        Me.MetroLabel75.TabIndex = 23
        Me.MetroLabel75.Text = "Nominal Current:"
        '
        'MetroLabel76
        '
        Me.MetroLabel76.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel76.AutoSize = True
        Me.MetroLabel76.Location = New System.Drawing.Point(208, 117)
        Me.MetroLabel76.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel76.Name = "MetroLabel76"
        Me.MetroLabel76.Size = New System.Drawing.Size(87, 19)
        Me.MetroLabel76.TabIndex = 5
        Me.MetroLabel76.Text = "Peak Current:"
        '
        'MetroLabel82
        '
        Me.MetroLabel82.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel82.AutoSize = True
        Me.MetroLabel82.Location = New System.Drawing.Point(201, 140)
        Me.MetroLabel82.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel82.Name = "MetroLabel82"
        Me.MetroLabel82.Size = New System.Drawing.Size(94, 19)
        Me.MetroLabel82.TabIndex = 24
        Me.MetroLabel82.Text = "Output Power:"
        '
        'MetroLabel116
        '
        Me.MetroLabel116.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel116.AutoSize = True
        Me.MetroLabel116.Location = New System.Drawing.Point(217, 163)
        Me.MetroLabel116.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel116.Name = "MetroLabel116"
        Me.MetroLabel116.Size = New System.Drawing.Size(78, 19)
        Me.MetroLabel116.TabIndex = 26
        Me.MetroLabel116.Text = "Dimensions:"
        '
        'MetroLabel78
        '
        Me.MetroLabel78.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel78.AutoSize = True
        Me.MetroLabel78.Location = New System.Drawing.Point(185, 186)
        Me.MetroLabel78.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel78.Name = "MetroLabel78"
        Me.MetroLabel78.Size = New System.Drawing.Size(110, 19)
        Me.MetroLabel78.TabIndex = 10
        Me.MetroLabel78.Text = "Mounting Model:"
        '
        'MetroLabel77
        '
        Me.MetroLabel77.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel77.AutoSize = True
        Me.MetroLabel77.Location = New System.Drawing.Point(231, 209)
        Me.MetroLabel77.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel77.Name = "MetroLabel77"
        Me.MetroLabel77.Size = New System.Drawing.Size(64, 19)
        Me.MetroLabel77.TabIndex = 9
        Me.MetroLabel77.Text = "Field Bus:"
        '
        'MetroTabPage8
        '
        Me.MetroTabPage8.Controls.Add(Me.TableLayoutPanel7)
        Me.MetroTabPage8.HorizontalScrollbarBarColor = False
        Me.MetroTabPage8.HorizontalScrollbarHighlightOnWheel = False
        Me.MetroTabPage8.HorizontalScrollbarSize = 0
        Me.MetroTabPage8.Location = New System.Drawing.Point(4, 38)
        Me.MetroTabPage8.Name = "MetroTabPage8"
        Me.MetroTabPage8.Size = New System.Drawing.Size(597, 260)
        Me.MetroTabPage8.TabIndex = 1
        Me.MetroTabPage8.Text = "Pallet Conveyor Ethercat"
        Me.MetroTabPage8.VerticalScrollbarBarColor = False
        Me.MetroTabPage8.VerticalScrollbarHighlightOnWheel = False
        Me.MetroTabPage8.VerticalScrollbarSize = 0
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel7.ColumnCount = 4
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.MetroLabel103, 2, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.MetroLabel104, 2, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.MetroLabel105, 2, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.PCEthSelectButton, 3, 10)
        Me.TableLayoutPanel7.Controls.Add(Me.MetroLabel106, 2, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.MetroLabel126, 2, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.MetroLabel109, 2, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.MetroLabel111, 2, 6)
        Me.TableLayoutPanel7.Controls.Add(Me.MetroLabel125, 2, 7)
        Me.TableLayoutPanel7.Controls.Add(Me.MetroLabel123, 2, 8)
        Me.TableLayoutPanel7.Controls.Add(Me.MetroLabel113, 2, 9)
        Me.TableLayoutPanel7.Controls.Add(Me.MetroLabel99, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.MetroLabel100, 1, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.MetroLabel101, 1, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.MetroLabel102, 1, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.MetroLabel107, 1, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.MetroLabel108, 1, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.MetroLabel110, 1, 6)
        Me.TableLayoutPanel7.Controls.Add(Me.MetroLabel124, 1, 7)
        Me.TableLayoutPanel7.Controls.Add(Me.MetroLabel114, 1, 8)
        Me.TableLayoutPanel7.Controls.Add(Me.MetroLabel112, 1, 9)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel7.Margin = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 11
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(597, 260)
        Me.TableLayoutPanel7.TabIndex = 6
        '
        'MetroLabel103
        '
        Me.MetroLabel103.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel103.AutoSize = True
        Me.MetroLabel103.Location = New System.Drawing.Point(353, 2)
        Me.MetroLabel103.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel103.Name = "MetroLabel103"
        Me.MetroLabel103.Size = New System.Drawing.Size(91, 19)
        Me.MetroLabel103.TabIndex = 11
        Me.MetroLabel103.Text = "24 Vdc+/-10%"
        '
        'MetroLabel104
        '
        Me.MetroLabel104.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel104.AutoSize = True
        Me.MetroLabel104.Location = New System.Drawing.Point(398, 25)
        Me.MetroLabel104.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel104.Name = "MetroLabel104"
        Me.MetroLabel104.Size = New System.Drawing.Size(46, 19)
        Me.MetroLabel104.TabIndex = 12
        Me.MetroLabel104.Text = "15 Vdc"
        '
        'MetroLabel105
        '
        Me.MetroLabel105.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel105.AutoSize = True
        Me.MetroLabel105.Location = New System.Drawing.Point(396, 48)
        Me.MetroLabel105.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel105.Name = "MetroLabel105"
        Me.MetroLabel105.Size = New System.Drawing.Size(48, 19)
        Me.MetroLabel105.TabIndex = 13
        Me.MetroLabel105.Text = "48 Vdc"
        '
        'PCEthSelectButton
        '
        Me.PCEthSelectButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PCEthSelectButton.Location = New System.Drawing.Point(515, 238)
        Me.PCEthSelectButton.Margin = New System.Windows.Forms.Padding(2)
        Me.PCEthSelectButton.Name = "PCEthSelectButton"
        Me.PCEthSelectButton.Size = New System.Drawing.Size(80, 20)
        Me.PCEthSelectButton.TabIndex = 22
        Me.PCEthSelectButton.Text = "Select Drive"
        Me.PCEthSelectButton.UseSelectable = True
        '
        'MetroLabel106
        '
        Me.MetroLabel106.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel106.AutoSize = True
        Me.MetroLabel106.Location = New System.Drawing.Point(396, 71)
        Me.MetroLabel106.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel106.Name = "MetroLabel106"
        Me.MetroLabel106.Size = New System.Drawing.Size(48, 19)
        Me.MetroLabel106.TabIndex = 14
        Me.MetroLabel106.Text = "60 Vdc"
        '
        'MetroLabel126
        '
        Me.MetroLabel126.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel126.AutoSize = True
        Me.MetroLabel126.Location = New System.Drawing.Point(415, 94)
        Me.MetroLabel126.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel126.Name = "MetroLabel126"
        Me.MetroLabel126.Size = New System.Drawing.Size(29, 19)
        Me.MetroLabel126.TabIndex = 28
        Me.MetroLabel126.Text = "6 A"
        '
        'MetroLabel109
        '
        Me.MetroLabel109.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel109.AutoSize = True
        Me.MetroLabel109.Location = New System.Drawing.Point(410, 117)
        Me.MetroLabel109.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel109.Name = "MetroLabel109"
        Me.MetroLabel109.Size = New System.Drawing.Size(34, 19)
        Me.MetroLabel109.TabIndex = 16
        Me.MetroLabel109.Text = "15 A"
        '
        'MetroLabel111
        '
        Me.MetroLabel111.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel111.AutoSize = True
        Me.MetroLabel111.Location = New System.Drawing.Point(397, 140)
        Me.MetroLabel111.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel111.Name = "MetroLabel111"
        Me.MetroLabel111.Size = New System.Drawing.Size(47, 19)
        Me.MetroLabel111.TabIndex = 25
        Me.MetroLabel111.Text = "335 W"
        '
        'MetroLabel125
        '
        Me.MetroLabel125.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel125.AutoSize = True
        Me.MetroLabel125.Location = New System.Drawing.Point(333, 163)
        Me.MetroLabel125.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel125.Name = "MetroLabel125"
        Me.MetroLabel125.Size = New System.Drawing.Size(111, 19)
        Me.MetroLabel125.TabIndex = 27
        Me.MetroLabel125.Text = "173x105,5x45 mm"
        '
        'MetroLabel123
        '
        Me.MetroLabel123.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel123.AutoSize = True
        Me.MetroLabel123.Location = New System.Drawing.Point(368, 186)
        Me.MetroLabel123.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel123.Name = "MetroLabel123"
        Me.MetroLabel123.Size = New System.Drawing.Size(76, 19)
        Me.MetroLabel123.TabIndex = 21
        Me.MetroLabel123.Text = "Wall Mount"
        '
        'MetroLabel113
        '
        Me.MetroLabel113.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel113.AutoSize = True
        Me.MetroLabel113.Location = New System.Drawing.Point(382, 209)
        Me.MetroLabel113.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel113.Name = "MetroLabel113"
        Me.MetroLabel113.Size = New System.Drawing.Size(62, 19)
        Me.MetroLabel113.TabIndex = 20
        Me.MetroLabel113.Text = "EtherCAT"
        '
        'MetroLabel99
        '
        Me.MetroLabel99.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel99.AutoSize = True
        Me.MetroLabel99.Location = New System.Drawing.Point(209, 2)
        Me.MetroLabel99.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel99.Name = "MetroLabel99"
        Me.MetroLabel99.Size = New System.Drawing.Size(86, 19)
        Me.MetroLabel99.TabIndex = 0
        Me.MetroLabel99.Text = "Logic Supply:"
        '
        'MetroLabel100
        '
        Me.MetroLabel100.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel100.AutoSize = True
        Me.MetroLabel100.Location = New System.Drawing.Point(136, 25)
        Me.MetroLabel100.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel100.Name = "MetroLabel100"
        Me.MetroLabel100.Size = New System.Drawing.Size(159, 19)
        Me.MetroLabel100.TabIndex = 1
        Me.MetroLabel100.Text = "Minimum Supply Voltage:"
        '
        'MetroLabel101
        '
        Me.MetroLabel101.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel101.AutoSize = True
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

End Class
