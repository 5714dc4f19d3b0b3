' Runs the homing page for one of two axes over Modbus registers. It edits the homing parameters,
' selects the homing method, starts and stops homing, and shows the homing status. First_Load
' picks the register bases from FunctionsAndVariable.Type and fills the fields from the cached
' axis parameter arrays; Load builds the method list from the Homing_Mode enum before calling it.
' Each parameter control's TabIndex doubles as its register offset from the axis parameter base,
' both for reading and for writing. Showing the page starts a one-second background loop that
' turns the cached status word into text, and hiding the page cancels that loop.
Imports DevExpress.XtraEditors

Public Class Homing
    ' Method Selection
    Private HomingMode() As String
    ''' <summary>
    ''' Parallel to HomingMode: position i holds the method number of the name at position i, which
    ''' is the value written to and read back from the device.
    ''' </summary>
    Private HomingType() As Integer
    ' Register Address
    Private AddressOffeset As Integer
    ''' <summary>
    ''' Base of the axis output registers, 668 for axis 1 and 718 for axis 2. Only offset 2 is read,
    ''' by the Start and Stop handlers.
    ''' </summary>
    Private m_BaseOutput As Integer
    ''' <summary>
    ''' Base of the axis input registers, 540 or 590, where the start, stop and reset signals are
    ''' written at offsets 6, 7, 9 and ResetAbsPOS.TabIndex.
    ''' </summary>
    Private m_BaseInput As Integer
    ' Create a new CancellationTokenSource instance
    Private HomingTaskcts As System.Threading.CancellationTokenSource
    Sub New()
        ' Questa chiamata è richiesta dalla finestra di progettazione.
        InitializeComponent()
        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().

    End Sub

    ''' <summary>
    ''' Opens a non-modal help window with the homing diagram; each click creates a new window.
    ''' </summary>
    Private Sub Help_Homing_Click(sender As Object, e As EventArgs) Handles Help_Homing.Click
        Dim HelpForm As New CustomHelpBox()
        HelpForm.Text = "Functional Description"
        ' Set the PictureBox's Image to your picture
        HelpForm.PictureBoxConvFacHelp.Image = My.Resources.Help_Homing ' Assuming the image is in My.Resources
        HelpForm.Show()
    End Sub

    Private Sub Homing_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' GetNames and GetValues return members in the same order, sorted by value read as
        ' unsigned, so the two arrays stay parallel and the negative methods come after all
        ' positive ones.
        HomingMode = [Enum].GetNames(GetType(Homing_Mode))
        HomingType = [Enum].GetValues(GetType(Homing_Mode))
        HomeTypeSelection.Items.Clear()
        ' Items 0 to 31 are the positive methods in ascending order, so a combo index equals its
        ' HomingMode index; the Case ranges in HomeTypeSelection_SelectedIndexChanged depend on
        ' this. The leading underscore becomes a leading space, giving for example " 17 Homing
        ' without an index pulse".
        HomeTypeSelection.Items.Add(HomingMode(0).Replace("_"c, " "c))
        HomeTypeSelection.Items.Add(HomingMode(1).Replace("_"c, " "c))
        HomeTypeSelection.Items.Add(HomingMode(2).Replace("_"c, " "c))
        HomeTypeSelection.Items.Add(HomingMode(3).Replace("_"c, " "c))
        HomeTypeSelection.Items.Add(HomingMode(4).Replace("_"c, " "c))
        HomeTypeSelection.Items.Add(HomingMode(5).Replace("_"c, " "c))
        HomeTypeSelection.Items.Add(HomingMode(6).Replace("_"c, " "c))
        HomeTypeSelection.Items.Add(HomingMode(7).Replace("_"c, " "c))
        HomeTypeSelection.Items.Add(HomingMode(8).Replace("_"c, " "c))
        HomeTypeSelection.Items.Add(HomingMode(9).Replace("_"c, " "c))
        HomeTypeSelection.Items.Add(HomingMode(10).Replace("_"c, " "c))
        HomeTypeSelection.Items.Add(HomingMode(11).Replace("_"c, " "c))
        HomeTypeSelection.Items.Add(HomingMode(12).Replace("_"c, " "c))
        HomeTypeSelection.Items.Add(HomingMode(13).Replace("_"c, " "c))
        HomeTypeSelection.Items.Add(HomingMode(14).Replace("_"c, " "c))
        HomeTypeSelection.Items.Add(HomingMode(15).Replace("_"c, " "c))
        HomeTypeSelection.Items.Add(HomingMode(16).Replace("_"c, " "c))
        HomeTypeSelection.Items.Add(HomingMode(17).Replace("_"c, " "c))
        HomeTypeSelection.Items.Add(HomingMode(18).Replace("_"c, " "c))
        HomeTypeSelection.Items.Add(HomingMode(19).Replace("_"c, " "c))
        HomeTypeSelection.Items.Add(HomingMode(20).Replace("_"c, " "c))
        HomeTypeSelection.Items.Add(HomingMode(21).Replace("_"c, " "c))
        HomeTypeSelection.Items.Add(HomingMode(22).Replace("_"c, " "c))
        HomeTypeSelection.Items.Add(HomingMode(23).Replace("_"c, " "c))
        HomeTypeSelection.Items.Add(HomingMode(24).Replace("_"c, " "c))
        HomeTypeSelection.Items.Add(HomingMode(25).Replace("_"c, " "c))
        HomeTypeSelection.Items.Add(HomingMode(26).Replace("_"c, " "c))
        HomeTypeSelection.Items.Add(HomingMode(27).Replace("_"c, " "c))
        HomeTypeSelection.Items.Add(HomingMode(28).Replace("_"c, " "c))
        HomeTypeSelection.Items.Add(HomingMode(29).Replace("_"c, " "c))
        HomeTypeSelection.Items.Add(HomingMode(30).Replace("_"c, " "c))
        HomeTypeSelection.Items.Add(HomingMode(31).Replace("_"c, " "c))
        ' These two entries carry their method number in front of the name. The names list -18
        ' before -17, so they are taken by name; the prefix is dropped again to look them up.
        HomeTypeSelection.Items.Add("-17 " & NameOf(Homing_Mode.Negative_Stop_Homing).Replace("_"c, " "c))
        HomeTypeSelection.Items.Add("-18 " & NameOf(Homing_Mode.Positive_Stop_Homing).Replace("_"c, " "c))
        ' The last name, which First_Load shows for a method the drive holds and this list does not;
        ' choosing it writes nothing.
        HomeTypeSelection.Items.Add(HomingMode(HomingMode.Length - 1).Replace("_"c, " "c))

        ' Esegui la propagazione del testo ai controlli di tipo TextBox
        First_Load()

        ' Aggiungi l'handler dell'evento KeyDown a tutti i controlli della tabella
        For Each ctrl As Control In HomingParamTable.Controls
            ' Every control in the table gets the handler, but DetectValueChange acts only on
            ' TextEdit controls.
            AddHandler ctrl.KeyDown, AddressOf DetectValueChange
        Next
    End Sub

    ''' <summary>
    ''' Writes one parameter to the device when Return is pressed in a TextEdit while the page is
    ''' visible and connected. The target is the axis parameter base plus the control's TabIndex,
    ''' the same offset First_Load uses to read Axis1_Parameters or Axis2_Parameters, so a control's
    ''' TabIndex must stay equal to its parameter offset.
    ''' </summary>
    Private Sub DetectValueChange(ByVal sender As Object, ByVal e As KeyEventArgs)
        'Check id CAN Open
        If Me.Visible = True AndAlso m_CONNECTED AndAlso e.KeyCode = Keys.Return Then
            ' The full type name is compared exactly, so controls of a type derived from TextEdit
            ' are ignored.
            If sender.GetType().FullName = "DevExpress.XtraEditors.TextEdit" Then
                ' Esegui l'azione desiderata qui
                Dim TextEditCtrl As TextEdit = sender
                TextEditCtrl.Text.Replace(".", ",")
                ' Empty or non-numeric text writes nothing.
                If Not IsNumeric(TextEditCtrl.Text) Then Exit Sub
                ' Both axis types run the same writes; only AddressOffeset, set by First_Load,
                ' tells them apart. Any other Type value writes nothing.
                Select Case FunctionsAndVariable.Type
                    Case 1
                        ' Offsets 60, 68 and 69 go into one register; the rest go as a low word at
                        ' the offset and a high word at the next one. CInt rounds fractional text
                        ' to the nearest integer, to even on a tie, and throws on text beyond the
                        ' Integer range.
                        If TextEditCtrl.TabIndex = 60 Or TextEditCtrl.TabIndex = 68 Or TextEditCtrl.TabIndex = 69 Then
                            WriteSingleRegister(AddressOffeset + TextEditCtrl.TabIndex, CInt(TextEditCtrl.Text), MainForm)
                        Else
                            ' The value is split into two 16-bit words. 70000 gives low 70000 And
                            ' &HFFFF = 4464 and high 70000 >> 16 = 1. The shift keeps the sign, so
                            ' -1 gives 65535 in both words.
                            WriteSingleRegister(AddressOffeset + TextEditCtrl.TabIndex, CInt(TextEditCtrl.Text) And &HFFFF, MainForm)
                            WriteSingleRegister(AddressOffeset + TextEditCtrl.TabIndex + 1, (CInt(TextEditCtrl.Text) >> 16) And &HFFFF, MainForm)
                        End If
                    Case 2
                        If TextEditCtrl.TabIndex = 60 Or TextEditCtrl.TabIndex = 68 Or TextEditCtrl.TabIndex = 69 Then
                            WriteSingleRegister(AddressOffeset + TextEditCtrl.TabIndex, CInt(TextEditCtrl.Text), MainForm)
                        Else
                            WriteSingleRegister(AddressOffeset + TextEditCtrl.TabIndex, CInt(TextEditCtrl.Text) And &HFFFF, MainForm)
                            WriteSingleRegister(AddressOffeset + TextEditCtrl.TabIndex + 1, (CInt(TextEditCtrl.Text) >> 16) And &HFFFF, MainForm)
                        End If
                End Select
            End If
        End If

    End Sub

    ''' <summary>
    ''' Starts homing with a fixed signal sequence. Input offsets 7 and 6 are cleared, the value 6
    ''' is written to the axis parameter base, then offset 6 is set and finally offset 7. The writes
    ''' are 10 ms apart, with 100 ms before the last one when DUETEnable is set. The sleeps run on
    ''' the UI thread, so the form stalls for their length.
    ''' </summary>
    Private Sub StartButton_Click(sender As Object, e As EventArgs) Handles StartButton.Click
        Dim Output As Object = 0
        If m_CONNECTED Then ''' Check connection
            ' The value read is overwritten at once; the read only makes the sequence stop when
            ' ReadRegisters returns Nothing.
            Output = ReadRegisters(m_BaseOutput + 2, 1, MainForm)
            If Output Is Nothing Then Exit Sub
            Output(0) = 0
            WriteSingleRegister(m_BaseInput + 7, CInt(Output(0)), MainForm)
            Threading.Thread.Sleep(10)
            WriteSingleRegister(m_BaseInput + 6, CInt(Output(0)), MainForm)   ''' Homing Signal
            Threading.Thread.Sleep(10)
            WriteSingleRegister(AddressOffeset, 6, MainForm)      ''' Homing Signal
            Threading.Thread.Sleep(10)
            Output(0) = 1
            WriteSingleRegister(m_BaseInput + 6, CInt(Output(0)), MainForm)
            If DUETEnable Then
                Threading.Thread.Sleep(100)
            End If
            Output(0) = 1
            WriteSingleRegister(m_BaseInput + 7, CInt(Output(0)), MainForm)
        End If
    End Sub

    ''' <summary>
    ''' Stops homing. Offset 9 is set to 1 first, offsets 7 and 6 are cleared while it is held, and
    ''' then offset 9 is cleared again.
    ''' </summary>
    Private Sub StopButton_Click(sender As Object, e As EventArgs) Handles StopButton.Click
        Dim Output As Object = 0
        If m_CONNECTED Then ''' Check connection
            Output = ReadRegisters(m_BaseOutput + 2, 1, MainForm)
            If Output Is Nothing Then Exit Sub
            Output(0) = 0
            WriteSingleRegister(m_BaseInput + 9, CInt(1), MainForm)
            Threading.Thread.Sleep(10)
            WriteSingleRegister(m_BaseInput + 7, CInt(Output(0)), MainForm)
            Threading.Thread.Sleep(10)
            WriteSingleRegister(m_BaseInput + 6, CInt(Output(0)), MainForm)   ''' Homing Signal
            Threading.Thread.Sleep(10)
            WriteSingleRegister(m_BaseInput + 9, CInt(Output(0)), MainForm)
        End If
    End Sub

    ''' <summary>
    ''' Writes the chosen method to the register at the axis parameter base plus the combo's
    ''' TabIndex, then shows its diagram and text. Each branch turns the item text back into the
    ''' enum name by restoring the underscores, which works because enum names hold no spaces. For
    ''' example, " 17 Homing without an index pulse" becomes "_17_Homing_without_an_index_pulse",
    ''' found at index 14, and its value 17 is written.
    ''' </summary>
    Private Sub HomeTypeSelection_SelectedIndexChanged(sender As Object, e As EventArgs) Handles HomeTypeSelection.SelectedIndexChanged
        ' The Case ranges group combo indexes by diagram. Indexes 6 to 9 are methods 7 to 10, 14
        ' to 27 are methods 17 to 30, and 30 and 31 are methods 35 and 37. SelectedIndex -1
        ' matches no Case.
        Select Case HomeTypeSelection.SelectedIndex
            Case 0
                Dim selectedItem As String = HomeTypeSelection.SelectedItem
                Dim index = Array.IndexOf(HomingMode, selectedItem.Replace(" "c, "_"c))
                WriteSingleRegister(AddressOffeset + HomeTypeSelection.TabIndex, HomingType(index), MainForm)
                Homing_ModeDisplay.Image = My.Resources.Method_1
                TitleTextBox.Text = "Homing on the negative limit switch and index pulse"
                DescriptionTextBox.Text = "Using this method the initial direction of movement is leftward if the negative limit switch is inactive (here shown as low). The home position is at the first index pulse to the right of the position where the negative limit switch becomes inactive."
            Case 1
                Dim selectedItem As String = HomeTypeSelection.SelectedItem
                Dim index = Array.IndexOf(HomingMode, selectedItem.Replace(" "c, "_"c))
                WriteSingleRegister(AddressOffeset + HomeTypeSelection.TabIndex, HomingType(index), MainForm)
                Homing_ModeDisplay.Image = My.Resources.Method_2
                TitleTextBox.Text = "Homing on the positive limit switch and index pulse"
                DescriptionTextBox.Text = "Using this method the initial direction of movement is rightward if the positive limit switch is inactive (here shown as low). The position of home is at the first index pulse to the left of the position where the positive limit switch becomes inactive."
            Case 2, 3
                Dim selectedItem As String = HomeTypeSelection.SelectedItem
                Dim index = Array.IndexOf(HomingMode, selectedItem.Replace(" "c, "_"c))
                WriteSingleRegister(AddressOffeset + HomeTypeSelection.TabIndex, HomingType(index), MainForm)
                Homing_ModeDisplay.Image = My.Resources.Method_3_4
                TitleTextBox.Text = "Homing on the positive home switch and index pulse"
                DescriptionTextBox.Text = "Using methods 3 or 4 the initial direction of movement is dependent on the state of the home switch. The home position is at the index pulse to either to the left or the right of the point where the home switch changes state. If the initial position is sited so that the direction of movement must reverse during homing, the point at which the reversal takes place is anywhere after a change of state of the home switch."
            Case 4, 5
                Dim selectedItem As String = HomeTypeSelection.SelectedItem
                Dim index = Array.IndexOf(HomingMode, selectedItem.Replace(" "c, "_"c))
                WriteSingleRegister(AddressOffeset + HomeTypeSelection.TabIndex, HomingType(index), MainForm)
                Homing_ModeDisplay.Image = My.Resources.Method_5_6
                TitleTextBox.Text = "Homing on the negative home switch and index pulse"
                DescriptionTextBox.Text = "Using methods 5 or 6 the initial direction of movement is dependent on the state of the home switch. The home position is at the index pulse to either to the left or the right of the point where the home switch changes state. If the initial position is sited so that the direction of movement must reverse during homing, the point at which the reversal takes place is anywhere after a change of state of the home switch."
            Case 6 To 9
                Dim selectedItem As String = HomeTypeSelection.SelectedItem
                Dim index = Array.IndexOf(HomingMode, selectedItem.Replace(" "c, "_"c))
                WriteSingleRegister(AddressOffeset + HomeTypeSelection.TabIndex, HomingType(index), MainForm)
                Homing_ModeDisplay.Image = My.Resources.Method_7_10
                TitleTextBox.Text = "Homing on the home switch and index pulse"
                DescriptionTextBox.Text = "These methods use a home switch which is active over only portion of the travel, in effect the switch has a ‘momentary’ action as the axle's position sweeps past the switch. Using methods 7 to 10 the initial direction of movement is to the right, and using methods 11 to 14 the initial direction of movement is to the left except if the home switch is active at the start of the motion." & vbCrLf & "In this case the initial direction of motion is Dependent on the edge being sought. The home position is at the index pulse on either side of the rising or falling edges of the home switch, as shown in the following two diagrams. If the initial direction of movement leads away from the home switch, the drive must reverse on encountering the relevant limit switch."
            Case 10 To 13
                Dim selectedItem As String = HomeTypeSelection.SelectedItem
                Dim index = Array.IndexOf(HomingMode, selectedItem.Replace(" "c, "_"c))
                WriteSingleRegister(AddressOffeset + HomeTypeSelection.TabIndex, HomingType(index), MainForm)
                Homing_ModeDisplay.Image = My.Resources.Method_11_14
                TitleTextBox.Text = "Homing on the home switch and index pulse"
                DescriptionTextBox.Text = "These methods use a home switch which is active over only portion of the travel, in effect the switch has a ‘momentary’ action as the axle's position sweeps past the switch. Using methods 7 to 10 the initial direction of movement is to the right, and using methods 11 to 14 the initial direction of movement is to the left except if the home switch is active at the start of the motion." & vbCrLf & "In this case the initial direction of motion is Dependent on the edge being sought. The home position is at the index pulse on either side of the rising or falling edges of the home switch, as shown in the following two diagrams. If the initial direction of movement leads away from the home switch, the drive must reverse on encountering the relevant limit switch."
            Case 14 To 27
                Dim selectedItem As String = HomeTypeSelection.SelectedItem
                Dim index = Array.IndexOf(HomingMode, selectedItem.Replace(" "c, "_"c))
                WriteSingleRegister(AddressOffeset + HomeTypeSelection.TabIndex, HomingType(index), MainForm)
                Homing_ModeDisplay.Image = My.Resources.Method_17_30
                TitleTextBox.Text = "Homing without an index pulse"
                DescriptionTextBox.Text = "These methods are similar to methods 1 to 14 except that the home position is not dependent on the index pulse but only dependent on the relevant home or limit switch transitions. For example methods 19 and 20 are similar to methods 3 and 4 as shown in the following diagram."
            Case 28, 29
                Dim selectedItem As String = HomeTypeSelection.SelectedItem
                Dim index = Array.IndexOf(HomingMode, selectedItem.Replace(" "c, "_"c))
                WriteSingleRegister(AddressOffeset + HomeTypeSelection.TabIndex, HomingType(index), MainForm)
                Homing_ModeDisplay.Image = My.Resources.Method_33_34
                TitleTextBox.Text = "Homing on the index pulse"
                DescriptionTextBox.Text = "Using methods 33 or 34 the direction of homing is negative or positive respectively. The home position is at the index pulse found in the selected direction."
            Case 30, 31
                Dim selectedItem As String = HomeTypeSelection.SelectedItem
                Dim index = Array.IndexOf(HomingMode, selectedItem.Replace(" "c, "_"c))
                WriteSingleRegister(AddressOffeset + HomeTypeSelection.TabIndex, HomingType(index), MainForm)
                Homing_ModeDisplay.Image = Nothing
                TitleTextBox.Text = "Homing on the current position"
                DescriptionTextBox.Text = "In method 35 the current position is taken to be the home position."
            Case 32
                Dim selectedItem As String = HomeTypeSelection.SelectedItem
                ' Substring(4) strips the four-character prefix "-17 " before the lookup. Two enum
                ' names carry -17, and either position yields the same value.
                Dim index = Array.IndexOf(HomingMode, selectedItem.Substring(4).Replace(" "c, "_"c))
                WriteSingleRegister(AddressOffeset + HomeTypeSelection.TabIndex, HomingType(index), MainForm)
                Homing_ModeDisplay.Image = Nothing
                TitleTextBox.Text = "Negative Stop Homing"
                DescriptionTextBox.Text = "In method -17 the axis will move in negative direction and an homing is executed if the current is greater then homing current threshold for a time greater than homing current threshold time"
            Case 33
                Dim selectedItem As String = HomeTypeSelection.SelectedItem
                ' The "-18 " prefix is also four characters, so the same Substring(4) leaves
                ' "Positive Stop Homing".
                Dim index = Array.IndexOf(HomingMode, selectedItem.Substring(4).Replace(" "c, "_"c))
                WriteSingleRegister(AddressOffeset + HomeTypeSelection.TabIndex, HomingType(index), MainForm)
                Homing_ModeDisplay.Image = Nothing
                TitleTextBox.Text = "Positive Stop Homing"
                DescriptionTextBox.Text = "In method -18 the axis will move in positive direction and an homing is executed if the current is greater then homing current threshold for a time greater than homing current threshold time"
        End Select
    End Sub

    ''' <summary>
    ''' Values are the method numbers exchanged with the device. Names start with an underscore
    ''' because an identifier cannot begin with a digit, and the digits after it are what the list
    ''' shows. Negative_Stop_Homing and NOT_ADMITTED_VALUE share -17, so Array.IndexOf on HomingType
    ''' finds whichever of the two comes first.
    ''' </summary>
    Public Enum Homing_Mode
        _1_Homing_on_the_negative_limit_switch_and_index_pulse = 1
        _2_Homing_on_the_positive_limit_switch_and_index_pulse = 2
        _3_Homing_on_the_positive_home_switch_and_index_pulse = 3
        _4_Homing_on_the_positive_home_switch_and_index_pulse_2 = 4
        _5_Homing_on_the_negative_home_switch_and_index_pulse = 5
        _6_Homing_on_the_negative_home_switch_and_index_pulse_2 = 6
        _7_Homing_on_the_home_switch_and_index_pulse = 7
        _8_Homing_on_the_home_switch_and_index_pulse_2 = 8
        _9_Homing_on_the_home_switch_and_index_pulse_3 = 9
        _10_Homing_on_the_home_switch_and_index_pulse_4 = 10
        _11_Homing_on_the_home_switch_and_index_pulse_5 = 11
        _12_Homing_on_the_home_switch_and_index_pulse_6 = 12
        _13_Homing_on_the_home_switch_and_index_pulse_7 = 13
        _14_Homing_on_the_home_switch_and_index_pulse_8 = 14
        _17_Homing_without_an_index_pulse = 17
        _18_Homing_without_an_index_pulse_2 = 18
        _19_Homing_without_an_index_pulse_3 = 19
        _20_Homing_without_an_index_pulse_4 = 20
        _21_Homing_without_an_index_pulse_5 = 21
        _22_Homing_without_an_index_pulse_6 = 22
        _23_Homing_without_an_index_pulse_7 = 23
        _24_Homing_without_an_index_pulse_8 = 24
        _25_Homing_without_an_index_pulse_9 = 25
        _26_Homing_without_an_index_pulse_10 = 26
        _27_Homing_without_an_index_pulse_11 = 27
        _28_Homing_without_an_index_pulse_12 = 28
        _29_Homing_without_an_index_pulse_13 = 29
        _30_Homing_without_an_index_pulse_14 = 30
        _33_Homing_on_the_index_pulse = 33
        _34_Homing_on_the_index_pulse_2 = 34
        _35_Homing_on_the_current_position = 35
        _37_Homing_on_the_current_position = 37
        Negative_Stop_Homing = -17
        Positive_Stop_Homing = -18
        NOT_ADMITTED_VALUE = -17
    End Enum

    ''' <summary>
    ''' Each time the page becomes visible while connected, it reloads the values and starts the
    ''' status loop; hiding the page stops the loop. The HomingMode check skips First_Load until
    ''' Load has built the enum arrays, because First_Load indexes them.
    ''' </summary>
    Private Sub Homing_VisibleChange(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            If m_CONNECTED Then
                If HomingMode IsNot Nothing Then
                    First_Load()
                End If
                ' The status loop starts even before the enum arrays exist, since it only needs
                ' HomeStatus and the cached outputs.
                StartHomingTask()
            End If
        Else
            StopHomingTask()
        End If
    End Sub

    ''' <summary>
    ''' Points the page at the axis chosen by FunctionsAndVariable.Type and fills the fields from
    ''' that axis's cached parameters. It then reads the current method from the device and selects
    ''' it. With any other Type value, the bases keep their earlier values.
    ''' </summary>
    Private Sub First_Load()
        Select Case FunctionsAndVariable.Type
            Case 1
                AddressOffeset = FunctionsAndVariable.Axis1AddressPar
                m_BaseOutput = 668
                m_BaseInput = 540
                ' Two 16-bit words combine as low + 65536 * high. For example, words 4464 and 1
                ' show 70000, the inverse of the split in DetectValueChange.
                HAcc.Text = Axis1_Parameters(HAcc.TabIndex) + (65536 * Axis1_Parameters(HAcc.TabIndex + 1))
                HSpeed1.Text = Axis1_Parameters(HSpeed1.TabIndex) + (65536 * Axis1_Parameters(HSpeed1.TabIndex + 1))
                HSpeed2.Text = Axis1_Parameters(HSpeed2.TabIndex) + (65536 * Axis1_Parameters(HSpeed2.TabIndex + 1))
                ' The offset comes from the same two words but passes through Build32 and
                ' SignedValueLong, unlike the three fields above.
                HOffset.Text = SignedValueLong(Build32(Axis1_Parameters(HOffset.TabIndex), Axis1_Parameters(HOffset.TabIndex + 1)))
                ' The timeout and the two current-threshold fields each come from a single
                ' register.
                HTimeout.Text = Axis1_Parameters(HTimeout.TabIndex)
                HomingCurrentThreshold.Text = Axis1_Parameters(HomingCurrentThreshold.TabIndex)
                HomingCurrentThresholdTime.Text = Axis1_Parameters(HomingCurrentThresholdTime.TabIndex)
            Case 2
                AddressOffeset = FunctionsAndVariable.Axis2AddressPar
                m_BaseOutput = 718
                m_BaseInput = 590
                HAcc.Text = Axis2_Parameters(HAcc.TabIndex) + (65536 * Axis2_Parameters(HAcc.TabIndex + 1))
                HSpeed1.Text = Axis2_Parameters(HSpeed1.TabIndex) + (65536 * Axis2_Parameters(HSpeed1.TabIndex + 1))
                HSpeed2.Text = Axis2_Parameters(HSpeed2.TabIndex) + (65536 * Axis2_Parameters(HSpeed2.TabIndex + 1))
                HOffset.Text = SignedValueLong(Build32(Axis2_Parameters(HOffset.TabIndex), Axis2_Parameters(HOffset.TabIndex + 1)))
                HTimeout.Text = Axis2_Parameters(HTimeout.TabIndex)
                HomingCurrentThreshold.Text = Axis2_Parameters(HomingCurrentThreshold.TabIndex)
                HomingCurrentThresholdTime.Text = Axis2_Parameters(HomingCurrentThresholdTime.TabIndex)
        End Select
        Dim valueArray As Object
        Dim index As Integer
        Try
            ' Reads the one method register at the same address that SelectedIndexChanged writes
            ' to.
            valueArray = ReadRegisters(AddressOffeset + HomeTypeSelection.TabIndex, 1, MainForm)
        Catch ex As Exception
            ' Only this message is logged, but any exception leaves the page as it was.
            If ex.Message = "No Response from Modbus Slave" Then
                MainForm.ModbusTextBox.AppendText("No Response from Modbus Slave" & Environment.NewLine)
            End If
            Exit Sub
        End Try
        ' ReadRegisters logs a failed read and returns Nothing; the page then stays as it was.
        If valueArray Is Nothing Then Exit Sub
        ' Clearing the box raises CheckedChanged only if it was checked, and that handler then
        ' writes 0 to the reset register.
        ResetAbsPOS.Checked = False
        ' The position of the device value in HomingType is also the position of its name in
        ' HomingMode.
        index = Array.IndexOf(HomingType, CInt(valueArray(0)))
        Try
            ' When the selection changes, SelectedIndexChanged runs and writes the mode back to
            ' the device, so loading the mode can also rewrite it.
            ' The stop-homing entries (negative methods) carry their number in front.
            HomeTypeSelection.SelectedItem = If(HomingType(index) < 0, HomingType(index) & " ", "") & HomingMode(index).Replace("_"c, " "c)
        Catch ex As Exception
            ' A device value missing from HomingType gives index -1, and HomingType(-1) throws. In
            ' that case the last enum name is selected instead.
            If TypeOf ex Is IndexOutOfRangeException Then
                HomeTypeSelection.SelectedItem = HomingMode(HomingMode.Length - 1).Replace("_"c, " "c)
            End If
            Exit Sub
        End Try


    End Sub

    ''' <summary>
    ''' Starts a loop on a pool thread that, once a second, shows the homing status cached in
    ''' Axis1_Outputs or Axis2_Outputs at HomeStatus.TabIndex. Any earlier source is cancelled
    ''' first, so an older loop does not keep updating the box alongside the new one.
    ''' </summary>
    Private Sub StartHomingTask()
        ' Stop any previous refresh task before starting a new one
        If HomingTaskcts IsNot Nothing Then HomingTaskcts.Cancel()
        ' Initialize the CancellationTokenSource
        HomingTaskcts = New Threading.CancellationTokenSource()
        Dim cancellationToken As Threading.CancellationToken = HomingTaskcts.Token
        Task.Run(Async Function()
                     ' A cancel during Task.Delay ends the loop through the exception Delay
                     ' throws; the While test catches a cancel that arrives between iterations.
                     While Not cancellationToken.IsCancellationRequested
                         ' Wait for the refresh interval, responsive to cancellation
                         Await Task.Delay(1000, HomingTaskcts.Token)
                         ' Ensure the form is still open and connected before updating
                         If Me.Visible AndAlso m_CONNECTED Then
                             ' Check the state of Homing. The loop runs on a pool thread, so the
                             ' status box is written on the UI thread, which Invoke waits for.
                             Select Case FunctionsAndVariable.Type
                                 Case 1
                                     ' The whole lambda, including the read of the cached output
                                     ' word, runs on the UI thread.
                                     Me.Invoke(Sub() HomeStatus.Text = Selection_HomingStatus(FunctionsAndVariable.Axis1_Outputs(HomeStatus.TabIndex)))
                                 Case 2
                                     'Axis2
                                     Me.Invoke(Sub() HomeStatus.Text = Selection_HomingStatus(FunctionsAndVariable.Axis2_Outputs(HomeStatus.TabIndex)))
                             End Select
                         End If
                     End While
                 End Function, cancellationToken)
    End Sub

    ''' <summary>
    ''' Public so code outside the page can stop the loop. It cancels, frees and clears the source,
    ''' and does nothing when no source exists.
    ''' </summary>
    Public Sub StopHomingTask()
        If HomingTaskcts IsNot Nothing Then
            HomingTaskcts.Cancel()
            HomingTaskcts.Dispose()
            HomingTaskcts = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Opens a non-modal help window describing the status codes; each click creates a new window.
    ''' </summary>
    Private Sub Help_HomingMode_Click(sender As Object, e As EventArgs) Handles Help_HomingMode.Click
        Dim HelpForm As New CustomHelpBox()
        HelpForm.Text = "Homing Status"
        ' Set the PictureBox's Image to your picture
        HelpForm.PictureBoxConvFacHelp.Image = My.Resources.Help_HomingMode ' Assuming the image is in My.Resources
        HelpForm.Show()
    End Sub

    ''' <summary>
    ''' Maps homing status codes 0 to 10 to their text; any other code returns Nothing.
    ''' </summary>
    Private Function Selection_HomingStatus(ByVal Index As Integer) As String
        Select Case Index
            Case 0
                Return "Homing Idle"
            Case 1
                Return "Homing Moving to Switch"
            Case 2
                Return "Homing Moving from Switch"
            Case 3
                Return "Homing Moving from Limit Switch"
            Case 4
                Return "Homing Moving to Zero"
            Case 5
                Return "Homing Halted"
            Case 6
                Return "Homing Timeout"
            Case 7
                Return "Homing Error"
            Case 8
                Return "Homing Attained"
            Case 9
                Return "Homing Completing"
            Case 10
                Return "Homing Completed"
        End Select
        Return Nothing
    End Function

    ''' <summary>
    ''' Rereads the fields and the method register on demand, without the visibility and connection
    ''' checks of Homing_VisibleChange.
    ''' </summary>
    Private Sub RefreshButton_Click(sender As Object, e As EventArgs) Handles RefreshButton.Click
        First_Load()
    End Sub

    ''' <summary>
    ''' Writes 1 while the box is checked and 0 when it is cleared, to the input register at
    ''' m_BaseInput plus the box's TabIndex. With no connection, only the box on screen changes.
    ''' </summary>
    Private Sub ResetAbsPOS_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ResetAbsPOS.CheckedChanged
        If ResetAbsPOS.Checked Then
            If m_CONNECTED Then
                Dim Output = 1
                WriteSingleRegister(m_BaseInput + ResetAbsPOS.TabIndex, CInt(Output), MainForm)
            End If
        Else
            If m_CONNECTED Then
                Dim Output = 0
                WriteSingleRegister(m_BaseInput + ResetAbsPOS.TabIndex, CInt(Output), MainForm)
            End If
        End If
    End Sub

End Class
