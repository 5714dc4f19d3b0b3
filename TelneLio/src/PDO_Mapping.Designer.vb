<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PDO_Mapping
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
        Me.components = New System.ComponentModel.Container()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.M_PDOSize = New DevExpress.XtraEditors.TextEdit()
        Me.M_PDOSubIndex = New DevExpress.XtraEditors.TextEdit()
        Me.MetroLabel1 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel2 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel3 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel4 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel5 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel6 = New MetroFramework.Controls.MetroLabel()
        Me.M_PDOIndex = New DevExpress.XtraEditors.TextEdit()
        Me.M_PDOLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.M_PDOOk_Button = New MetroFramework.Controls.MetroButton()
        Me.M_PDOCancelButton = New MetroFramework.Controls.MetroButton()
        Me.BehaviorManager1 = New DevExpress.Utils.Behaviors.BehaviorManager(Me.components)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.M_PDOSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M_PDOSubIndex.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M_PDOIndex.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.M_PDOLayoutPanel1.SuspendLayout()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(20, 60)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.TableLayoutPanel1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.M_PDOLayoutPanel1)
        Me.SplitContainer1.Size = New System.Drawing.Size(441, 215)
        Me.SplitContainer1.SplitterDistance = 169
        Me.SplitContainer1.TabIndex = 0
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 39.32758!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.05406!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 45.61836!))
        Me.TableLayoutPanel1.Controls.Add(Me.M_PDOSize, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.M_PDOSubIndex, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel3, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel4, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel5, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel6, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.M_PDOIndex, 2, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(441, 169)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'M_PDOSize
        '
        Me.M_PDOSize.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.M_PDOSize.EditValue = "0"
        Me.M_PDOSize.Location = New System.Drawing.Point(242, 127)
        Me.M_PDOSize.Name = "M_PDOSize"
        Me.M_PDOSize.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 11.25!)
        Me.M_PDOSize.Properties.Appearance.Options.UseFont = True
        Me.M_PDOSize.Size = New System.Drawing.Size(120, 26)
        Me.M_PDOSize.TabIndex = 8
        '
        'M_PDOSubIndex
        '
        Me.M_PDOSubIndex.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.M_PDOSubIndex.EditValue = "0"
        Me.M_PDOSubIndex.Location = New System.Drawing.Point(242, 71)
        Me.M_PDOSubIndex.Name = "M_PDOSubIndex"
        Me.M_PDOSubIndex.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 11.25!)
        Me.M_PDOSubIndex.Properties.Appearance.Options.UseFont = True
        Me.M_PDOSubIndex.Size = New System.Drawing.Size(120, 26)
        Me.M_PDOSubIndex.TabIndex = 7
        '
        'MetroLabel1
        '
        Me.MetroLabel1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel1.AutoSize = True
        Me.MetroLabel1.Location = New System.Drawing.Point(130, 18)
        Me.MetroLabel1.Name = "MetroLabel1"
        Me.MetroLabel1.Size = New System.Drawing.Size(40, 19)
        Me.MetroLabel1.TabIndex = 0
        Me.MetroLabel1.Text = "Index"
        '
        'MetroLabel2
        '
        Me.MetroLabel2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel2.AutoSize = True
        Me.MetroLabel2.Location = New System.Drawing.Point(102, 74)
        Me.MetroLabel2.Name = "MetroLabel2"
        Me.MetroLabel2.Size = New System.Drawing.Size(68, 19)
        Me.MetroLabel2.TabIndex = 1
        Me.MetroLabel2.Text = "Sub-Index"
        '
        'MetroLabel3
        '
        Me.MetroLabel3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel3.AutoSize = True
        Me.MetroLabel3.Location = New System.Drawing.Point(138, 131)
        Me.MetroLabel3.Name = "MetroLabel3"
        Me.MetroLabel3.Size = New System.Drawing.Size(32, 19)
        Me.MetroLabel3.TabIndex = 2
        Me.MetroLabel3.Text = "Size"
        '
        'MetroLabel4
        '
        Me.MetroLabel4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel4.AutoSize = True
        Me.MetroLabel4.Location = New System.Drawing.Point(214, 18)
        Me.MetroLabel4.Name = "MetroLabel4"
        Me.MetroLabel4.Size = New System.Drawing.Size(22, 19)
        Me.MetroLabel4.TabIndex = 3
        Me.MetroLabel4.Text = "0x"
        '
        'MetroLabel5
        '
        Me.MetroLabel5.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel5.AutoSize = True
        Me.MetroLabel5.Location = New System.Drawing.Point(214, 74)
        Me.MetroLabel5.Name = "MetroLabel5"
        Me.MetroLabel5.Size = New System.Drawing.Size(22, 19)
        Me.MetroLabel5.TabIndex = 4
        Me.MetroLabel5.Text = "0x"
        '
        'MetroLabel6
        '
        Me.MetroLabel6.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.MetroLabel6.AutoSize = True
        Me.MetroLabel6.Location = New System.Drawing.Point(214, 131)
        Me.MetroLabel6.Name = "MetroLabel6"
        Me.MetroLabel6.Size = New System.Drawing.Size(22, 19)
        Me.MetroLabel6.TabIndex = 5
        Me.MetroLabel6.Text = "0x"
        '
        'M_PDOIndex
        '
        Me.M_PDOIndex.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.M_PDOIndex.EditValue = "0"
        Me.M_PDOIndex.Location = New System.Drawing.Point(242, 15)
        Me.M_PDOIndex.Name = "M_PDOIndex"
        Me.M_PDOIndex.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 11.25!)
        Me.M_PDOIndex.Properties.Appearance.Options.UseFont = True
        Me.M_PDOIndex.Size = New System.Drawing.Size(120, 26)
        Me.M_PDOIndex.TabIndex = 6
        '
        'M_PDOLayoutPanel1
        '
        Me.M_PDOLayoutPanel1.ColumnCount = 5
        Me.M_PDOLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.M_PDOLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.M_PDOLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.M_PDOLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.M_PDOLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.M_PDOLayoutPanel1.Controls.Add(Me.M_PDOOk_Button, 3, 0)
        Me.M_PDOLayoutPanel1.Controls.Add(Me.M_PDOCancelButton, 4, 0)
        Me.M_PDOLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.M_PDOLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.M_PDOLayoutPanel1.Name = "M_PDOLayoutPanel1"
        Me.M_PDOLayoutPanel1.RowCount = 1
        Me.M_PDOLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.M_PDOLayoutPanel1.Size = New System.Drawing.Size(441, 42)
        Me.M_PDOLayoutPanel1.TabIndex = 0
        '
        'M_PDOOk_Button
        '
        Me.M_PDOOk_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M_PDOOk_Button.Location = New System.Drawing.Point(270, 9)
        Me.M_PDOOk_Button.Name = "M_PDOOk_Button"
        Me.M_PDOOk_Button.Size = New System.Drawing.Size(75, 23)
        Me.M_PDOOk_Button.Style = MetroFramework.MetroColorStyle.Red
        Me.M_PDOOk_Button.TabIndex = 0
        Me.M_PDOOk_Button.Text = "OK"
        Me.M_PDOOk_Button.UseSelectable = True
        '
        'M_PDOCancelButton
        '
        Me.M_PDOCancelButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M_PDOCancelButton.Location = New System.Drawing.Point(359, 9)
        Me.M_PDOCancelButton.Name = "M_PDOCancelButton"
        Me.M_PDOCancelButton.Size = New System.Drawing.Size(75, 23)
        Me.M_PDOCancelButton.Style = MetroFramework.MetroColorStyle.Red
        Me.M_PDOCancelButton.TabIndex = 1
        Me.M_PDOCancelButton.Text = "Cancel"
        Me.M_PDOCancelButton.UseSelectable = True
        '
        'BehaviorManager1
        '
        '
        'PDO_Mapping
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(481, 295)
        Me.ControlBox = False
        Me.Controls.Add(Me.SplitContainer1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PDO_Mapping"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Style = MetroFramework.MetroColorStyle.Red
        Me.Text = "New PDO Mapping"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.M_PDOSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M_PDOSubIndex.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M_PDOIndex.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.M_PDOLayoutPanel1.ResumeLayout(False)
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents M_PDOLayoutPanel1 As TableLayoutPanel
    Friend WithEvents M_PDOOk_Button As MetroFramework.Controls.MetroButton
    Friend WithEvents M_PDOCancelButton As MetroFramework.Controls.MetroButton
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents MetroLabel1 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel2 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel3 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel4 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel5 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel6 As MetroFramework.Controls.MetroLabel
    Friend WithEvents M_PDOIndex As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BehaviorManager1 As DevExpress.Utils.Behaviors.BehaviorManager
    Friend WithEvents M_PDOSubIndex As DevExpress.XtraEditors.TextEdit
    Friend WithEvents M_PDOSize As DevExpress.XtraEditors.TextEdit
End Class
