''' <summary>
''' Edits the position, velocity and acceleration conversion factors of one drive axis, each held as
''' a numerator and denominator pair. Reload_Window fills the six fields from Axis1_Parameters or
''' Axis2_Parameters, chosen by Type. Each field's TabIndex is both its index into that array and,
''' plus AddressOffeset, its register address on the drive. Choosing a unit or changing the gear
''' ratio or diameter only recomputes the field texts from the rated speed in parameter words 20 and
''' 21; the drive is written only on Enter in a field or on the Calculate button. Both write paths
''' first call ReadRegisters as a link check, then send each value as two 16-bit words, low word
''' first, and copy the same words into the parameter array.
''' </summary>
Public Class Conversion_Factors

    'ConvFactors help window
    Dim HelpPosConvFac As New CustomHelpBox
    ''' <summary>
    ''' Shared by the speed and acceleration help buttons, so opening one retitles and repaints the
    ''' same window; HelpPosConvFac is shared the same way with the gear ratio help.
    ''' </summary>
    Dim HelpSpeedConvFac As New CustomHelpBox

    'Address offeset
    Dim AddressOffeset As Integer

#Region "FormMethod"

    Private Sub Conversion_Factors_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Reload runs before the defaults below, so the fields show the stored factors and
        ' AddressOffeset is set before any Enter or Calculate write can use it.
        Reload_Window()

        'Set motor default value 
        If DUETEnable Then
            ' Changing the index raises MTypeMetroComboBox_SelectedIndexChanged, which sets the
            ' motor picture and, for the Motoroller item, the gear ratio and diameter fields.
            MTypeMetroComboBox.SelectedIndex = 1
        Else
            MTypeMetroComboBox.SelectedIndex = 0
        End If

        ' Setting each unit list to index 0 raises its SelectedIndexChanged handler, which enables
        ' Calculate but computes nothing, because the conversion routines have no case for index
        ' 0.
        UnitPos_Selection.SelectedIndex = 0
        UnitVel_Selection.SelectedIndex = 0
        UnitAcc_Selection.SelectedIndex = 0

        ' Lets the form see Ctrl+U in CtrlU_KeyDown before the focused field handles the key.
        KeyPreview = True

    End Sub

    ''' <summary>
    ''' Rebuilds each field from two consecutive words of the active axis array: the word at the
    ''' field's TabIndex is the low half and the next one the high half, so words 4464 and 1 give
    ''' 4464 + 65536 × 1 = 70000 before SignedValueLong. A Type other than 1 or 2 leaves both the
    ''' fields and AddressOffeset unchanged.
    ''' </summary>
    Private Sub Reload_Window()

        Select Case Type

            Case 1

                ' Every later write from this form adds this base to a field's TabIndex, so it
                ' must belong to the same axis as the array shown.
                AddressOffeset = Axis1AddressPar

                PosNumNumericUpDown.Text = SignedValueLong(Axis1_Parameters(PosNumNumericUpDown.TabIndex) + 65536 * Axis1_Parameters(PosNumNumericUpDown.TabIndex + 1))
                PosDenNumericUpDown.Text = SignedValueLong(Axis1_Parameters(PosDenNumericUpDown.TabIndex) + 65536 * Axis1_Parameters(PosDenNumericUpDown.TabIndex + 1))

                VelNumNumericUpDown.Text = SignedValueLong(Axis1_Parameters(VelNumNumericUpDown.TabIndex) + 65536 * Axis1_Parameters(VelNumNumericUpDown.TabIndex + 1))
                VelDenNumericUpDown.Text = SignedValueLong(Axis1_Parameters(VelDenNumericUpDown.TabIndex) + 65536 * Axis1_Parameters(VelDenNumericUpDown.TabIndex + 1))

                AccDenNumericUpDown.Text = SignedValueLong(Axis1_Parameters(AccDenNumericUpDown.TabIndex) + 65536 * Axis1_Parameters(AccDenNumericUpDown.TabIndex + 1))
                AccNumNumericUpDown.Text = SignedValueLong(Axis1_Parameters(AccNumNumericUpDown.TabIndex) + 65536 * Axis1_Parameters(AccNumNumericUpDown.TabIndex + 1))

            Case 2

                AddressOffeset = Axis2AddressPar

                PosNumNumericUpDown.Text = SignedValueLong(Axis2_Parameters(PosNumNumericUpDown.TabIndex) + 65536 * Axis2_Parameters(PosNumNumericUpDown.TabIndex + 1))
                PosDenNumericUpDown.Text = SignedValueLong(Axis2_Parameters(PosDenNumericUpDown.TabIndex) + 65536 * Axis2_Parameters(PosDenNumericUpDown.TabIndex + 1))

                VelNumNumericUpDown.Text = SignedValueLong(Axis2_Parameters(VelNumNumericUpDown.TabIndex) + 65536 * Axis2_Parameters(VelNumNumericUpDown.TabIndex + 1))
                VelDenNumericUpDown.Text = SignedValueLong(Axis2_Parameters(VelDenNumericUpDown.TabIndex) + 65536 * Axis2_Parameters(VelDenNumericUpDown.TabIndex + 1))

                AccDenNumericUpDown.Text = SignedValueLong(Axis2_Parameters(AccDenNumericUpDown.TabIndex) + 65536 * Axis2_Parameters(AccDenNumericUpDown.TabIndex + 1))
                AccNumNumericUpDown.Text = SignedValueLong(Axis2_Parameters(AccNumNumericUpDown.TabIndex) + 65536 * Axis2_Parameters(AccNumNumericUpDown.TabIndex + 1))

        End Select

    End Sub

    ''' <summary>
    ''' Writes one factor as soon as Enter is pressed in its field, without waiting for Calculate.
    ''' The array returned by ReadRegisters is reused as the two-word write buffer.
    ''' </summary>
    Private Sub DetectChange(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles PosNumNumericUpDown.KeyDown, PosDenNumericUpDown.KeyDown, VelNumNumericUpDown.KeyDown, VelDenNumericUpDown.KeyDown, AccNumNumericUpDown.KeyDown, AccDenNumericUpDown.KeyDown

        Dim TextEditControl As DevExpress.XtraEditors.TextEdit
        Dim ValueToDrive As Object

        If e.KeyCode = Keys.Enter Then

            'Actual value address  =  sender.TabIndex + AddressOffeset

            TextEditControl = DirectCast(sender, DevExpress.XtraEditors.TextEdit)
            ' Empty or non-numeric text writes nothing.
            If Not IsNumeric(TextEditControl.Text) Then Exit Sub

            'recall read parameters to check if the drive is connected
            Try
                ValueToDrive = ReadRegisters(0, 2, MainForm)
            Catch ex As Exception
                ' Only this exact message drops the connection; any other exception abandons the
                ' write without a message.
                If ex.Message = "No Response from Modbus Slave" Then
                    Disconnect(MainForm)
                    MsgBox("Connection to drive lost")
                End If
                Exit Sub
            End Try
            ' ReadRegisters returns Nothing when the read fails, and then nothing is written.
            If ValueToDrive Is Nothing Then Exit Sub

            'TextEditControl value to drive
            ValueToDrive(0) = CUInt(TextEditControl.Text) And &HFFFF
            ' Index 0 takes the low word and index 1 the high word, so 70000 gives 4464 and 1.
            ' CUInt throws on negative text before anything is written.
            ValueToDrive(1) = (CUInt(TextEditControl.Text) And &HFFFF0000) >> 16

            ' The drive is written first; the array copy below is made only if this call returns
            ' normally.
            WriteMultipleRegisters(TextEditControl.TabIndex + AddressOffeset, ValueToDrive, MainForm)

            'TextEditControl value in the array
            Select Case Type

                ' Keeping the array in step lets Reload_Window and Ctrl+U show the new value
                ' without reading the drive again.
                Case 1
                    Axis1_Parameters(TextEditControl.TabIndex) = CUInt(TextEditControl.Text) And &HFFFF
                    Axis1_Parameters(TextEditControl.TabIndex + 1) = (CUInt(TextEditControl.Text) And &HFFFF0000) >> 16
                Case 2
                    Axis2_Parameters(TextEditControl.TabIndex) = CUInt(TextEditControl.Text) And &HFFFF
                    Axis2_Parameters(TextEditControl.TabIndex + 1) = (CUInt(TextEditControl.Text) And &HFFFF0000) >> 16

            End Select

            'select the control text (+2 because cursors takes two digit)
            TextEditControl.Select(0, TextEditControl.Text.ToString.Length + 2)

        End If

    End Sub

#End Region

#Region "Button Click Event"

    ''' <summary>
    ''' Each click reuses the same help window, updating its caption and picture before showing it.
    ''' </summary>
    Private Sub HelpPosConvFacButton_Click(sender As Object, e As EventArgs) Handles HelpPosConvFacButton.Click

        HelpPosConvFac.Text = "Position Conversion Factor Help"
        HelpPosConvFac.PictureBoxConvFacHelp.Image = My.Resources.Help_PositionConversionFactor
        HelpPosConvFac.Show()

    End Sub

    Private Sub HelpVelConvFacButton_Click(sender As Object, e As EventArgs) Handles HelpVelConvFacButton.Click

        HelpSpeedConvFac.Text = "Speed Conversion Factor Help"
        HelpSpeedConvFac.PictureBoxConvFacHelp.Image = My.Resources.Help_SpeedConversionFactor
        HelpSpeedConvFac.Show()

    End Sub

    Private Sub HelpAccConvFacButton_Click(sender As Object, e As EventArgs) Handles HelpAccConvFacButton.Click

        ' Reuses the speed help window, so this replaces the speed help if that was showing.
        HelpSpeedConvFac.Text = "Acceleration Conversion Factor Help"
        HelpSpeedConvFac.PictureBoxConvFacHelp.Image = My.Resources.Help_AccelerationConversionFactor
        HelpSpeedConvFac.Show()

    End Sub

    Private Sub ConvFac_Visible(sender As Object, e As EventArgs) Handles Me.VisibleChanged

        ' Becoming visible refreshes the fields only while connected; otherwise they keep whatever
        ' they last showed.
        If Visible And m_CONNECTED Then
            Reload_Window()
        End If

    End Sub

    Private Sub MTypeMetroComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MTypeMetroComboBox.SelectedIndexChanged

        InfoText.Text = "Motor selected: " & CStr(MTypeMetroComboBox.SelectedItem)

        ' Any item other than these two leaves the picture and fields as they are.
        If MTypeMetroComboBox.SelectedItem = "Motoroller" Then
            MotorPictureBox.Image = My.Resources.PC_su_Rulliera_V2
            ' Setting these texts can raise their change handlers; a diameter of 0 makes
            ' Radius_EditValueChanged skip recalculation, because it acts only on values above
            ' zero.
            GearRatio.Text = "1"
            Radius.Text = "0"
        ElseIf MTypeMetroComboBox.SelectedItem = "Traditional" Then
            MotorPictureBox.Image = My.Resources.Traditional_Motor
        End If

    End Sub

    ''' <summary>
    ''' Sends all six shown factors in the order position, velocity, acceleration, numerator before
    ''' denominator, each as two words at TabIndex + AddressOffeset. There is no rollback: if a
    ''' later field fails CUInt, for example on negative or empty text, the earlier pairs are
    ''' already on the drive and in the array, and the exception leaves the handler before the
    ''' confirmation text is set.
    ''' </summary>
    Private Sub CalculateButton_Click(sender As Object, e As EventArgs) Handles CalculateButton.Click

        Dim ValueToDrive As Object

        ' Offline mode skips both the link check and every write.
        If OfflineActive Then Exit Sub

        'recall read parameters to check if the drive is connected
        Try
            ValueToDrive = ReadRegisters(0, 2, MainForm)
        Catch ex As Exception
            If ex.Message = "No Response from Modbus Slave" Then
                Disconnect(MainForm)
                MsgBox("Connection to drive lost")
            End If
            Exit Sub
        End Try
        ' ReadRegisters returns Nothing when the read fails, and then nothing is written.
        If ValueToDrive Is Nothing Then Exit Sub

        'Position Numerator Driving
        ValueToDrive(0) = CUInt(PosNumNumericUpDown.Text) And &HFFFF
        ' Same split as in DetectChange; 131072 gives words 0 and 2.
        ValueToDrive(1) = (CUInt(PosNumNumericUpDown.Text) And &HFFFF0000) >> 16

        ' The same buffer is refilled for each pair, so each write must come right after its own
        ' two assignments.
        WriteMultipleRegisters(PosNumNumericUpDown.TabIndex + AddressOffeset, ValueToDrive, MainForm)

        'Save same value in array
        Select Case Type

            Case 1
                Axis1_Parameters(PosNumNumericUpDown.TabIndex) = CUInt(PosNumNumericUpDown.Text) And &HFFFF
                Axis1_Parameters(PosNumNumericUpDown.TabIndex + 1) = (CUInt(PosNumNumericUpDown.Text) And &HFFFF0000) >> 16
            Case 2
                Axis2_Parameters(PosNumNumericUpDown.TabIndex) = CUInt(PosNumNumericUpDown.Text) And &HFFFF
                Axis2_Parameters(PosNumNumericUpDown.TabIndex + 1) = (CUInt(PosNumNumericUpDown.Text) And &HFFFF0000) >> 16

        End Select

        'Position Denominator Driving
        ValueToDrive(0) = CUInt(PosDenNumericUpDown.Text) And &HFFFF
        ValueToDrive(1) = (CUInt(PosDenNumericUpDown.Text) And &HFFFF0000) >> 16

        WriteMultipleRegisters(PosDenNumericUpDown.TabIndex + AddressOffeset, ValueToDrive, MainForm)

        'Save same value in array
        Select Case Type

            Case 1
                Axis1_Parameters(PosDenNumericUpDown.TabIndex) = CUInt(PosDenNumericUpDown.Text) And &HFFFF
                Axis1_Parameters(PosDenNumericUpDown.TabIndex + 1) = (CUInt(PosDenNumericUpDown.Text) And &HFFFF0000) >> 16
            Case 2
                Axis2_Parameters(PosDenNumericUpDown.TabIndex) = CUInt(PosDenNumericUpDown.Text) And &HFFFF
                Axis2_Parameters(PosDenNumericUpDown.TabIndex + 1) = (CUInt(PosDenNumericUpDown.Text) And &HFFFF0000) >> 16

        End Select

        'Velocity Numerator Driving
        ValueToDrive(0) = CUInt(VelNumNumericUpDown.Text) And &HFFFF
        ValueToDrive(1) = (CUInt(VelNumNumericUpDown.Text) And &HFFFF0000) >> 16

        WriteMultipleRegisters(VelNumNumericUpDown.TabIndex + AddressOffeset, ValueToDrive, MainForm)

        'Save same value in array
        Select Case Type

            Case 1
                Axis1_Parameters(VelNumNumericUpDown.TabIndex) = CUInt(VelNumNumericUpDown.Text) And &HFFFF
                Axis1_Parameters(VelNumNumericUpDown.TabIndex + 1) = (CUInt(VelNumNumericUpDown.Text) And &HFFFF0000) >> 16
            Case 2
                Axis2_Parameters(VelNumNumericUpDown.TabIndex) = CUInt(VelNumNumericUpDown.Text) And &HFFFF
                Axis2_Parameters(VelNumNumericUpDown.TabIndex + 1) = (CUInt(VelNumNumericUpDown.Text) And &HFFFF0000) >> 16

        End Select

        'Velocity Denominator Driving
        ValueToDrive(0) = CUInt(VelDenNumericUpDown.Text) And &HFFFF
        ValueToDrive(1) = (CUInt(VelDenNumericUpDown.Text) And &HFFFF0000) >> 16

        WriteMultipleRegisters(VelDenNumericUpDown.TabIndex + AddressOffeset, ValueToDrive, MainForm)

        'Save same value in array
        Select Case Type

            Case 1
                Axis1_Parameters(VelDenNumericUpDown.TabIndex) = CUInt(VelDenNumericUpDown.Text) And &HFFFF
                Axis1_Parameters(VelDenNumericUpDown.TabIndex + 1) = (CUInt(VelDenNumericUpDown.Text) And &HFFFF0000) >> 16
            Case 2
                Axis2_Parameters(VelDenNumericUpDown.TabIndex) = CUInt(VelDenNumericUpDown.Text) And &HFFFF
                Axis2_Parameters(VelDenNumericUpDown.TabIndex + 1) = (CUInt(VelDenNumericUpDown.Text) And &HFFFF0000) >> 16

        End Select

        'Acceleration Numerator Driving
        ValueToDrive(0) = CUInt(AccNumNumericUpDown.Text) And &HFFFF
        ValueToDrive(1) = (CUInt(AccNumNumericUpDown.Text) And &HFFFF0000) >> 16

        WriteMultipleRegisters(AccNumNumericUpDown.TabIndex + AddressOffeset, ValueToDrive, MainForm)

        'Save same value in array
        Select Case Type

            Case 1
                Axis1_Parameters(AccNumNumericUpDown.TabIndex) = CUInt(AccNumNumericUpDown.Text) And &HFFFF
                Axis1_Parameters(AccNumNumericUpDown.TabIndex + 1) = (CUInt(AccNumNumericUpDown.Text) And &HFFFF0000) >> 16
            Case 2
                Axis2_Parameters(AccNumNumericUpDown.TabIndex) = CUInt(AccNumNumericUpDown.Text) And &HFFFF
                Axis2_Parameters(AccNumNumericUpDown.TabIndex + 1) = (CUInt(AccNumNumericUpDown.Text) And &HFFFF0000) >> 16

        End Select

        'Acceleration Denominator Driving
        ValueToDrive(0) = CUInt(AccDenNumericUpDown.Text) And &HFFFF
        ValueToDrive(1) = (CUInt(AccDenNumericUpDown.Text) And &HFFFF0000) >> 16

        WriteMultipleRegisters(AccDenNumericUpDown.TabIndex + AddressOffeset, ValueToDrive, MainForm)

        'Save same value in array
        Select Case Type

            Case 1
                Axis1_Parameters(AccDenNumericUpDown.TabIndex) = CUInt(AccDenNumericUpDown.Text) And &HFFFF
                Axis1_Parameters(AccDenNumericUpDown.TabIndex + 1) = (CUInt(AccDenNumericUpDown.Text) And &HFFFF0000) >> 16
            Case 2
                Axis2_Parameters(AccDenNumericUpDown.TabIndex) = CUInt(AccDenNumericUpDown.Text) And &HFFFF
                Axis2_Parameters(AccDenNumericUpDown.TabIndex + 1) = (CUInt(AccDenNumericUpDown.Text) And &HFFFF0000) >> 16

        End Select

        ' Reached only when all six writes and array updates have returned.
        InfoText.Text = "Conversion factors confirmed"

    End Sub

    Private Sub UnitPos_Selection_SelectedIndexChanged(sender As Object, e As EventArgs) Handles UnitPos_Selection.SelectedIndexChanged

        ' Any unit choice enables Calculate, even index 0, which leaves the fields unchanged.
        CalculateButton.Enabled = True

        InfoText.Text = "Position unit selected: " & CStr(UnitPos_Selection.SelectedItem)

        ' Only the position pair is recomputed; the velocity and acceleration fields keep their
        ' current text.
        Position_Conversion(UnitPos_Selection.SelectedIndex)

    End Sub

    Private Sub UnitVel_Selection_SelectedIndexChanged(sender As Object, e As EventArgs) Handles UnitVel_Selection.SelectedIndexChanged

        CalculateButton.Enabled = True

        InfoText.Text = "Velocity unit selected: " & CStr(UnitVel_Selection.SelectedItem)

        Velocity_Conversion(UnitVel_Selection.SelectedIndex)

    End Sub

    Private Sub UnitAcc_Selection_SelectedIndexChanged(sender As Object, e As EventArgs) Handles UnitAcc_Selection.SelectedIndexChanged

        CalculateButton.Enabled = True

        InfoText.Text = "Acceleration unit selected: " & CStr(UnitAcc_Selection.SelectedItem)

        Acceleration_Conversion(UnitAcc_Selection.SelectedIndex)

    End Sub

    ''' <summary>
    ''' Ctrl+U throws away edits not yet sent by reloading the fields from the parameter array.
    ''' </summary>
    Private Sub CtrlU_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        If Visible Then
            If e.Modifiers = Keys.Control AndAlso e.KeyCode = Keys.U Then
                Reload_Window()
            End If
        End If

    End Sub

#End Region

#Region "Calculations"

    ''' <summary>
    ''' Fills the velocity pair for the chosen unit index from the rated speed, the gear ratio and,
    ''' for indexes 4 and 5, the diameter in Radius; index 0 or anything above 5 leaves the fields
    ''' as they are. Only the field texts change here; the drive is written later by Enter or
    ''' Calculate.
    ''' </summary>
    Private Sub Velocity_Conversion(index As UShort)

        Dim RatedSpeed As UInteger

        ' A failed parse or overflow is not resumed, so no factor pair is left half updated. As in
        ' Position_Conversion and Acceleration_Conversion, the exception reaches the calling handler.

        'Gear ratio and Radius
        Select Case Type
            Case 1
                ' Words 20 and 21 form one value, low word first, which is then multiplied by 4;
                ' words 3000 and 0 give 12000, the figure used in the examples below.
                RatedSpeed = (Axis1_Parameters(20) And &HFFFF) + (Axis1_Parameters(21) And &HFFFF) * 65536
                RatedSpeed = RatedSpeed * 4
            Case 2
                RatedSpeed = (Axis2_Parameters(20) And &HFFFF) + (Axis2_Parameters(21) And &HFFFF) * 65536
                RatedSpeed = RatedSpeed * 4
        End Select

        Dim StringRadius As String = Radius.Text
        ' Dots become the current culture's decimal separator before CDbl/CDec.
        StringRadius = StringRadius.Replace(".", Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator)

        Dim StringGearRatio As String = GearRatio.Text
        StringGearRatio = StringGearRatio.Replace(".", Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator)

        Select Case index

            Case 1

                ' The gear ratio goes in hundredths, as in the cases below, so the integer fields
                ' keep it whole: 2.5 gives 100 over 250.
                VelNumNumericUpDown.Text = 100

                VelDenNumericUpDown.Text = CUInt(CDbl(StringGearRatio) * 100)

            Case 2

                ' RatedSpeed 12000 and gear 2 give 24000 over 60; a fractional gear ratio can
                ' leave a fractional numerator text.
                VelNumNumericUpDown.Text = RatedSpeed * CDbl(StringGearRatio)

                VelDenNumericUpDown.Text = 60

            Case 3

                ' 12000 / 2π = 1909.86, times 100 and rounded by CUInt gives 190986, and gear 2
                ' makes it 381972 over 100.
                VelNumNumericUpDown.Text = CUInt(RatedSpeed / (2 * Math.PI) * 100) * CDbl(StringGearRatio)

                VelDenNumericUpDown.Text = 100

            Case 4

                ' Radius_Check reports only through InfoText, so the next line detects failure by
                ' comparing that exact text; both strings must stay identical.
                Radius_Check()
                If InfoText.Text = "Can't correctly evaluate conversion factors" Then Exit Sub

                ' The diameter is halved to a radius and divided by 1000: diameter 100 and gear 1
                ' give 12000 / (2π × 0.05) = 38197.19, times 100 rounds to 3819719 over 100.
                VelNumNumericUpDown.Text = CUInt((RatedSpeed / ((2 * (Math.PI) * ((CDec(StringRadius) / 2) / 1000))) * CDec(StringGearRatio)) * 100)

                VelDenNumericUpDown.Text = 100

            Case 5

                Radius_Check()
                If InfoText.Text = "Can't correctly evaluate conversion factors" Then Exit Sub

                ' Same as index 4 without the division by 1000, so a diameter of 0.1 gives the
                ' same 3819719 that 100 gives there.
                VelNumNumericUpDown.Text = CUInt((RatedSpeed / ((2 * (Math.PI) * (CDec(StringRadius) / 2))) * CDec(StringGearRatio)) * 100)

                VelDenNumericUpDown.Text = 100

        End Select

    End Sub

    ''' <summary>
    ''' Flags a diameter of zero or less by setting the shared error text, and clears InfoText only
    ''' when it holds that error text, so other status messages survive a passing check. It reads
    ''' Radius.Text with CDec as typed, without the dot replacement the callers apply.
    ''' </summary>
    Private Sub Radius_Check()

        'Radius zero Check
        If CDec(Radius.Text) <= 0 Then
            MsgBox("Diameter value not permitted, please check")
            InfoText.Text = "Can't correctly evaluate conversion factors"
        ElseIf InfoText.Text = "Can't correctly evaluate conversion factors" Then
            InfoText.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Same structure as Velocity_Conversion for the position pair, except that index 2 uses a
    ''' denominator of 1 instead of 60 and every numerator goes through CUInt, so the field always
    ''' gets a whole number.
    ''' </summary>
    Private Sub Position_Conversion(index As UShort)

        Dim RatedSpeed As UInteger

        'Gear ratio and Radius
        Select Case Type
            Case 1
                RatedSpeed = ((Axis1_Parameters(20) And &HFFFF) + (Axis1_Parameters(21) And &HFFFF) * 65536) * 4
            Case 2
                RatedSpeed = ((Axis2_Parameters(20) And &HFFFF) + (Axis2_Parameters(21) And &HFFFF) * 65536) * 4
        End Select

        Dim StringRadius As String = Radius.Text
        StringRadius = StringRadius.Replace(".", Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator)

        Dim StringGearRatio As String = GearRatio.Text
        StringGearRatio = StringGearRatio.Replace(".", Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator)

        Select Case index

            Case 1

                ' As in the velocity case, the gear ratio goes in hundredths.
                PosNumNumericUpDown.Text = 100

                PosDenNumericUpDown.Text = CUInt(CDbl(StringGearRatio) * 100)

            Case 2

                ' RatedSpeed 12000 and gear 1.5 give 18000 over 1.
                PosNumNumericUpDown.Text = CUInt(RatedSpeed * CDbl(StringGearRatio))

                PosDenNumericUpDown.Text = 1

            Case 3

                ' The per-2π value is rounded before the gear ratio is applied and the product is
                ' rounded again: gear 1.5 gives 190986 × 1.5 = 286479.
                PosNumNumericUpDown.Text = CUInt(CInt(CDec(RatedSpeed / (2 * Math.PI) * 100)) * CDbl(StringGearRatio))

                PosDenNumericUpDown.Text = 100

            Case 4

                Radius_Check()
                If InfoText.Text = "Can't correctly evaluate conversion factors" Then Exit Sub

                ' Decimal.Parse follows the current culture, so it depends on the dot having been
                ' swapped for the culture's separator above; diameter 100 again gives 3819719 over
                ' 100.
                PosNumNumericUpDown.Text = CUInt(CDec((RatedSpeed / (2 * (Math.PI) * (Decimal.Parse(StringRadius) / 2) / 1000)) * Decimal.Parse(StringGearRatio) * 100))

                PosDenNumericUpDown.Text = 100

            Case 5

                Radius_Check()
                If InfoText.Text = "Can't correctly evaluate conversion factors" Then Exit Sub

                PosNumNumericUpDown.Text = CUInt(CDec((RatedSpeed / (2 * (Math.PI) * (Decimal.Parse(StringRadius) / 2))) * Decimal.Parse(StringGearRatio) * 100))

                PosDenNumericUpDown.Text = 100

        End Select

    End Sub

    ''' <summary>
    ''' Mirrors Velocity_Conversion for the acceleration pair, including the 60 denominator at index
    ''' 2, but uses the Decimal.Parse forms of Position_Conversion at indexes 4 and 5.
    ''' </summary>
    Private Sub Acceleration_Conversion(index As UShort)

        Dim RatedSpeed As UInteger

        'Gear ratio and Radius
        Select Case Type
            Case 1
                RatedSpeed = ((Axis1_Parameters(20) And &HFFFF) + (Axis1_Parameters(21) And &HFFFF) * 65536) * 4
            Case 2
                RatedSpeed = ((Axis2_Parameters(20) And &HFFFF) + (Axis2_Parameters(21) And &HFFFF) * 65536) * 4
        End Select

        Dim StringRadius As String = Radius.Text
        StringRadius = StringRadius.Replace(".", Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator)

        Dim StringGearRatio As String = GearRatio.Text
        StringGearRatio = StringGearRatio.Replace(".", Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator)

        Select Case index

            Case 1

                AccNumNumericUpDown.Text = 100

                AccDenNumericUpDown.Text = CUInt(CDbl(StringGearRatio) * 100)

            Case 2

                AccNumNumericUpDown.Text = RatedSpeed * CDbl(StringGearRatio)

                AccDenNumericUpDown.Text = 60

            Case 3

                ' CDec keeps the fraction and CUInt rounds it before the gear ratio is applied, so
                ' gear 2 again gives 381972 over 100.
                AccNumNumericUpDown.Text = CUInt(CDec(RatedSpeed / (2 * Math.PI) * 100)) * CDbl(StringGearRatio)

                AccDenNumericUpDown.Text = 100

            Case 4

                Radius_Check()
                If InfoText.Text = "Can't correctly evaluate conversion factors" Then Exit Sub

                AccNumNumericUpDown.Text = CUInt(CDec((RatedSpeed / (2 * (Math.PI) * (Decimal.Parse(StringRadius) / 2) / 1000)) * Decimal.Parse(StringGearRatio) * 100))

                AccDenNumericUpDown.Text = 100

            Case 5

                Radius_Check()
                If InfoText.Text = "Can't correctly evaluate conversion factors" Then Exit Sub

                AccNumNumericUpDown.Text = CUInt(CDec((RatedSpeed / (2 * (Math.PI) * (Decimal.Parse(StringRadius) / 2))) * Decimal.Parse(StringGearRatio) * 100))

                AccDenNumericUpDown.Text = 100

        End Select

    End Sub

    Private Sub HelpGRatioConvFacButton_Click(sender As Object, e As EventArgs) Handles HelpGRatioConvFacButton.Click

        HelpPosConvFac.Text = "Gear Ratio Help"
        ' Reuses the position help window, so this replaces the position help if that was showing.
        HelpPosConvFac.PictureBoxConvFacHelp.Image = My.Resources.Gear_Ratio
        HelpPosConvFac.Show()

    End Sub

    Private Sub GearRatio_EditValueChanged(sender As Object, e As EventArgs) Handles GearRatio.EditValueChanged

        ' CInt rounds, so a gear ratio of 0.4 becomes 0 and is rejected, and empty or
        ' non-numeric text is ignored.
        ' Reload_Window restores the factor fields from the parameter arrays, not the gear ratio
        ' field.
        If Not IsNumeric(GearRatio.Text) Then Exit Sub
        If CInt(GearRatio.Text) = 0 Then
            MsgBox("Not permitted value")
            InfoText.Text = "Gear factor value not permitted"
            Reload_Window()
            Exit Sub
        End If

        'Position conversion. check if a selection is mande
        If UnitPos_Selection.SelectedIndex <> -1 Then
            ' Recomputes the pairs in position, velocity, acceleration order with the new ratio;
            ' nothing is sent to the drive.
            Position_Conversion(UnitPos_Selection.SelectedIndex)
        Else
            ' The three selection checks overwrite one another's message, so only the last one
            ' stays on screen.
            InfoText.Text = "No position Unit is selected"
        End If

        'Velocity conversion. check if a selection is mande
        If UnitVel_Selection.SelectedIndex <> -1 Then
            Velocity_Conversion(UnitVel_Selection.SelectedIndex)
        Else
            InfoText.Text = "No velocity Unit is selected"
        End If

        'Acceleration conversion. check if a selection is mande
        If UnitAcc_Selection.SelectedIndex <> -1 Then
            Acceleration_Conversion(UnitAcc_Selection.SelectedIndex)
        Else
            InfoText.Text = "No acceleration Unit is selected"
        End If

    End Sub

    ''' <summary>
    ''' Recalculates every pair that has a unit selected whenever the diameter changes to a usable
    ''' value, using the same three steps as the gear ratio handler.
    ''' </summary>
    Private Sub Radius_EditValueChanged(sender As Object, e As EventArgs) Handles Radius.EditValueChanged

        If Not IsNumeric(Radius.Text) Then Exit Sub
        ' A negative diameter is rejected, zero is ignored without a message, and a positive one
        ' recomputes the pairs. CInt rounds first, so 0.4 counts as zero and changes nothing,
        ' while Radius_Check inside the routines tests the unrounded value.
        If CInt(Radius.Text) < 0 Then
            MsgBox("Not permitted value")
            InfoText.Text = "Diameter value not permitted"
            Exit Sub
        ElseIf CInt(Radius.Text) > 0 Then

            'Position conversion. check if a selection is mande
            If UnitPos_Selection.SelectedIndex <> -1 Then
                Position_Conversion(UnitPos_Selection.SelectedIndex)
            Else
                InfoText.Text = "No position Unit is selected"
            End If

            'Velocity conversion. check if a selection is mande
            If UnitVel_Selection.SelectedIndex <> -1 Then
                Velocity_Conversion(UnitVel_Selection.SelectedIndex)
            Else
                InfoText.Text = "No velocity Unit is selected"
            End If

            'Acceleration conversion. check if a selection is mande
            If UnitAcc_Selection.SelectedIndex <> -1 Then
                Acceleration_Conversion(UnitAcc_Selection.SelectedIndex)
            Else
                InfoText.Text = "No acceleration Unit is selected"
            End If

        End If

    End Sub

#End Region

End Class
