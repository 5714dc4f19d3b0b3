' Maintains the drive's input/output configuration page. Apply reads the 28-register block
' starting at register 20, overwrites the input/output function and polarity entries from the
' combo boxes, and writes the block back. It then writes the per-axis analog enable flags and the
' two offsets, and reloads the page. Showing the form starts the refresh timer when connected, and
' hiding it stops the timer. The output check boxes write a bit mask directly to register 535.
Imports System.Data.SQLite
Imports MetroFramework
Partial Public Class Input_OutputWELVINIA
    Inherits System.Windows.Forms.Form

    Private Sub InOutApplyButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InOutApplyButton.Click
        Dim InOutParArray

        If m_CONNECTED Then
            ' The block is read first so that entries this handler never assigns (8, 9, 22, 23)
            ' are written back with their current values.
            InOutParArray = ReadRegisters(20, 28, MainForm)
            If InOutParArray Is Nothing Then Exit Sub
        Else
            ' Disconnected there is no block to write back, and nothing to read the page from.
            Exit Sub
        End If
        ' SelectedItem.ToString throws if a combo box has no selection, which ends the apply
        ' before anything is written.
        InOutParArray(0) = Find_ObjectID("InOut_Functions", "Input Function", DigitalIn1AX1.SelectedItem.ToString())
        InOutParArray(1) = Find_ObjectID("InOut_Functions", "Input Function", DigitalIn2AX1.SelectedItem.ToString())
        InOutParArray(2) = Find_ObjectID("InOut_Functions", "Input Function", AnalogIn1AX1.SelectedItem.ToString())
        InOutParArray(3) = Find_ObjectID("InOut_Functions", "Input Function", DigitalIn1AX2.SelectedItem.ToString())
        InOutParArray(4) = Find_ObjectID("InOut_Functions", "Input Function", DigitalIn2AX2.SelectedItem.ToString())
        InOutParArray(5) = Find_ObjectID("InOut_Functions", "Input Function", AnalogIn1AX2.SelectedItem.ToString())
        InOutParArray(6) = Find_ObjectID("InOut_Functions", "Input Function", PhotoEyeAX1.SelectedItem.ToString())
        InOutParArray(7) = Find_ObjectID("InOut_Functions", "Input Function", PhotoEyeAX2.SelectedItem.ToString())
        InOutParArray(10) = Find_ObjectID("InOut_Functions", "Output Function", DigitalOut1AX1.SelectedItem.ToString())
        InOutParArray(11) = Find_ObjectID("InOut_Functions", "Output Function", DigitalOut2AX1.SelectedItem.ToString())
        InOutParArray(12) = Find_ObjectID("InOut_Functions", "Output Function", DigitalOut1AX2.SelectedItem.ToString())
        InOutParArray(13) = Find_ObjectID("InOut_Functions", "Output Function", DigitalOut2AX2.SelectedItem.ToString())
        ' Polarity is stored as the list position. With no selection, SelectedIndex is -1, and
        ' that value would be written.
        InOutParArray(14) = CInt(PolarityIn1AX1.SelectedIndex)
        InOutParArray(15) = CInt(PolarityIn2AX1.SelectedIndex)
        InOutParArray(16) = CInt(PolarityIn3AX1.SelectedIndex)
        InOutParArray(17) = CInt(PolarityIn1AX2.SelectedIndex)
        InOutParArray(18) = CInt(PolarityIn2AX2.SelectedIndex)
        InOutParArray(19) = CInt(PolarityIn3AX2.SelectedIndex)
        InOutParArray(20) = CInt(PolarityPhotoEye1AX1.SelectedIndex)
        InOutParArray(21) = CInt(PolarityPhotoEye1AX2.SelectedIndex)
        InOutParArray(24) = CInt(PolarityOut1AX1.SelectedIndex)
        InOutParArray(25) = CInt(PolarityOut2AX1.SelectedIndex)
        InOutParArray(26) = CInt(PolarityOut1AX2.SelectedIndex)
        InOutParArray(27) = CInt(PolarityOut2AX2.SelectedIndex)

        If m_CONNECTED Then
            Dim AI1Value As Double, AI2Value As Double
            ' Both offsets are parsed after the array is filled but before the first write, so a
            ' bad offset leaves the device untouched.
            If Not Double.TryParse(AI1_Offset.Text, AI1Value) OrElse Not Double.TryParse(AI2_Offset.Text, AI2Value) Then
                MessageBox.Show("Offset values must be numeric.")
                Exit Sub
            End If
            WriteMultipleRegisters(20, InOutParArray, MainForm)
            ' CheckState converts as Unchecked 0, Checked 1 and Indeterminate 2, stored one
            ' register past each axis base address.
            WriteSingleRegister(Axis1AddressPar + 1, CInt(AnalogInEnableAx1CheckBox.CheckState), MainForm)
            WriteSingleRegister(Axis2AddressPar + 1, CInt(AnalogInEnableAX2CheckBox.CheckState), MainForm)
            ' The register address comes from the text box's TabIndex, so changing the tab order
            ' changes which register is written. CInt rounds half to even ("2.5" gives 2, "3.5"
            ' gives 4); text that is not a number stops the apply before any register is written.
            WriteSingleRegister(AI1_Offset.TabIndex, CInt(AI1Value), MainForm)
            WriteSingleRegister(AI2_Offset.TabIndex, CInt(AI2Value), MainForm)
        End If
        ' Reloading after the writes makes the controls show what the device now holds.
        LoadParameters()
        Update_DATA()


    End Sub
    ''' <summary>
    ''' Polling runs only while the page is visible and connected. Hiding the page always stops the
    ''' timer.
    ''' </summary>
    Private Sub Visible_Change(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            If m_CONNECTED Then
                Update_DATA()
                InOutTimer.Enabled = True
            End If
        Else
            InOutTimer.Enabled = False
        End If

    End Sub
    Private Sub Upload_Param(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Modifiers must equal Control exactly, so Ctrl+Shift+U does not refresh.
        If Me.Visible AndAlso m_CONNECTED AndAlso e.Modifiers = Keys.Control AndAlso e.KeyCode = Keys.U Then
            Update_DATA()
        End If
    End Sub

    Private Sub DOut1AX1CheckBox_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles DOut1AX2CheckBox.Click, DOut2AX2CheckBox.Click, DOut1AX1CheckBox.Click, DOut2AX1CheckBox.Click
        Dim RegisterValue(1) As Integer
        ' CInt(True) is -1 in VB, so each negated term adds its weight. For example, DOut1AX1 and
        ' DOut1AX2 checked gives 1 + 4 = 5.
        RegisterValue(0) = -1 * CInt(DOut1AX1CheckBox.Checked) - 2 * CInt(DOut2AX1CheckBox.Checked) _
                            - 4 * CInt(DOut1AX2CheckBox.Checked) - 8 * CInt(DOut2AX2CheckBox.Checked)
        WriteSingleRegister(535, RegisterValue(0), MainForm)
    End Sub
    Private Sub A_OffsetButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_OffsetButton1.Click
        ' Each click opens a new non-modal offset window. The axis is set before Show so the
        ' window knows which axis it serves.
        Dim frm As New An_Offset()
        frm.A_OffsetCheck1 = 1 'open form for axis1
        frm.Show()

    End Sub

    Private Sub A_OffsetButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_OffsetButton2.Click
        Dim frm As New An_Offset()
        frm.A_OffsetCheck1 = 2 'open form for axis2
        frm.Show()

    End Sub

End Class
