' Lets the user pick one drive model and fieldbus variant, then hands control back to MainForm set
' up for that choice. Each of the seven select-button handlers runs the same sequence: a
' model-specific Enable_ call, LoadParameters and LoadInputs, showing the axis-1 panel and status
' controls, Scope_Load and CallChart, showing the splitter and stop button, expanding tree views,
' MemoryReg.Dump_LoadData, starting MainForm.Timer and closing this form. The handlers differ only
' in the Enable_ routine and in which tree views they expand. HideSelectButtons lets other code
' hide the choices that these handlers serve.
Partial Public Class Devices
    Inherits MetroFramework.Forms.MetroForm

    Private Sub Devices_Load(sender As Object, e As EventArgs)

    End Sub
    ''' <summary>
    ''' The Enable_ call runs before any loading step, so whatever it sets up is already in place
    ''' when LoadParameters and LoadInputs run; keep that order if steps are added.
    ''' </summary>
    Private Sub WELVINIA550SelectButton_Click(sender As Object, e As EventArgs) Handles WELVINIA550SelectButton.Click
        Enable_WELVINIA550()
        LoadParameters()
        LoadInputs()
        ' These three lines reveal the axis-1 panel, its status picture and its label on MainForm,
        ' before the scope and chart are loaded.
        MainForm.AX1Panel.Visible = True
        MainForm.Ax1StatusPictureBox.Visible = True
        MainForm.Axis1StatusLabel.Visible = True
        MainForm.Scope_Load()
        CallChart()
        MainForm.SplitterPictureBox.Visible = True
        MainForm.StopAxisButton.Visible = True
        ' This model expands WELVINIA550TreeView, not WELVINIATreeView.
        MainForm.WELVINIA550TreeView.ExpandAll()
        ' The steps run one after another with no error handling, so if any call up to here
        ' throws, the timer is never started and this form stays open.
        MemoryReg.Dump_LoadData()
        ' MainForm.Timer is switched on only after every loading step has returned.
        MainForm.Timer.Enabled = True
        ' Closing comes last, once all MainForm changes are made.
        Me.Close()
    End Sub
    ''' <summary>
    ''' Hides the seven model and fieldbus buttons. WELVINIALightSelectButton and DuetADEthIPSelectButton
    ''' keep their current visibility.
    ''' </summary>
    Public Sub HideSelectButtons()
        ' The seven buttons hidden here are exactly the ones with click handlers in this class.
        WELVINIA550SelectButton.Visible = False
        DuetADSelectButton.Visible = False
        DuetADEthSelectButton.Visible = False
        DuetADProfiSelectButton.Visible = False
        PCEIPSelectButton.Visible = False
        PCEthSelectButton.Visible = False
        PCProfiSelectButton.Visible = False
    End Sub
    Public Function ProductCode_ManualSelection() As UInteger

    End Function
    ''' <summary>
    ''' Same steps as the WELVINIA550 handler, except that this model expands WELVINIATreeView.
    ''' </summary>
    Private Sub DuetADSelectButton_Click(sender As Object, e As EventArgs) Handles DuetADSelectButton.Click
        Enable_DuetAD()
        LoadParameters()
        LoadInputs()
        MainForm.AX1Panel.Visible = True
        MainForm.Ax1StatusPictureBox.Visible = True
        MainForm.Axis1StatusLabel.Visible = True
        MainForm.Scope_Load()
        CallChart()
        MainForm.SplitterPictureBox.Visible = True
        MainForm.StopAxisButton.Visible = True
        MainForm.WELVINIATreeView.ExpandAll()
        MemoryReg.Dump_LoadData()
        MainForm.Timer.Enabled = True
        Me.Close()
    End Sub
    ''' <summary>
    ''' Same steps as the DuetAD handler, with the EtherCAT variant enabled. It also expands
    ''' WELVINIATreeView.
    ''' </summary>
    Private Sub DuetADEthSelectButton_Click(sender As Object, e As EventArgs) Handles DuetADEthSelectButton.Click
        Enable_DuetADEthercat()
        LoadParameters()
        LoadInputs()
        MainForm.AX1Panel.Visible = True
        MainForm.Ax1StatusPictureBox.Visible = True
        MainForm.Axis1StatusLabel.Visible = True
        MainForm.Scope_Load()
        CallChart()
        MainForm.SplitterPictureBox.Visible = True
        MainForm.StopAxisButton.Visible = True
        MainForm.WELVINIATreeView.ExpandAll()
        MemoryReg.Dump_LoadData()
        MainForm.Timer.Enabled = True
        Me.Close()
    End Sub
    ''' <summary>
    ''' Same steps as the DuetAD handler, with the Profinet variant enabled. Unlike the other
    ''' handlers, it expands both WELVINIA550TreeView and WELVINIATreeView.
    ''' </summary>
    Private Sub DuetADProfiSelectButton_Click(sender As Object, e As EventArgs) Handles DuetADProfiSelectButton.Click
        Enable_DuetADProfinet()
        LoadParameters()
        LoadInputs()
        MainForm.AX1Panel.Visible = True
        MainForm.Ax1StatusPictureBox.Visible = True
        MainForm.Axis1StatusLabel.Visible = True
        MainForm.Scope_Load()
        CallChart()
        MainForm.SplitterPictureBox.Visible = True
        MainForm.StopAxisButton.Visible = True
        MainForm.WELVINIA550TreeView.ExpandAll()
        MainForm.WELVINIATreeView.ExpandAll()
        ' Dump_LoadData runs only after both tree views are expanded, the same place it holds in
        ' the other handlers.
        MemoryReg.Dump_LoadData()
        MainForm.Timer.Enabled = True
        Me.Close()
    End Sub
    ''' <summary>
    ''' The three PC handlers differ only in their Enable_ call, and all of them expand
    ''' WELVINIA550TreeView.
    ''' </summary>
    Private Sub PCEIPSelectButton_Click(sender As Object, e As EventArgs) Handles PCEIPSelectButton.Click
        ' A change to the shared sequence must be copied into all seven handlers, because each one
        ' repeats it in full rather than calling common code.
        Enable_PCEthernetIP()
        LoadParameters()
        LoadInputs()
        MainForm.AX1Panel.Visible = True
        MainForm.Ax1StatusPictureBox.Visible = True
        MainForm.Axis1StatusLabel.Visible = True
        MainForm.Scope_Load()
        CallChart()
        MainForm.SplitterPictureBox.Visible = True
        MainForm.StopAxisButton.Visible = True
        MainForm.WELVINIA550TreeView.ExpandAll()
        MemoryReg.Dump_LoadData()
        MainForm.Timer.Enabled = True
        Me.Close()
    End Sub

    Private Sub PCEthSelectButton_Click(sender As Object, e As EventArgs) Handles PCEthSelectButton.Click
        Enable_PCEtherCAT()
        LoadParameters()
        LoadInputs()
        MainForm.AX1Panel.Visible = True
        MainForm.Ax1StatusPictureBox.Visible = True
        MainForm.Axis1StatusLabel.Visible = True
        MainForm.Scope_Load()
        CallChart()
        MainForm.SplitterPictureBox.Visible = True
        MainForm.StopAxisButton.Visible = True
        MainForm.WELVINIA550TreeView.ExpandAll()
        MemoryReg.Dump_LoadData()
        MainForm.Timer.Enabled = True
        Me.Close()
    End Sub
    Private Sub PCProfiSelectButton_Click(sender As Object, e As EventArgs) Handles PCProfiSelectButton.Click
        Enable_PCProfinet()
        LoadParameters()
        LoadInputs()
        MainForm.AX1Panel.Visible = True
        MainForm.Ax1StatusPictureBox.Visible = True
        MainForm.Axis1StatusLabel.Visible = True
        MainForm.Scope_Load()
        CallChart()
        MainForm.SplitterPictureBox.Visible = True
        MainForm.StopAxisButton.Visible = True
        MainForm.WELVINIA550TreeView.ExpandAll()
        MemoryReg.Dump_LoadData()
        MainForm.Timer.Enabled = True
        ' As in every handler, closing the form is the final step, after the timer has been
        ' started.
        Me.Close()
    End Sub
End Class
