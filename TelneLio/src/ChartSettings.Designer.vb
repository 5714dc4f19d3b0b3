<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ChartSettings
    Inherits MetroFramework.Forms.MetroForm

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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
        Me.MetroPanel1 = New MetroFramework.Controls.MetroPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PrimaryAxisSeriesComboBox = New MetroFramework.Controls.MetroComboBox()
        Me.TimePeriod = New System.Windows.Forms.NumericUpDown()
        Me.SamplingTime_Chart = New System.Windows.Forms.NumericUpDown()
        Me.EnableXCursor = New MetroFramework.Controls.MetroCheckBox()
        Me.EnableYCursor = New MetroFramework.Controls.MetroCheckBox()
        Me.EnCPointsCheckBox = New MetroFramework.Controls.MetroCheckBox()
        Me.MetroLabel5 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel6 = New MetroFramework.Controls.MetroLabel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.RTC_CloseButton = New MetroFramework.Controls.MetroButton()
        Me.ChartSettingToolTip = New MetroFramework.Components.MetroToolTip()
        Me.MetroPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.TimePeriod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SamplingTime_Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MetroPanel1
        '
        Me.MetroPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MetroPanel1.Controls.Add(Me.TableLayoutPanel2)
        Me.MetroPanel1.HorizontalScrollbarBarColor = True
        Me.MetroPanel1.HorizontalScrollbarHighlightOnWheel = False
        Me.MetroPanel1.HorizontalScrollbarSize = 10
        Me.MetroPanel1.Location = New System.Drawing.Point(20, 63)
        Me.MetroPanel1.Name = "MetroPanel1"
        Me.MetroPanel1.Size = New System.Drawing.Size(511, 171)
        Me.MetroPanel1.TabIndex = 0
        Me.MetroPanel1.VerticalScrollbarBarColor = True
        Me.MetroPanel1.VerticalScrollbarHighlightOnWheel = False
        Me.MetroPanel1.VerticalScrollbarSize = 10
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label4, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label3, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.PrimaryAxisSeriesComboBox, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TimePeriod, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.SamplingTime_Chart, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.EnableXCursor, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.EnableYCursor, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.EnCPointsCheckBox, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.MetroLabel5, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.MetroLabel6, 2, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 5
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(511, 171)
        Me.TableLayoutPanel2.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.Label4.Location = New System.Drawing.Point(3, 108)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(198, 21)
        Me.Label4.TabIndex = 146
        Me.Label4.Text = "Show Chart Point:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.Label2.Location = New System.Drawing.Point(3, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(198, 21)
        Me.Label2.TabIndex = 144
        Me.Label2.Text = "Time Period Displayed (X AX):"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.Label3.Location = New System.Drawing.Point(3, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(198, 21)
        Me.Label3.TabIndex = 145
        Me.Label3.Text = "Charts Main Timer:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Light", 11.0!)
        Me.Label1.Location = New System.Drawing.Point(3, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(198, 21)
        Me.Label1.TabIndex = 143
        Me.Label1.Text = "Primary Y Axis Series:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PrimaryAxisSeriesComboBox
        '
        Me.PrimaryAxisSeriesComboBox.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.PrimaryAxisSeriesComboBox.Enabled = False
        Me.PrimaryAxisSeriesComboBox.FormattingEnabled = True
        Me.PrimaryAxisSeriesComboBox.ItemHeight = 23
        Me.PrimaryAxisSeriesComboBox.Items.AddRange(New Object() {"Speed", "Current", "Position"})
        Me.PrimaryAxisSeriesComboBox.Location = New System.Drawing.Point(258, 3)
        Me.PrimaryAxisSeriesComboBox.Name = "PrimaryAxisSeriesComboBox"
        Me.PrimaryAxisSeriesComboBox.Size = New System.Drawing.Size(121, 29)
        Me.PrimaryAxisSeriesComboBox.Style = MetroFramework.MetroColorStyle.Red
        Me.PrimaryAxisSeriesComboBox.TabIndex = 6
        Me.PrimaryAxisSeriesComboBox.UseSelectable = True
        '
        'TimePeriod
        '
        Me.TimePeriod.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TimePeriod.Font = New System.Drawing.Font("Segoe UI Light", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimePeriod.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TimePeriod.Location = New System.Drawing.Point(259, 38)
        Me.TimePeriod.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.TimePeriod.Name = "TimePeriod"
        Me.TimePeriod.Size = New System.Drawing.Size(120, 25)
        Me.TimePeriod.TabIndex = 8
        Me.ChartSettingToolTip.SetToolTip(Me.TimePeriod, "Visualized period in Seconds")
        Me.TimePeriod.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'SamplingTime_Chart
        '
        Me.SamplingTime_Chart.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.SamplingTime_Chart.Font = New System.Drawing.Font("Segoe UI Light", 9.75!)
        Me.SamplingTime_Chart.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SamplingTime_Chart.Location = New System.Drawing.Point(259, 72)
        Me.SamplingTime_Chart.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.SamplingTime_Chart.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.SamplingTime_Chart.Name = "SamplingTime_Chart"
        Me.SamplingTime_Chart.Size = New System.Drawing.Size(120, 25)
        Me.SamplingTime_Chart.TabIndex = 11
        Me.ChartSettingToolTip.SetToolTip(Me.SamplingTime_Chart, "Data sampling time in ms")
        Me.SamplingTime_Chart.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'EnableXCursor
        '
        Me.EnableXCursor.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.EnableXCursor.AutoSize = True
        Me.EnableXCursor.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EnableXCursor.Enabled = False
        Me.EnableXCursor.FontSize = MetroFramework.MetroCheckBoxSize.Medium
        Me.EnableXCursor.FontWeight = MetroFramework.MetroCheckBoxWeight.Light
        Me.EnableXCursor.Location = New System.Drawing.Point(82, 144)
        Me.EnableXCursor.Name = "EnableXCursor"
        Me.EnableXCursor.Size = New System.Drawing.Size(119, 19)
        Me.EnableXCursor.Style = MetroFramework.MetroColorStyle.Red
        Me.EnableXCursor.TabIndex = 1
        Me.EnableXCursor.Text = "Enable X Cursor"
        Me.ChartSettingToolTip.SetToolTip(Me.EnableXCursor, "Enable cursor on X Axis")
        Me.EnableXCursor.UseSelectable = True
        '
        'EnableYCursor
        '
        Me.EnableYCursor.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.EnableYCursor.AutoSize = True
        Me.EnableYCursor.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EnableYCursor.Enabled = False
        Me.EnableYCursor.FontSize = MetroFramework.MetroCheckBoxSize.Medium
        Me.EnableYCursor.FontWeight = MetroFramework.MetroCheckBoxWeight.Light
        Me.EnableYCursor.Location = New System.Drawing.Point(260, 144)
        Me.EnableYCursor.Name = "EnableYCursor"
        Me.EnableYCursor.Size = New System.Drawing.Size(119, 19)
        Me.EnableYCursor.Style = MetroFramework.MetroColorStyle.Red
        Me.EnableYCursor.TabIndex = 9
        Me.EnableYCursor.Text = "Enable Y Cursor"
        Me.ChartSettingToolTip.SetToolTip(Me.EnableYCursor, "Enable cursor on Y Axis")
        Me.EnableYCursor.UseSelectable = True
        '
        'EnCPointsCheckBox
        '
        Me.EnCPointsCheckBox.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.EnCPointsCheckBox.AutoSize = True
        Me.EnCPointsCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.EnCPointsCheckBox.FontSize = MetroFramework.MetroCheckBoxSize.Medium
        Me.EnCPointsCheckBox.FontWeight = MetroFramework.MetroCheckBoxWeight.Light
        Me.EnCPointsCheckBox.Location = New System.Drawing.Point(315, 109)
        Me.EnCPointsCheckBox.Name = "EnCPointsCheckBox"
        Me.EnCPointsCheckBox.Size = New System.Drawing.Size(64, 19)
        Me.EnCPointsCheckBox.Style = MetroFramework.MetroColorStyle.Red
        Me.EnCPointsCheckBox.TabIndex = 13
        Me.EnCPointsCheckBox.Text = "Enable"
        Me.EnCPointsCheckBox.UseSelectable = True
        '
        'MetroLabel5
        '
        Me.MetroLabel5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.MetroLabel5.AutoSize = True
        Me.MetroLabel5.Location = New System.Drawing.Point(385, 75)
        Me.MetroLabel5.Name = "MetroLabel5"
        Me.MetroLabel5.Size = New System.Drawing.Size(26, 19)
        Me.MetroLabel5.TabIndex = 14
        Me.MetroLabel5.Text = "ms"
        '
        'MetroLabel6
        '
        Me.MetroLabel6.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.MetroLabel6.AutoSize = True
        Me.MetroLabel6.Location = New System.Drawing.Point(385, 41)
        Me.MetroLabel6.Name = "MetroLabel6"
        Me.MetroLabel6.Size = New System.Drawing.Size(14, 19)
        Me.MetroLabel6.TabIndex = 15
        Me.MetroLabel6.Text = "s"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(20, 240)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(511, 44)
        Me.Panel1.TabIndex = 1
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.RTC_CloseButton, 4, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(511, 44)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'RTC_CloseButton
        '
        Me.RTC_CloseButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RTC_CloseButton.FontSize = MetroFramework.MetroButtonSize.Medium
        Me.RTC_CloseButton.FontWeight = MetroFramework.MetroButtonWeight.Light
        Me.RTC_CloseButton.Location = New System.Drawing.Point(422, 10)
        Me.RTC_CloseButton.Name = "RTC_CloseButton"
        Me.RTC_CloseButton.Size = New System.Drawing.Size(75, 23)
        Me.RTC_CloseButton.Style = MetroFramework.MetroColorStyle.Red
        Me.RTC_CloseButton.TabIndex = 1
        Me.RTC_CloseButton.Text = "Close"
        Me.RTC_CloseButton.UseSelectable = True
        '
        'ChartSettingToolTip
        '
        Me.ChartSettingToolTip.Style = MetroFramework.MetroColorStyle.Blue
        Me.ChartSettingToolTip.StyleManager = Nothing
        Me.ChartSettingToolTip.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'ChartSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(551, 304)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MetroPanel1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ChartSettings"
        Me.Style = MetroFramework.MetroColorStyle.Red
        Me.Text = "Settings"
        Me.MetroPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.TimePeriod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SamplingTime_Chart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents MetroPanel1 As MetroFramework.Controls.MetroPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RTC_CloseButton As MetroFramework.Controls.MetroButton
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents EnableXCursor As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents TimePeriod As NumericUpDown
    Friend WithEvents PrimaryAxisSeriesComboBox As MetroFramework.Controls.MetroComboBox
    Friend WithEvents EnableYCursor As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents ChartSettingToolTip As MetroFramework.Components.MetroToolTip
    Friend WithEvents SamplingTime_Chart As NumericUpDown
    Friend WithEvents EnCPointsCheckBox As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents MetroLabel5 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel6 As MetroFramework.Controls.MetroLabel
    Friend WithEvents Label4 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label1 As Label
End Class
