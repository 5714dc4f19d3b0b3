<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ADTool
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
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.MetroLabel1 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel3 = New MetroFramework.Controls.MetroLabel()
        Me.GenerateButton = New MetroFramework.Controls.MetroButton()
        Me.MetroLabel2 = New MetroFramework.Controls.MetroLabel()
        Me.BytesLabel = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel4 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel5 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel6 = New MetroFramework.Controls.MetroLabel()
        Me.FlSize = New MetroFramework.Controls.MetroComboBox()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.KbToRm = New System.Windows.Forms.NumericUpDown()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.KbToRm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel3, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.GenerateButton, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.BytesLabel, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel4, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel5, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel6, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.FlSize, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.KbToRm, 1, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(20, 60)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(403, 172)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'MetroLabel1
        '
        Me.MetroLabel1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel1.AutoSize = True
        Me.MetroLabel1.Location = New System.Drawing.Point(49, 12)
        Me.MetroLabel1.Name = "MetroLabel1"
        Me.MetroLabel1.Size = New System.Drawing.Size(68, 19)
        Me.MetroLabel1.TabIndex = 0
        Me.MetroLabel1.Text = "Flash Size:"
        '
        'MetroLabel3
        '
        Me.MetroLabel3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.MetroLabel3.AutoSize = True
        Me.MetroLabel3.Location = New System.Drawing.Point(344, 12)
        Me.MetroLabel3.Name = "MetroLabel3"
        Me.MetroLabel3.Size = New System.Drawing.Size(46, 19)
        Me.MetroLabel3.TabIndex = 2
        Me.MetroLabel3.Text = "Kbytes"
        '
        'GenerateButton
        '
        Me.GenerateButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GenerateButton.Location = New System.Drawing.Point(178, 132)
        Me.GenerateButton.Name = "GenerateButton"
        Me.GenerateButton.Size = New System.Drawing.Size(105, 37)
        Me.GenerateButton.TabIndex = 4
        Me.GenerateButton.Text = "Generate"
        Me.GenerateButton.UseSelectable = True
        '
        'MetroLabel2
        '
        Me.MetroLabel2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel2.AutoSize = True
        Me.MetroLabel2.Location = New System.Drawing.Point(83, 98)
        Me.MetroLabel2.Name = "MetroLabel2"
        Me.MetroLabel2.Size = New System.Drawing.Size(34, 19)
        Me.MetroLabel2.TabIndex = 1
        Me.MetroLabel2.Text = "Info:"
        '
        'BytesLabel
        '
        Me.BytesLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BytesLabel.AutoSize = True
        Me.BytesLabel.Location = New System.Drawing.Point(223, 98)
        Me.BytesLabel.Name = "BytesLabel"
        Me.BytesLabel.Size = New System.Drawing.Size(15, 19)
        Me.BytesLabel.TabIndex = 5
        Me.BytesLabel.Text = "-"
        '
        'MetroLabel4
        '
        Me.MetroLabel4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.MetroLabel4.AutoSize = True
        Me.MetroLabel4.Location = New System.Drawing.Point(344, 98)
        Me.MetroLabel4.Name = "MetroLabel4"
        Me.MetroLabel4.Size = New System.Drawing.Size(39, 19)
        Me.MetroLabel4.TabIndex = 3
        Me.MetroLabel4.Text = "bytes"
        '
        'MetroLabel5
        '
        Me.MetroLabel5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.MetroLabel5.AutoSize = True
        Me.MetroLabel5.Location = New System.Drawing.Point(344, 55)
        Me.MetroLabel5.Name = "MetroLabel5"
        Me.MetroLabel5.Size = New System.Drawing.Size(39, 19)
        Me.MetroLabel5.TabIndex = 7
        Me.MetroLabel5.Text = "bytes"
        '
        'MetroLabel6
        '
        Me.MetroLabel6.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel6.AutoSize = True
        Me.MetroLabel6.Location = New System.Drawing.Point(13, 55)
        Me.MetroLabel6.Name = "MetroLabel6"
        Me.MetroLabel6.Size = New System.Drawing.Size(104, 19)
        Me.MetroLabel6.TabIndex = 9
        Me.MetroLabel6.Text = "Bytes to remove"
        '
        'FlSize
        '
        Me.FlSize.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FlSize.FormattingEnabled = True
        Me.FlSize.ItemHeight = 23
        Me.FlSize.Items.AddRange(New Object() {"1", "2", "4", "8", "16", "32", "64", "128", "256", "512", "1024"})
        Me.FlSize.Location = New System.Drawing.Point(157, 7)
        Me.FlSize.Name = "FlSize"
        Me.FlSize.Size = New System.Drawing.Size(146, 29)
        Me.FlSize.Style = MetroFramework.MetroColorStyle.Red
        Me.FlSize.TabIndex = 10
        Me.FlSize.UseSelectable = True
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.FileName = "OpenFileDialog"
        '
        'KbToRm
        '
        Me.KbToRm.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KbToRm.Font = New System.Drawing.Font("Segoe UI Light", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KbToRm.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.KbToRm.InterceptArrowKeys = False
        Me.KbToRm.Location = New System.Drawing.Point(157, 51)
        Me.KbToRm.Maximum = New Decimal(New Integer() {1073741824, 0, 0, 0})
        Me.KbToRm.Name = "KbToRm"
        Me.KbToRm.Size = New System.Drawing.Size(147, 26)
        Me.KbToRm.TabIndex = 11
        '
        'ADTool
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(443, 252)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ADTool"
        Me.Style = MetroFramework.MetroColorStyle.Red
        Me.Text = "Binary Generator"
        Me.TopMost = True
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.KbToRm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents MetroLabel1 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel2 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel3 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel4 As MetroFramework.Controls.MetroLabel
    Friend WithEvents GenerateButton As MetroFramework.Controls.MetroButton
    Friend WithEvents BytesLabel As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel5 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel6 As MetroFramework.Controls.MetroLabel
    Friend WithEvents OpenFileDialog As OpenFileDialog
    Friend WithEvents FlSize As MetroFramework.Controls.MetroComboBox
    Friend WithEvents KbToRm As NumericUpDown
End Class
