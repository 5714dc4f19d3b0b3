<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Dump
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DumpGroupBox = New System.Windows.Forms.GroupBox()
        Me.DumpMetroTabPanel = New MetroFramework.Controls.MetroTabControl()
        Me.GenPrmMetroTabPage = New MetroFramework.Controls.MetroTabPage()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.RefreshButton1 = New MetroFramework.Controls.MetroButton()
        Me.DumpMetroGrid1 = New MetroFramework.Controls.MetroGrid()
        Me.ID_1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AX1ParametersTabPage = New MetroFramework.Controls.MetroTabPage()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.RefreshButton2 = New MetroFramework.Controls.MetroButton()
        Me.DumpMetroGrid2 = New MetroFramework.Controls.MetroGrid()
        Me.ID_2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Parameter = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MetroGrid3 = New MetroFramework.Controls.MetroTabPage()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.RefreshButton3 = New MetroFramework.Controls.MetroButton()
        Me.DumpMetroGrid3 = New MetroFramework.Controls.MetroGrid()
        Me.ID_3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescPrmMetroPanel = New MetroFramework.Controls.MetroTabPage()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.RefreshButton4 = New MetroFramework.Controls.MetroButton()
        Me.DumpMetroGrid4 = New MetroFramework.Controls.MetroGrid()
        Me.ID_4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DumpToolTip = New MetroFramework.Components.MetroToolTip()
        Me.DataDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddressDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddressDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ParameterDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddressDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DumpGroupBox.SuspendLayout()
        Me.DumpMetroTabPanel.SuspendLayout()
        Me.GenPrmMetroTabPage.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.DumpMetroGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AX1ParametersTabPage.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.DumpMetroGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MetroGrid3.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.DumpMetroGrid3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DescPrmMetroPanel.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.DumpMetroGrid4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DumpGroupBox
        '
        Me.DumpGroupBox.Controls.Add(Me.DumpMetroTabPanel)
        Me.DumpGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DumpGroupBox.Font = New System.Drawing.Font("Segoe UI Light", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DumpGroupBox.Location = New System.Drawing.Point(0, 0)
        Me.DumpGroupBox.Name = "DumpGroupBox"
        Me.DumpGroupBox.Size = New System.Drawing.Size(831, 447)
        Me.DumpGroupBox.TabIndex = 0
        Me.DumpGroupBox.TabStop = False
        Me.DumpGroupBox.Text = "Memory Register"
        '
        'DumpMetroTabPanel
        '
        Me.DumpMetroTabPanel.Controls.Add(Me.GenPrmMetroTabPage)
        Me.DumpMetroTabPanel.Controls.Add(Me.AX1ParametersTabPage)
        Me.DumpMetroTabPanel.Controls.Add(Me.MetroGrid3)
        Me.DumpMetroTabPanel.Controls.Add(Me.DescPrmMetroPanel)
        Me.DumpMetroTabPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DumpMetroTabPanel.Location = New System.Drawing.Point(3, 29)
        Me.DumpMetroTabPanel.Name = "DumpMetroTabPanel"
        Me.DumpMetroTabPanel.SelectedIndex = 2
        Me.DumpMetroTabPanel.Size = New System.Drawing.Size(825, 415)
        Me.DumpMetroTabPanel.Style = MetroFramework.MetroColorStyle.Red
        Me.DumpMetroTabPanel.TabIndex = 0
        Me.DumpMetroTabPanel.UseSelectable = True
        '
        'GenPrmMetroTabPage
        '
        Me.GenPrmMetroTabPage.BackColor = System.Drawing.Color.Transparent
        Me.GenPrmMetroTabPage.Controls.Add(Me.TableLayoutPanel1)
        Me.GenPrmMetroTabPage.HorizontalScrollbarBarColor = False
        Me.GenPrmMetroTabPage.HorizontalScrollbarHighlightOnWheel = False
        Me.GenPrmMetroTabPage.HorizontalScrollbarSize = 0
        Me.GenPrmMetroTabPage.Location = New System.Drawing.Point(4, 38)
        Me.GenPrmMetroTabPage.Name = "GenPrmMetroTabPage"
        Me.GenPrmMetroTabPage.Size = New System.Drawing.Size(817, 373)
        Me.GenPrmMetroTabPage.TabIndex = 0
        Me.GenPrmMetroTabPage.Text = "Generic Parameters"
        Me.GenPrmMetroTabPage.ToolTipText = "Generic parameters related to generic, input and output parameters"
        Me.GenPrmMetroTabPage.VerticalScrollbarBarColor = False
        Me.GenPrmMetroTabPage.VerticalScrollbarHighlightOnWheel = False
        Me.GenPrmMetroTabPage.VerticalScrollbarSize = 0
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.RefreshButton1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.DumpMetroGrid1, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 92.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(817, 373)
        Me.TableLayoutPanel1.TabIndex = 4
        '
        'RefreshButton1
        '
        Me.RefreshButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RefreshButton1.Location = New System.Drawing.Point(739, 347)
        Me.RefreshButton1.Name = "RefreshButton1"
        Me.RefreshButton1.Size = New System.Drawing.Size(75, 23)
        Me.RefreshButton1.Style = MetroFramework.MetroColorStyle.Red
        Me.RefreshButton1.TabIndex = 4
        Me.RefreshButton1.Text = "Refresh"
        Me.DumpToolTip.SetToolTip(Me.RefreshButton1, "Refresh Parameters State")
        Me.RefreshButton1.UseSelectable = True
        '
        'DumpMetroGrid1
        '
        Me.DumpMetroGrid1.AllowUserToResizeRows = False
        Me.DumpMetroGrid1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DumpMetroGrid1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.DumpMetroGrid1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DumpMetroGrid1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DumpMetroGrid1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.DumpMetroGrid1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(65, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(73, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DumpMetroGrid1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DumpMetroGrid1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DumpMetroGrid1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID_1, Me.AddressDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn4, Me.DataDataGridViewTextBoxColumn})
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Segoe UI Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(73, Byte), Integer))
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DumpMetroGrid1.DefaultCellStyle = DataGridViewCellStyle5
        Me.DumpMetroGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DumpMetroGrid1.EnableHeadersVisualStyles = False
        Me.DumpMetroGrid1.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.DumpMetroGrid1.GridColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DumpMetroGrid1.Location = New System.Drawing.Point(3, 3)
        Me.DumpMetroGrid1.Name = "DumpMetroGrid1"
        Me.DumpMetroGrid1.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(65, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(73, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DumpMetroGrid1.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DumpMetroGrid1.RowHeadersWidth = 62
        Me.DumpMetroGrid1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DumpMetroGrid1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DumpMetroGrid1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DumpMetroGrid1.Size = New System.Drawing.Size(811, 337)
        Me.DumpMetroGrid1.Style = MetroFramework.MetroColorStyle.Red
        Me.DumpMetroGrid1.TabIndex = 3
        '
        'ID_1
        '
        Me.ID_1.DataPropertyName = "ID"
        Me.ID_1.HeaderText = "ID"
        Me.ID_1.Name = "ID_1"
        Me.ID_1.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Parameter"
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Segoe UI Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn4.HeaderText = "Parameter"
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'AX1ParametersTabPage
        '
        Me.AX1ParametersTabPage.Controls.Add(Me.TableLayoutPanel2)
        Me.AX1ParametersTabPage.HorizontalScrollbarBarColor = False
        Me.AX1ParametersTabPage.HorizontalScrollbarHighlightOnWheel = False
        Me.AX1ParametersTabPage.HorizontalScrollbarSize = 0
        Me.AX1ParametersTabPage.Location = New System.Drawing.Point(4, 38)
        Me.AX1ParametersTabPage.Name = "AX1ParametersTabPage"
        Me.AX1ParametersTabPage.Size = New System.Drawing.Size(817, 373)
        Me.AX1ParametersTabPage.TabIndex = 1
        Me.AX1ParametersTabPage.Text = "Axis #1"
        Me.AX1ParametersTabPage.VerticalScrollbarBarColor = False
        Me.AX1ParametersTabPage.VerticalScrollbarHighlightOnWheel = False
        Me.AX1ParametersTabPage.VerticalScrollbarSize = 0
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.RefreshButton2, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.DumpMetroGrid2, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 92.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(817, 373)
        Me.TableLayoutPanel2.TabIndex = 3
        '
        'RefreshButton2
        '
        Me.RefreshButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RefreshButton2.Location = New System.Drawing.Point(739, 347)
        Me.RefreshButton2.Name = "RefreshButton2"
        Me.RefreshButton2.Size = New System.Drawing.Size(75, 23)
        Me.RefreshButton2.Style = MetroFramework.MetroColorStyle.Red
        Me.RefreshButton2.TabIndex = 5
        Me.RefreshButton2.Text = "Refresh"
        Me.DumpToolTip.SetToolTip(Me.RefreshButton2, "Refresh Parameters State")
        Me.RefreshButton2.UseSelectable = True
        '
        'DumpMetroGrid2
        '
        Me.DumpMetroGrid2.AllowUserToResizeRows = False
        Me.DumpMetroGrid2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DumpMetroGrid2.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DumpMetroGrid2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DumpMetroGrid2.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.DumpMetroGrid2.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(65, Byte), Integer))
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(73, Byte), Integer))
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DumpMetroGrid2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DumpMetroGrid2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DumpMetroGrid2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID_2, Me.AddressDataGridViewTextBoxColumn1, Me.Parameter, Me.DataDataGridViewTextBoxColumn1})
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Segoe UI Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(73, Byte), Integer))
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DumpMetroGrid2.DefaultCellStyle = DataGridViewCellStyle8
        Me.DumpMetroGrid2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DumpMetroGrid2.EnableHeadersVisualStyles = False
        Me.DumpMetroGrid2.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.DumpMetroGrid2.GridColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DumpMetroGrid2.Location = New System.Drawing.Point(3, 3)
        Me.DumpMetroGrid2.Name = "DumpMetroGrid2"
        Me.DumpMetroGrid2.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(65, Byte), Integer))
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(73, Byte), Integer))
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DumpMetroGrid2.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.DumpMetroGrid2.RowHeadersWidth = 62
        Me.DumpMetroGrid2.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DumpMetroGrid2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DumpMetroGrid2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DumpMetroGrid2.Size = New System.Drawing.Size(811, 337)
        Me.DumpMetroGrid2.Style = MetroFramework.MetroColorStyle.Red
        Me.DumpMetroGrid2.TabIndex = 2
        '
        'ID_2
        '
        Me.ID_2.DataPropertyName = "ID"
        Me.ID_2.HeaderText = "ID"
        Me.ID_2.Name = "ID_2"
        Me.ID_2.Visible = False
        '
        'Parameter
        '
        Me.Parameter.DataPropertyName = "Parameter"
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Segoe UI Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.White
        Me.Parameter.DefaultCellStyle = DataGridViewCellStyle10
        Me.Parameter.HeaderText = "Parameter"
        Me.Parameter.MinimumWidth = 8
        Me.Parameter.Name = "Parameter"
        '
        'MetroGrid3
        '
        Me.MetroGrid3.Controls.Add(Me.TableLayoutPanel3)
        Me.MetroGrid3.HorizontalScrollbarBarColor = False
        Me.MetroGrid3.HorizontalScrollbarHighlightOnWheel = False
        Me.MetroGrid3.HorizontalScrollbarSize = 0
        Me.MetroGrid3.Location = New System.Drawing.Point(4, 38)
        Me.MetroGrid3.Name = "MetroGrid3"
        Me.MetroGrid3.Size = New System.Drawing.Size(817, 373)
        Me.MetroGrid3.TabIndex = 2
        Me.MetroGrid3.Text = "Axis #2"
        Me.MetroGrid3.VerticalScrollbarBarColor = False
        Me.MetroGrid3.VerticalScrollbarHighlightOnWheel = False
        Me.MetroGrid3.VerticalScrollbarSize = 0
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.RefreshButton3, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.DumpMetroGrid3, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 92.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(817, 373)
        Me.TableLayoutPanel3.TabIndex = 3
        '
        'RefreshButton3
        '
        Me.RefreshButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RefreshButton3.Location = New System.Drawing.Point(739, 347)
        Me.RefreshButton3.Name = "RefreshButton3"
        Me.RefreshButton3.Size = New System.Drawing.Size(75, 23)
        Me.RefreshButton3.Style = MetroFramework.MetroColorStyle.Red
        Me.RefreshButton3.TabIndex = 5
        Me.RefreshButton3.Text = "Refresh"
        Me.DumpToolTip.SetToolTip(Me.RefreshButton3, "Refresh Parameters State")
        Me.RefreshButton3.UseSelectable = True
        '
        'DumpMetroGrid3
        '
        Me.DumpMetroGrid3.AllowUserToResizeRows = False
        Me.DumpMetroGrid3.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DumpMetroGrid3.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DumpMetroGrid3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DumpMetroGrid3.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.DumpMetroGrid3.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(65, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(73, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DumpMetroGrid3.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DumpMetroGrid3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DumpMetroGrid3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID_3, Me.AddressDataGridViewTextBoxColumn2, Me.ParameterDataGridViewTextBoxColumn, Me.DataDataGridViewTextBoxColumn2})
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Segoe UI Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(73, Byte), Integer))
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DumpMetroGrid3.DefaultCellStyle = DataGridViewCellStyle11
        Me.DumpMetroGrid3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DumpMetroGrid3.EnableHeadersVisualStyles = False
        Me.DumpMetroGrid3.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.DumpMetroGrid3.GridColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DumpMetroGrid3.Location = New System.Drawing.Point(3, 3)
        Me.DumpMetroGrid3.Name = "DumpMetroGrid3"
        Me.DumpMetroGrid3.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Crimson
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DumpMetroGrid3.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DumpMetroGrid3.RowHeadersWidth = 62
        Me.DumpMetroGrid3.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DumpMetroGrid3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DumpMetroGrid3.Size = New System.Drawing.Size(811, 337)
        Me.DumpMetroGrid3.Style = MetroFramework.MetroColorStyle.Red
        Me.DumpMetroGrid3.TabIndex = 2
        '
        'ID_3
        '
        Me.ID_3.DataPropertyName = "ID"
        Me.ID_3.HeaderText = "ID"
        Me.ID_3.Name = "ID_3"
        Me.ID_3.Visible = False
        '
        'DescPrmMetroPanel
        '
        Me.DescPrmMetroPanel.Controls.Add(Me.TableLayoutPanel4)
        Me.DescPrmMetroPanel.HorizontalScrollbarBarColor = False
        Me.DescPrmMetroPanel.HorizontalScrollbarHighlightOnWheel = False
        Me.DescPrmMetroPanel.HorizontalScrollbarSize = 0
        Me.DescPrmMetroPanel.Location = New System.Drawing.Point(4, 38)
        Me.DescPrmMetroPanel.Name = "DescPrmMetroPanel"
        Me.DescPrmMetroPanel.Size = New System.Drawing.Size(817, 373)
        Me.DescPrmMetroPanel.TabIndex = 3
        Me.DescPrmMetroPanel.Text = "Description Parameters"
        Me.DescPrmMetroPanel.VerticalScrollbarBarColor = False
        Me.DescPrmMetroPanel.VerticalScrollbarHighlightOnWheel = False
        Me.DescPrmMetroPanel.VerticalScrollbarSize = 0
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.RefreshButton4, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.DumpMetroGrid4, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 2
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 92.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(817, 373)
        Me.TableLayoutPanel4.TabIndex = 4
        '
        'RefreshButton4
        '
        Me.RefreshButton4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RefreshButton4.Location = New System.Drawing.Point(739, 347)
        Me.RefreshButton4.Name = "RefreshButton4"
        Me.RefreshButton4.Size = New System.Drawing.Size(75, 23)
        Me.RefreshButton4.Style = MetroFramework.MetroColorStyle.Red
        Me.RefreshButton4.TabIndex = 6
        Me.RefreshButton4.Text = "Refresh"
        Me.DumpToolTip.SetToolTip(Me.RefreshButton4, "Refresh Parameters State")
        Me.RefreshButton4.UseSelectable = True
        '
        'DumpMetroGrid4
        '
        Me.DumpMetroGrid4.AllowUserToResizeRows = False
        Me.DumpMetroGrid4.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DumpMetroGrid4.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DumpMetroGrid4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DumpMetroGrid4.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.DumpMetroGrid4.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.Crimson
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DumpMetroGrid4.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.DumpMetroGrid4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DumpMetroGrid4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID_4, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn5})
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(247, Byte), Integer))
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DumpMetroGrid4.DefaultCellStyle = DataGridViewCellStyle13
        Me.DumpMetroGrid4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DumpMetroGrid4.EnableHeadersVisualStyles = False
        Me.DumpMetroGrid4.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.DumpMetroGrid4.GridColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DumpMetroGrid4.Location = New System.Drawing.Point(3, 3)
        Me.DumpMetroGrid4.Name = "DumpMetroGrid4"
        Me.DumpMetroGrid4.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.Crimson
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DumpMetroGrid4.RowHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.DumpMetroGrid4.RowHeadersWidth = 62
        Me.DumpMetroGrid4.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DumpMetroGrid4.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DumpMetroGrid4.Size = New System.Drawing.Size(811, 337)
        Me.DumpMetroGrid4.TabIndex = 3
        '
        'ID_4
        '
        Me.ID_4.DataPropertyName = "ID"
        Me.ID_4.HeaderText = "ID"
        Me.ID_4.Name = "ID_4"
        Me.ID_4.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Parameter"
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Segoe UI Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn2.HeaderText = "Parameter"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DumpToolTip
        '
        Me.DumpToolTip.Style = MetroFramework.MetroColorStyle.Blue
        Me.DumpToolTip.StyleManager = Nothing
        Me.DumpToolTip.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'DataDataGridViewTextBoxColumn
        '
        Me.DataDataGridViewTextBoxColumn.DataPropertyName = "Data"
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Segoe UI Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.White
        Me.DataDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataDataGridViewTextBoxColumn.HeaderText = "Data"
        Me.DataDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.DataDataGridViewTextBoxColumn.Name = "DataDataGridViewTextBoxColumn"
        Me.DataDataGridViewTextBoxColumn.ToolTipText = "Value of Parameter"
        '
        'AddressDataGridViewTextBoxColumn
        '
        Me.AddressDataGridViewTextBoxColumn.DataPropertyName = "Address"
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Segoe UI Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.Color.White
        Me.AddressDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle17
        Me.AddressDataGridViewTextBoxColumn.HeaderText = "Address"
        Me.AddressDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.AddressDataGridViewTextBoxColumn.Name = "AddressDataGridViewTextBoxColumn"
        Me.AddressDataGridViewTextBoxColumn.ReadOnly = True
        Me.AddressDataGridViewTextBoxColumn.ToolTipText = "Modbus address register"
        '
        'DataDataGridViewTextBoxColumn1
        '
        Me.DataDataGridViewTextBoxColumn1.DataPropertyName = "Data"
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Segoe UI Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.Color.White
        Me.DataDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataDataGridViewTextBoxColumn1.HeaderText = "Data"
        Me.DataDataGridViewTextBoxColumn1.MinimumWidth = 8
        Me.DataDataGridViewTextBoxColumn1.Name = "DataDataGridViewTextBoxColumn1"
        Me.DataDataGridViewTextBoxColumn1.ToolTipText = "Value of Parameter"
        '
        'AddressDataGridViewTextBoxColumn1
        '
        Me.AddressDataGridViewTextBoxColumn1.DataPropertyName = "Address"
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Segoe UI Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.Color.White
        Me.AddressDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle19
        Me.AddressDataGridViewTextBoxColumn1.HeaderText = "Address"
        Me.AddressDataGridViewTextBoxColumn1.MinimumWidth = 8
        Me.AddressDataGridViewTextBoxColumn1.Name = "AddressDataGridViewTextBoxColumn1"
        Me.AddressDataGridViewTextBoxColumn1.ReadOnly = True
        Me.AddressDataGridViewTextBoxColumn1.ToolTipText = "Modbus address register"
        '
        'DataDataGridViewTextBoxColumn2
        '
        Me.DataDataGridViewTextBoxColumn2.DataPropertyName = "Data"
        Me.DataDataGridViewTextBoxColumn2.HeaderText = "Data"
        Me.DataDataGridViewTextBoxColumn2.Name = "DataDataGridViewTextBoxColumn2"
        '
        'ParameterDataGridViewTextBoxColumn
        '
        Me.ParameterDataGridViewTextBoxColumn.DataPropertyName = "Parameter"
        Me.ParameterDataGridViewTextBoxColumn.HeaderText = "Parameter"
        Me.ParameterDataGridViewTextBoxColumn.Name = "ParameterDataGridViewTextBoxColumn"
        '
        'AddressDataGridViewTextBoxColumn2
        '
        Me.AddressDataGridViewTextBoxColumn2.DataPropertyName = "Address"
        Me.AddressDataGridViewTextBoxColumn2.HeaderText = "Address"
        Me.AddressDataGridViewTextBoxColumn2.Name = "AddressDataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Data"
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Segoe UI Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn5.HeaderText = "Data"
        Me.DataGridViewTextBoxColumn5.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Address"
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Segoe UI Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn1.HeaderText = "Address"
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'Dump
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(831, 447)
        Me.ControlBox = False
        Me.Controls.Add(Me.DumpGroupBox)
        Me.Name = "Dump"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.DumpGroupBox.ResumeLayout(False)
        Me.DumpMetroTabPanel.ResumeLayout(False)
        Me.GenPrmMetroTabPage.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.DumpMetroGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AX1ParametersTabPage.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.DumpMetroGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MetroGrid3.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        CType(Me.DumpMetroGrid3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DescPrmMetroPanel.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        CType(Me.DumpMetroGrid4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DumpGroupBox As GroupBox
    Friend WithEvents DumpMetroTabPanel As MetroFramework.Controls.MetroTabControl
    Friend WithEvents GenPrmMetroTabPage As MetroFramework.Controls.MetroTabPage
    Friend WithEvents AX1ParametersTabPage As MetroFramework.Controls.MetroTabPage
    Friend WithEvents MetroGrid3 As MetroFramework.Controls.MetroTabPage
    Friend WithEvents DescPrmMetroPanel As MetroFramework.Controls.MetroTabPage
    Friend WithEvents DumpMetroGrid1 As MetroFramework.Controls.MetroGrid
    Friend WithEvents DumpMetroGrid2 As MetroFramework.Controls.MetroGrid
    Friend WithEvents DumpMetroGrid3 As MetroFramework.Controls.MetroGrid
    Friend WithEvents RefreshButton1 As MetroFramework.Controls.MetroButton
    Friend WithEvents RefreshButton2 As MetroFramework.Controls.MetroButton
    Friend WithEvents RefreshButton3 As MetroFramework.Controls.MetroButton
    Friend WithEvents DumpToolTip As MetroFramework.Components.MetroToolTip
    Friend WithEvents RefreshButton4 As MetroFramework.Controls.MetroButton
    Friend WithEvents DumpMetroGrid4 As MetroFramework.Controls.MetroGrid
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel4 As TableLayoutPanel
    Friend WithEvents ID_1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents ID_2 As DataGridViewTextBoxColumn
    Friend WithEvents Parameter As DataGridViewTextBoxColumn
    Friend WithEvents ID_3 As DataGridViewTextBoxColumn
    Friend WithEvents ID_4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents AddressDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents AddressDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents AddressDataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents ParameterDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataDataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
End Class
