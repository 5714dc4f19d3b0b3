<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class COMchoice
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
        Me.SerialButton = New MetroFramework.Controls.MetroButton()
        Me.TCPButton = New MetroFramework.Controls.MetroButton()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.SerialButton, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TCPButton, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(20, 60)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(290, 133)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'SerialButton
        '
        Me.SerialButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SerialButton.BackgroundImage = My.Resources.Resources.Rs485Logo
        Me.SerialButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SerialButton.Location = New System.Drawing.Point(11, 13)
        Me.SerialButton.Name = "SerialButton"
        Me.SerialButton.Size = New System.Drawing.Size(122, 107)
        Me.SerialButton.TabIndex = 0
        Me.SerialButton.UseSelectable = True
        '
        'TCPButton
        '
        Me.TCPButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TCPButton.BackgroundImage = My.Resources.Resources.ModbusTCP
        Me.TCPButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.TCPButton.Location = New System.Drawing.Point(156, 13)
        Me.TCPButton.Name = "TCPButton"
        Me.TCPButton.Size = New System.Drawing.Size(122, 107)
        Me.TCPButton.TabIndex = 1
        Me.TCPButton.UseSelectable = True
        '
        'COMchoice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(330, 213)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.MaximizeBox = False
        Me.Name = "COMchoice"
        Me.ShowIcon = False
        Me.Style = MetroFramework.MetroColorStyle.Red
        Me.Text = "Communication Type"
        Me.TopMost = True
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents SerialButton As MetroFramework.Controls.MetroButton
    Friend WithEvents TCPButton As MetroFramework.Controls.MetroButton
End Class
