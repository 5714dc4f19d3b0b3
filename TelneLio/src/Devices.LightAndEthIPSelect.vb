' Two button handlers each enable one device mode, then run the same steps: load parameters and
' inputs, show MainForm's axis-1 panel and status controls, load scope values and the chart, call
' MemoryReg.Dump_LoadData, start MainForm's timer and close this form. The DuetAD handler also
' expands WELVINIATreeView.
Partial Public Class Devices
    Inherits MetroFramework.Forms.MetroForm

    Private Sub WELVINIALightSelectButton_Click(sender As Object, e As EventArgs) Handles WELVINIALightSelectButton.Click

        'Enable Lite
        Call Enable_WELVINIALight()

        'Get Parameter
        Call LoadParameters()

        Call LoadInputs()


        MainForm.AX1Panel.Visible = True
        MainForm.Ax1StatusPictureBox.Visible = True
        MainForm.Axis1StatusLabel.Visible = True
        MainForm.Scope_Load() 'load scope values
        CallChart()
        MainForm.SplitterPictureBox.Visible = True
        MainForm.StopAxisButton.Visible = True
        MainForm.WELVINIA550TreeView.ExpandAll()

        Call MemoryReg.Dump_LoadData()

        ' The timer is started only after parameters, inputs and register data have been loaded,
        ' so its ticks begin with that data in place.
        MainForm.Timer.Enabled = True

        Me.Close()


    End Sub
    Private Sub DuetADEthIPSelectButton_Click(sender As Object, e As EventArgs) Handles DuetADEthIPSelectButton.Click

        Call Enable_DuetADEhernetIP()

        Call LoadParameters()

        Call LoadInputs()
        MainForm.AX1Panel.Visible = True
        MainForm.Ax1StatusPictureBox.Visible = True
        MainForm.Axis1StatusLabel.Visible = True
        MainForm.Scope_Load() 'load scope values
        CallChart()

        MainForm.SplitterPictureBox.Visible = True
        MainForm.StopAxisButton.Visible = True
        MainForm.WELVINIA550TreeView.ExpandAll()
        ' Only this handler expands this second tree view.
        MainForm.WELVINIATreeView.ExpandAll()

        Call MemoryReg.Dump_LoadData()

        MainForm.Timer.Enabled = True

        Me.Close()
    End Sub
End Class
