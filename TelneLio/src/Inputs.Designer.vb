<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Inputs
    Inherits System.Windows.Forms.Form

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
        Me.InputsGroupBox = New System.Windows.Forms.GroupBox()
        Me.InputsMetroGrid = New MetroFramework.Controls.MetroGrid()
        Me.IDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddressColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ParameterColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataValueColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScalerColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SignedUnsignedColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SizeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InputsGroupBox.SuspendLayout()
        CType(Me.InputsMetroGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'InputsGroupBox
        '
        Me.InputsGroupBox.Controls.Add(Me.InputsMetroGrid)
        Me.InputsGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InputsGroupBox.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.InputsGroupBox.Location = New System.Drawing.Point(0, 0)
        Me.InputsGroupBox.Name = "InputsGroupBox"
        Me.InputsGroupBox.Size = New System.Drawing.Size(800, 450)
        Me.InputsGroupBox.TabIndex = 0
        Me.InputsGroupBox.TabStop = False
        Me.InputsGroupBox.Text = "Inputs"
        '
        'InputsMetroGrid
        '
        Me.InputsMetroGrid.AllowUserToAddRows = False
        Me.InputsMetroGrid.AllowUserToDeleteRows = False
        Me.InputsMetroGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.InputsMetroGrid.BackgroundColor = System.Drawing.Color.White
        Me.InputsMetroGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDColumn, Me.AddressColumn, Me.ParameterColumn, Me.DataValueColumn, Me.UnitColumn, Me.ScalerColumn, Me.SignedUnsignedColumn, Me.SizeColumn})
        Me.InputsMetroGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InputsMetroGrid.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.InputsMetroGrid.Name = "InputsMetroGrid"
        Me.InputsMetroGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.InputsMetroGrid.Style = MetroFramework.MetroColorStyle.Red
        Me.InputsMetroGrid.TabIndex = 0
        '
        'Columns: ID, Address, Parameter, Data, Unit, Scaler, Signed/Unsigned, Size (the order Estrai_Tab returns); only Data is edited.
        '
        Me.IDColumn.HeaderText = "ID"
        Me.IDColumn.Name = "IDColumn"
        Me.IDColumn.Visible = False
        Me.AddressColumn.HeaderText = "Address"
        Me.AddressColumn.Name = "AddressColumn"
        Me.AddressColumn.ReadOnly = True
        Me.ParameterColumn.HeaderText = "Parameter"
        Me.ParameterColumn.Name = "ParameterColumn"
        Me.ParameterColumn.ReadOnly = True
        Me.DataValueColumn.HeaderText = "Data"
        Me.DataValueColumn.Name = "DataValueColumn"
        Me.UnitColumn.HeaderText = "Unit"
        Me.UnitColumn.Name = "UnitColumn"
        Me.UnitColumn.ReadOnly = True
        Me.ScalerColumn.HeaderText = "Scaler"
        Me.ScalerColumn.Name = "ScalerColumn"
        Me.ScalerColumn.Visible = False
        Me.SignedUnsignedColumn.HeaderText = "Signed/Unsigned"
        Me.SignedUnsignedColumn.Name = "SignedUnsignedColumn"
        Me.SignedUnsignedColumn.Visible = False
        Me.SizeColumn.HeaderText = "Size"
        Me.SizeColumn.Name = "SizeColumn"
        Me.SizeColumn.Visible = False
        '
        'Inputs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.InputsGroupBox)
        Me.Name = "Inputs"
        Me.Text = "Inputs"
        Me.InputsGroupBox.ResumeLayout(False)
        CType(Me.InputsMetroGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents InputsGroupBox As GroupBox
    Friend WithEvents InputsMetroGrid As MetroFramework.Controls.MetroGrid
    Friend WithEvents IDColumn As DataGridViewTextBoxColumn
    Friend WithEvents AddressColumn As DataGridViewTextBoxColumn
    Friend WithEvents ParameterColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataValueColumn As DataGridViewTextBoxColumn
    Friend WithEvents UnitColumn As DataGridViewTextBoxColumn
    Friend WithEvents ScalerColumn As DataGridViewTextBoxColumn
    Friend WithEvents SignedUnsignedColumn As DataGridViewTextBoxColumn
    Friend WithEvents SizeColumn As DataGridViewTextBoxColumn
End Class
