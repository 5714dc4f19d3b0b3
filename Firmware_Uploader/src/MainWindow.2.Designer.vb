<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MainWindow
    Inherits MetroFramework.Forms.MetroForm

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainWindow))
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.GenerateButton = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.IndEthButton = New MetroFramework.Controls.MetroButton()
        Me.SerialButton = New MetroFramework.Controls.MetroButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.GenerateButton, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel1, 0, 1)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'GenerateButton
        '
        resources.ApplyResources(Me.GenerateButton, "GenerateButton")
        Me.GenerateButton.FlatAppearance.BorderSize = 0
        Me.GenerateButton.ForeColor = System.Drawing.Color.Firebrick
        Me.GenerateButton.Name = "GenerateButton"
        Me.GenerateButton.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.IndEthButton, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.SerialButton, 0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'IndEthButton
        '
        resources.ApplyResources(Me.IndEthButton, "IndEthButton")
        Me.IndEthButton.BackgroundImage = My.Resources.Resources.Suite
        Me.IndEthButton.Name = "IndEthButton"
        Me.IndEthButton.UseSelectable = True
        '
        'SerialButton
        '
        resources.ApplyResources(Me.SerialButton, "SerialButton")
        Me.SerialButton.BackgroundImage = My.Resources.Resources.Rs485Logo
        Me.SerialButton.Name = "SerialButton"
        Me.SerialButton.UseSelectable = True
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Image = My.Resources.Resources.esterno_Ritaglio
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'MainWindow
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "MainWindow"
        Me.Resizable = False
        Me.Style = MetroFramework.MetroColorStyle.Red
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
