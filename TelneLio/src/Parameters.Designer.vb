<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Parameters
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Parameters))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ParametersGroupBox = New System.Windows.Forms.GroupBox()
        Me.RefreshButton = New DevExpress.XtraEditors.SimpleButton()
        Me.ParametersMetroGrid = New MetroFramework.Controls.MetroGrid()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddressDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ParameterDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScalerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SignedUnsignedDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SizeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ParametersGroupBox.SuspendLayout()
        CType(Me.ParametersMetroGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ParametersGroupBox
        '
        Me.ParametersGroupBox.Controls.Add(Me.RefreshButton)
        Me.ParametersGroupBox.Controls.Add(Me.ParametersMetroGrid)
        Me.ParametersGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ParametersGroupBox.Font = New System.Drawing.Font("Segoe UI Light", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParametersGroupBox.Location = New System.Drawing.Point(0, 0)
        Me.ParametersGroupBox.Name = "ParametersGroupBox"
        Me.ParametersGroupBox.Size = New System.Drawing.Size(784, 384)
        Me.ParametersGroupBox.TabIndex = 0
        Me.ParametersGroupBox.TabStop = False
        Me.ParametersGroupBox.Text = "Parameters"
        '
        'RefreshButton
        '
        Me.RefreshButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RefreshButton.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.RefreshButton.Appearance.Options.UseFont = True
        Me.RefreshButton.ImageOptions.Image = CType(resources.GetObject("RefreshButton.ImageOptions.Image"), System.Drawing.Image)
        Me.RefreshButton.Location = New System.Drawing.Point(688, 355)
        Me.RefreshButton.Name = "RefreshButton"
        Me.RefreshButton.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.RefreshButton.Size = New System.Drawing.Size(75, 23)
        Me.RefreshButton.TabIndex = 8
        Me.RefreshButton.Text = "Refresh"
        Me.RefreshButton.ToolTip = "Refresh Parameters"
        '
        'ParametersMetroGrid
        '
        Me.ParametersMetroGrid.AllowUserToAddRows = False
        Me.ParametersMetroGrid.AllowUserToDeleteRows = False
        Me.ParametersMetroGrid.AllowUserToResizeRows = False
        Me.ParametersMetroGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ParametersMetroGrid.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.ParametersMetroGrid.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ParametersMetroGrid.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ParametersMetroGrid.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.ParametersMetroGrid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(65, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(73, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ParametersMetroGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.ParametersMetroGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ParametersMetroGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.AddressDataGridViewTextBoxColumn, Me.ParameterDataGridViewTextBoxColumn, Me.DataDataGridViewTextBoxColumn, Me.UnitDataGridViewTextBoxColumn, Me.ScalerDataGridViewTextBoxColumn, Me.SignedUnsignedDataGridViewTextBoxColumn, Me.SizeDataGridViewTextBoxColumn})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(136, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(73, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ParametersMetroGrid.DefaultCellStyle = DataGridViewCellStyle2
        Me.ParametersMetroGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ParametersMetroGrid.EnableHeadersVisualStyles = False
        Me.ParametersMetroGrid.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.ParametersMetroGrid.GridColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ParametersMetroGrid.Location = New System.Drawing.Point(3, 30)
        Me.ParametersMetroGrid.Name = "ParametersMetroGrid"
        Me.ParametersMetroGrid.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(65, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(73, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ParametersMetroGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.ParametersMetroGrid.RowHeadersWidth = 62
        Me.ParametersMetroGrid.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.ParametersMetroGrid.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ParametersMetroGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ParametersMetroGrid.Size = New System.Drawing.Size(778, 351)
        Me.ParametersMetroGrid.Style = MetroFramework.MetroColorStyle.Red
        Me.ParametersMetroGrid.TabIndex = 7
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        Me.ID.HeaderText = "ID"
        Me.ID.MinimumWidth = 8
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        Me.ID.Visible = False
        '
        'AddressDataGridViewTextBoxColumn
        '
        Me.AddressDataGridViewTextBoxColumn.DataPropertyName = "Address"
        Me.AddressDataGridViewTextBoxColumn.HeaderText = "Address"
        Me.AddressDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.AddressDataGridViewTextBoxColumn.Name = "AddressDataGridViewTextBoxColumn"
        Me.AddressDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ParameterDataGridViewTextBoxColumn
        '
        Me.ParameterDataGridViewTextBoxColumn.DataPropertyName = "Parameter"
        Me.ParameterDataGridViewTextBoxColumn.HeaderText = "Parameter"
        Me.ParameterDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.ParameterDataGridViewTextBoxColumn.Name = "ParameterDataGridViewTextBoxColumn"
        Me.ParameterDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DataDataGridViewTextBoxColumn
        '
        Me.DataDataGridViewTextBoxColumn.DataPropertyName = "Data"
        Me.DataDataGridViewTextBoxColumn.HeaderText = "Data"
        Me.DataDataGridViewTextBoxColumn.MaxInputLength = 2147483647
        Me.DataDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.DataDataGridViewTextBoxColumn.Name = "DataDataGridViewTextBoxColumn"
        Me.DataDataGridViewTextBoxColumn.ToolTipText = "Write comma as ""."" not "","""
        '
        'UnitDataGridViewTextBoxColumn
        '
        Me.UnitDataGridViewTextBoxColumn.DataPropertyName = "Unit"
        Me.UnitDataGridViewTextBoxColumn.HeaderText = "Unit"
        Me.UnitDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.UnitDataGridViewTextBoxColumn.Name = "UnitDataGridViewTextBoxColumn"
        Me.UnitDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ScalerDataGridViewTextBoxColumn
        '
        Me.ScalerDataGridViewTextBoxColumn.DataPropertyName = "Scaler"
        Me.ScalerDataGridViewTextBoxColumn.HeaderText = "Scaler"
        Me.ScalerDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.ScalerDataGridViewTextBoxColumn.Name = "ScalerDataGridViewTextBoxColumn"
        Me.ScalerDataGridViewTextBoxColumn.ReadOnly = True
        Me.ScalerDataGridViewTextBoxColumn.Visible = False
        '
        'SignedUnsignedDataGridViewTextBoxColumn
        '
        Me.SignedUnsignedDataGridViewTextBoxColumn.DataPropertyName = "Signed/Unsigned"
        Me.SignedUnsignedDataGridViewTextBoxColumn.HeaderText = "Signed/Unsigned"
        Me.SignedUnsignedDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.SignedUnsignedDataGridViewTextBoxColumn.Name = "SignedUnsignedDataGridViewTextBoxColumn"
        Me.SignedUnsignedDataGridViewTextBoxColumn.ReadOnly = True
        Me.SignedUnsignedDataGridViewTextBoxColumn.Visible = False
        '
        'SizeDataGridViewTextBoxColumn
        '
        Me.SizeDataGridViewTextBoxColumn.DataPropertyName = "Size"
        Me.SizeDataGridViewTextBoxColumn.HeaderText = "Size"
        Me.SizeDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.SizeDataGridViewTextBoxColumn.Name = "SizeDataGridViewTextBoxColumn"
        Me.SizeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Parameters
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 384)
        Me.ControlBox = False
        Me.Controls.Add(Me.ParametersGroupBox)
        Me.Name = "Parameters"
        Me.ParametersGroupBox.ResumeLayout(False)
        CType(Me.ParametersMetroGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ParametersGroupBox As GroupBox
    Friend WithEvents ParametersMetroGrid As MetroFramework.Controls.MetroGrid
    Friend WithEvents RefreshButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ID As DataGridViewTextBoxColumn
    Friend WithEvents AddressDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ParameterDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents UnitDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ScalerDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents SignedUnsignedDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents SizeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
End Class
