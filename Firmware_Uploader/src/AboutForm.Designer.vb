<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AboutForm
    Inherits MetroFramework.Forms.MetroForm

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.NameAppLabel = New MetroFramework.Controls.MetroLabel()
        Me.VersionLabel = New MetroFramework.Controls.MetroLabel()
        Me.IXVOTRALabel = New MetroFramework.Controls.MetroLabel()
        Me.MetroPanel2 = New MetroFramework.Controls.MetroPanel()
        Me.MetroLabel2 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel1 = New MetroFramework.Controls.MetroLabel()
        Me.AutorsLabel = New MetroFramework.Controls.MetroLabel()
        Me.CopyrightLabel = New MetroFramework.Controls.MetroLabel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.MetroLabel3 = New MetroFramework.Controls.MetroLabel()
        Me.Icons8Link = New MetroFramework.Controls.MetroLink()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.MetroPanel2.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.NameAppLabel, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.VersionLabel, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.IXVOTRALabel, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroPanel2, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.CopyrightLabel, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 4)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(20, 60)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 6
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.7451!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.7451!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.7451!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.7451!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.7451!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 27.45098!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(477, 300)
        Me.TableLayoutPanel1.TabIndex = 17
        '
        'NameAppLabel
        '
        Me.NameAppLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.NameAppLabel.AutoSize = True
        Me.NameAppLabel.Location = New System.Drawing.Point(3, 11)
        Me.NameAppLabel.Name = "NameAppLabel"
        Me.NameAppLabel.Size = New System.Drawing.Size(61, 19)
        Me.NameAppLabel.TabIndex = 11
        Me.NameAppLabel.Text = "FW Suite"
        '
        'VersionLabel
        '
        Me.VersionLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.VersionLabel.AutoSize = True
        Me.VersionLabel.Location = New System.Drawing.Point(3, 52)
        Me.VersionLabel.Name = "VersionLabel"
        Me.VersionLabel.Size = New System.Drawing.Size(70, 19)
        Me.VersionLabel.TabIndex = 12
        Me.VersionLabel.Text = "Version 1.0"
        '
        'IXVOTRALabel
        '
        Me.IXVOTRALabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.IXVOTRALabel.AutoSize = True
        Me.IXVOTRALabel.Location = New System.Drawing.Point(3, 93)
        Me.IXVOTRALabel.Name = "IXVOTRALabel"
        Me.IXVOTRALabel.Size = New System.Drawing.Size(38, 19)
        Me.IXVOTRALabel.TabIndex = 14
        Me.IXVOTRALabel.Text = "IXVOTRA"
        '
        'MetroPanel2
        '
        Me.MetroPanel2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MetroPanel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MetroPanel2.Controls.Add(Me.MetroLabel2)
        Me.MetroPanel2.Controls.Add(Me.MetroLabel1)
        Me.MetroPanel2.Controls.Add(Me.AutorsLabel)
        Me.MetroPanel2.HorizontalScrollbarBarColor = True
        Me.MetroPanel2.HorizontalScrollbarHighlightOnWheel = False
        Me.MetroPanel2.HorizontalScrollbarSize = 10
        Me.MetroPanel2.Location = New System.Drawing.Point(23, 212)
        Me.MetroPanel2.Name = "MetroPanel2"
        Me.MetroPanel2.Size = New System.Drawing.Size(430, 81)
        Me.MetroPanel2.TabIndex = 15
        Me.MetroPanel2.VerticalScrollbarBarColor = True
        Me.MetroPanel2.VerticalScrollbarHighlightOnWheel = False
        Me.MetroPanel2.VerticalScrollbarSize = 10
        '
        'MetroLabel2
        '
        Me.MetroLabel2.AutoSize = True
        Me.MetroLabel2.Location = New System.Drawing.Point(12, 58)
        Me.MetroLabel2.Name = "MetroLabel2"
        Me.MetroLabel2.Size = New System.Drawing.Size(240, 19)
        Me.MetroLabel2.TabIndex = 4
        Me.MetroLabel2.Text = "Firmware Development: Jane Doe"
        '
        'MetroLabel1
        '
        Me.MetroLabel1.AutoSize = True
        Me.MetroLabel1.Location = New System.Drawing.Point(12, 39)
        Me.MetroLabel1.Name = "MetroLabel1"
        Me.MetroLabel1.Size = New System.Drawing.Size(206, 19)
        Me.MetroLabel1.TabIndex = 3
        Me.MetroLabel1.Text = "Project Leader: John Smith"
        '
        'AutorsLabel
        '
        Me.AutorsLabel.AutoSize = True
        Me.AutorsLabel.Location = New System.Drawing.Point(12, 9)
        Me.AutorsLabel.Name = "AutorsLabel"
        Me.AutorsLabel.Size = New System.Drawing.Size(50, 19)
        Me.AutorsLabel.TabIndex = 2
        Me.AutorsLabel.Text = "Autors:"
        '
        'CopyrightLabel
        '
        Me.CopyrightLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CopyrightLabel.AutoSize = True
        Me.CopyrightLabel.Location = New System.Drawing.Point(3, 134)
        Me.CopyrightLabel.Name = "CopyrightLabel"
        Me.CopyrightLabel.Size = New System.Drawing.Size(67, 19)
        Me.CopyrightLabel.TabIndex = 13
        Me.CopyrightLabel.Text = "Copyright"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 32.84083!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 67.15916!))
        Me.TableLayoutPanel2.Controls.Add(Me.MetroLabel3, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Icons8Link, 1, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 167)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(471, 35)
        Me.TableLayoutPanel2.TabIndex = 16
        '
        'MetroLabel3
        '
        Me.MetroLabel3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.MetroLabel3.AutoSize = True
        Me.MetroLabel3.Location = New System.Drawing.Point(3, 8)
        Me.MetroLabel3.Name = "MetroLabel3"
        Me.MetroLabel3.Size = New System.Drawing.Size(121, 19)
        Me.MetroLabel3.TabIndex = 14
        Me.MetroLabel3.Text = "Icon Link reference:"
        '
        'Icons8Link
        '
        Me.Icons8Link.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Icons8Link.FontSize = MetroFramework.MetroLinkSize.Medium
        Me.Icons8Link.Location = New System.Drawing.Point(157, 6)
        Me.Icons8Link.Name = "Icons8Link"
        Me.Icons8Link.Size = New System.Drawing.Size(311, 23)
        Me.Icons8Link.TabIndex = 15
        Me.Icons8Link.Text = "https://icons8.it"
        Me.Icons8Link.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Icons8Link.UseSelectable = True
        '
        'AboutForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(517, 380)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AboutForm"
        Me.Style = MetroFramework.MetroColorStyle.Red
        Me.Text = "About"
        Me.TopMost = True
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.MetroPanel2.ResumeLayout(False)
        Me.MetroPanel2.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents NameAppLabel As MetroFramework.Controls.MetroLabel
    Friend WithEvents VersionLabel As MetroFramework.Controls.MetroLabel
    Friend WithEvents IXVOTRALabel As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroPanel2 As MetroFramework.Controls.MetroPanel
    Friend WithEvents MetroLabel2 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel1 As MetroFramework.Controls.MetroLabel
    Friend WithEvents AutorsLabel As MetroFramework.Controls.MetroLabel
    Friend WithEvents CopyrightLabel As MetroFramework.Controls.MetroLabel
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents MetroLabel3 As MetroFramework.Controls.MetroLabel
    Friend WithEvents Icons8Link As MetroFramework.Controls.MetroLink
End Class
