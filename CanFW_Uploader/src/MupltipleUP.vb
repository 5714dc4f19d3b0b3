''' <summary>
''' Lets the user switch multiple update on or off and set a start and final node ID range, all
''' stored on MainForm. On load, the check box takes MainForm's current flag. Toggling it updates
''' the flag and the status label, then reruns both range handlers. Each range handler saves its own
''' bound and recomputes Devices_Number from both text fields. Non-numeric input shows an error and
''' restores the last saved bound.
''' </summary>
Public Class MupltipleUP
    Private Sub MupltipleUP_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If this changes the box's state, CheckedChanged fires and rewrites the label and flag
        ' with the same value.
        If MainForm.Global_MUEnabled = True Then
            ENCheckEdit.Checked = True
        Else
            ENCheckEdit.Checked = False
        End If
    End Sub

    Private Sub ENCheckEdit_CheckedChanged(sender As Object, e As EventArgs) Handles ENCheckEdit.CheckedChanged

        If ENCheckEdit.Checked = True Then
            MainForm.MUStripLabel.Text = "Multiple Update Enabled"
            MainForm.Global_MUEnabled = True
        Else
            MainForm.MUStripLabel.Text = "Multiple Update Disabled"
            MainForm.Global_MUEnabled = False
        End If
        ' Recomputes the device count from the current range whichever way the box was switched.
        Call StartNID_Function()
        Call FinalNID_Function()
    End Sub

    'nodes
    Private Sub StartNID_EditValueChanged(sender As Object, e As EventArgs) Handles StartNID.EditValueChanged
        Call StartNID_Function()

    End Sub
    Private Sub StartNID_Function()

        ' While the form is hidden, edits leave MainForm's values untouched.
        If Me.Visible = True Then
            If IsNumeric(StartNID.Text) Then
                MainForm.Global_StartNID = CInt(StartNID.EditValue)

                ' The count is the size of the range from Start to Final. Equal IDs give 1 device,
                ' reversed IDs give none. Start 1 and Final 2 give 2 devices.
                If CInt(StartNID.Text) <= CInt(FinalNID.Text) Then
                    MainForm.Devices_Number = CInt(FinalNID.Text) - CInt(StartNID.Text) + 1
                Else
                    MainForm.Devices_Number = 0
                End If
            Else
                MessageBox.Show("Please enter a valid numeric value for Start NID.", "Invalid Input", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Restoring the value changes EditValue again, so this handler runs once more with
                ' the saved number.
                StartNID.EditValue = MainForm.Global_StartNID
            End If

        End If


    End Sub

    Private Sub FinalNID_EditValueChanged(sender As Object, e As EventArgs) Handles FinalNID.EditValueChanged
        Call FinalNID_Function()
    End Sub

    Private Sub FinalNID_Function()
        If Me.Visible = True Then
            If IsNumeric(FinalNID.Text) Then
                MainForm.Global_FinalNID = CInt(FinalNID.EditValue)

                ' This is the same rule as for Start, checked from the Final side: Start 5 and
                ' Final 3 give 0 devices.
                If CInt(FinalNID.Text) >= CInt(StartNID.Text) Then
                    MainForm.Devices_Number = CInt(FinalNID.Text) - CInt(StartNID.Text) + 1
                Else
                    MainForm.Devices_Number = 0
                End If
            Else
                MessageBox.Show("Please enter a valid numeric value for Final NID.", "Invalid Input", MessageBoxButtons.OK, MessageBoxIcon.Error)
                FinalNID.EditValue = MainForm.Global_FinalNID
            End If
        End If
    End Sub

End Class
