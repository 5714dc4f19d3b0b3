Imports System.IO
Imports TelneLio

''' <summary>Start-up of TelneLio and its connection-settings window.</summary>
Public Class StartTests

    ''' <summary>
    ''' Showing the default instance and pumping messages once runs MainForm_Load, so the asserts
    ''' read the state it leaves behind.
    ''' </summary>
    <Fact>
    Public Sub MainFormOpensAndItsLoadCompletes()
        ' The default instance, as My.MyApplication starts it and as the modules reach it.
        Dim main As MainForm = Global.TelneLio.My.MyProject.Forms.MainForm
        main.Show()
        Application.DoEvents()
        ' The last statements of MainForm_Load.
        Assert.Equal(0, main.RealTime_Charts.SelectedIndex)
        Assert.True(main.KeyPreview)
        Assert.Equal("Modbus Debug", main.RealTime_Charts.TabPages(0).Text)
        ' Find with True searches the whole tree, so the Axis2 node may sit at any depth.
        Assert.NotNull(main.WELVINIA550TreeView.Nodes.Find("Axis2", True).FirstOrDefault())
        main.Hide()
    End Sub

    <Fact>
    Public Sub SettingsWindowKeepsItsSettingsAcrossARestart()
        Try
            ' Two separate instances are used, so the second sees the settings only through the
            ' file that Write_MemoryFile leaves.
            Dim before As New Connection_Parameters()
            before.TCPCheckBox.Checked = True
            before.M_AddressIPTextBox.Text = "127.0.0.1"
            before.TCPMainTimer_TextBox.Text = "250"
            before.NodeIDSelector.Value = 5
            before.Write_MemoryFile()

            Dim after As New Connection_Parameters()
            after.Read_MemoryFile()
            Assert.True(after.TCPCheckBox.Checked)
            ' RTU is expected off after the read because TCP was checked before the write.
            Assert.False(after.RTUCheckBox.Checked)
            Assert.Equal("250", after.TCPMainTimer_TextBox.Text)
            Assert.Equal(5D, after.NodeIDSelector.Value)
        Finally
            ' ConnMeM.txt is a relative path, so it is removed from the working folder even when
            ' an assert fails.
            File.Delete("ConnMeM.txt")
        End Try
    End Sub

End Class
