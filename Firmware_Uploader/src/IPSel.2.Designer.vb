<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class IPSel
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.MetroLabel6 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel1 = New MetroFramework.Controls.MetroLabel()
        Me.Start_IP = New System.Windows.Forms.TextBox()
        Me.Last_IP = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Last_IP, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Start_IP, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel6, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel1, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(20, 60)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(352, 112)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'MetroLabel6
        '
        Me.MetroLabel6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel6.AutoSize = True
        Me.MetroLabel6.Location = New System.Drawing.Point(35, 18)
        Me.MetroLabel6.Name = "MetroLabel6"
        Me.MetroLabel6.Size = New System.Drawing.Size(106, 19)
        Me.MetroLabel6.TabIndex = 9
        Me.MetroLabel6.Text = "Start Address IP:"
        '
        'MetroLabel1
        '
        Me.MetroLabel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroLabel1.AutoSize = True
        Me.MetroLabel1.Location = New System.Drawing.Point(38, 74)
        Me.MetroLabel1.Name = "MetroLabel1"
        Me.MetroLabel1.Size = New System.Drawing.Size(100, 19)
        Me.MetroLabel1.TabIndex = 10
        Me.MetroLabel1.Text = "Last Address IP:"
        '
        'Start_IP
        '
        Me.Start_IP.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Start_IP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Start_IP.Font = New System.Drawing.Font("Segoe UI Semilight", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Start_IP.Location = New System.Drawing.Point(214, 18)
        Me.Start_IP.Name = "Start_IP"
        Me.Start_IP.Size = New System.Drawing.Size(100, 19)
        Me.Start_IP.TabIndex = 13
        Me.Start_IP.Text = "192.168.000.002"
        '
        'Last_IP
        '
        Me.Last_IP.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Last_IP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Last_IP.Font = New System.Drawing.Font("Segoe UI Semilight", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Last_IP.Location = New System.Drawing.Point(214, 74)
        Me.Last_IP.Name = "Last_IP"
        Me.Last_IP.Size = New System.Drawing.Size(100, 19)
        Me.Last_IP.TabIndex = 14
        Me.Last_IP.Text = "192.168.000.003"
        '
        'IPSel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(392, 192)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "IPSel"
        Me.ShowIcon = False
        Me.Style = MetroFramework.MetroColorStyle.Red
        Me.Text = "IP Selection"
        Me.TopMost = True
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
