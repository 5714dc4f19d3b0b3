' Upgrade button closes any open Modbus RTU connection, then launches the external uploader with
' the LOAD argument.
Imports MetroFramework
Public Class UpgradeFirmware_Form

    Private Sub FWUgradeButton_Click(sender As Object, e As EventArgs) Handles FWUgradeButton.Click

        'AVVIO PROGETTO FW_UPLOAD.EXE IN MODALITà DI CARICAMENTO
        If ModbusRTU.m_CONNECTED = True Then

            ModbusRTU.Disconnect(MainForm)

        End If

        ' Process.Start returns without waiting for the uploader to exit.
        System.Diagnostics.Process.Start("FW_Uploader.exe", "LOAD")

    End Sub

End Class
