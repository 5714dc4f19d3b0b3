<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OfflinePRMReader
    Inherits MetroFramework.Forms.MetroForm

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OfflinePRMReader))
        Me.PRMMetroGrid = New MetroFramework.Controls.MetroGrid()
        Me.RegColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OpenPRMFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.ExportButton = New DevExpress.XtraEditors.SimpleButton()
        Me.SavePRMFileDialog = New System.Windows.Forms.SaveFileDialog()
        CType(Me.PRMMetroGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PRMMetroGrid
        '
        Me.PRMMetroGrid.AllowUserToAddRows = False
        Me.PRMMetroGrid.AllowUserToDeleteRows = False
        Me.PRMMetroGrid.AllowUserToOrderColumns = True
        Me.PRMMetroGrid.AllowUserToResizeRows = False
        Me.PRMMetroGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.PRMMetroGrid.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.PRMMetroGrid.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PRMMetroGrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PRMMetroGrid.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.PRMMetroGrid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(65, Byte), Integer))
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(73, Byte), Integer))
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PRMMetroGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.PRMMetroGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PRMMetroGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RegColumn, Me.ValColumn, Me.DescColumn})
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Segoe UI Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(73, Byte), Integer))
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PRMMetroGrid.DefaultCellStyle = DataGridViewCellStyle10
        Me.PRMMetroGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PRMMetroGrid.EnableHeadersVisualStyles = False
        Me.PRMMetroGrid.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.PRMMetroGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PRMMetroGrid.Location = New System.Drawing.Point(23, 78)
        Me.PRMMetroGrid.Name = "PRMMetroGrid"
        Me.PRMMetroGrid.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(65, Byte), Integer))
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(73, Byte), Integer))
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PRMMetroGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.PRMMetroGrid.RowHeadersWidth = 62
        Me.PRMMetroGrid.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.PRMMetroGrid.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.PRMMetroGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PRMMetroGrid.Size = New System.Drawing.Size(785, 362)
        Me.PRMMetroGrid.Style = MetroFramework.MetroColorStyle.Red
        Me.PRMMetroGrid.TabIndex = 7
        '
        'RegColumn
        '
        Me.RegColumn.DataPropertyName = "ID"
        Me.RegColumn.FillWeight = 70.0!
        Me.RegColumn.HeaderText = "Register Address"
        Me.RegColumn.Name = "RegColumn"
        Me.RegColumn.ReadOnly = True
        '
        'ValColumn
        '
        Me.ValColumn.DataPropertyName = "Address"
        Me.ValColumn.FillWeight = 70.0!
        Me.ValColumn.HeaderText = "Value"
        Me.ValColumn.MinimumWidth = 8
        Me.ValColumn.Name = "ValColumn"
        '
        'DescColumn
        '
        Me.DescColumn.DataPropertyName = "Parameter"
        Me.DescColumn.HeaderText = "Description"
        Me.DescColumn.MinimumWidth = 8
        Me.DescColumn.Name = "DescColumn"
        Me.DescColumn.ReadOnly = True
        '
        'ExportButton
        '
        Me.ExportButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExportButton.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.ExportButton.Appearance.Options.UseFont = True
        Me.ExportButton.ImageOptions.Image = CType(resources.GetObject("ExportButton.ImageOptions.Image"), System.Drawing.Image)
        Me.ExportButton.Location = New System.Drawing.Point(730, 29)
        Me.ExportButton.Name = "ExportButton"
        Me.ExportButton.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.ExportButton.Size = New System.Drawing.Size(75, 23)
        Me.ExportButton.TabIndex = 9
        Me.ExportButton.Text = "Export"
        Me.ExportButton.ToolTip = "Refresh Parameters"
        '
        'OfflinePRMReader
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(831, 466)
        Me.Controls.Add(Me.ExportButton)
        Me.Controls.Add(Me.PRMMetroGrid)
        Me.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "OfflinePRMReader"
        Me.Padding = New System.Windows.Forms.Padding(23, 78, 23, 26)
        Me.Style = MetroFramework.MetroColorStyle.Red
        Me.Text = "Parameter file Reader"
        CType(Me.PRMMetroGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PRMMetroGrid As MetroFramework.Controls.MetroGrid
    Friend WithEvents OpenPRMFileDialog As OpenFileDialog
    Friend WithEvents RegColumn As DataGridViewTextBoxColumn
    Friend WithEvents ValColumn As DataGridViewTextBoxColumn
    Friend WithEvents DescColumn As DataGridViewTextBoxColumn
    Friend WithEvents ExportButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SavePRMFileDialog As SaveFileDialog
End Class
