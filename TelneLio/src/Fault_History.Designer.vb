<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fault_History
    Inherits MetroFramework.Forms.MetroForm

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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fault_History))
        Me.Fault_HistoryGridControl = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.RefreshButton = New DevExpress.XtraEditors.SimpleButton()
        Me.Fault_HistoryToolTip = New DevExpress.Utils.ToolTipController(Me.components)
        CType(Me.Fault_HistoryGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Fault_HistoryGridControl
        '
        Me.Fault_HistoryGridControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Fault_HistoryGridControl.Location = New System.Drawing.Point(20, 60)
        Me.Fault_HistoryGridControl.MainView = Me.GridView1
        Me.Fault_HistoryGridControl.Name = "Fault_HistoryGridControl"
        Me.Fault_HistoryGridControl.Size = New System.Drawing.Size(760, 370)
        Me.Fault_HistoryGridControl.TabIndex = 0
        Me.Fault_HistoryGridControl.ToolTipController = Me.Fault_HistoryToolTip
        Me.Fault_HistoryGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.Fault_HistoryGridControl
        Me.GridView1.Name = "GridView1"
        '
        'RefreshButton
        '
        Me.RefreshButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RefreshButton.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 10.5!)
        Me.RefreshButton.Appearance.Options.UseFont = True
        Me.RefreshButton.ImageOptions.Image = CType(resources.GetObject("RefreshButton.ImageOptions.Image"), System.Drawing.Image)
        Me.RefreshButton.Location = New System.Drawing.Point(700, 401)
        Me.RefreshButton.Name = "RefreshButton"
        Me.RefreshButton.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.RefreshButton.Size = New System.Drawing.Size(77, 26)
        Me.RefreshButton.TabIndex = 1
        Me.RefreshButton.Text = "Refresh"
        Me.RefreshButton.ToolTip = "Refresh Parameters"
        '
        'Fault_History
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.RefreshButton)
        Me.Controls.Add(Me.Fault_HistoryGridControl)
        Me.Name = "Fault_History"
        Me.Style = MetroFramework.MetroColorStyle.Red
        Me.Text = "Fault History"
        CType(Me.Fault_HistoryGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Fault_HistoryGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RefreshButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Fault_HistoryToolTip As DevExpress.Utils.ToolTipController
End Class
