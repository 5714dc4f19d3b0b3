Module Fault_Management

    ''' <summary>
    ''' Six enable flags, one per name; nothing in this module reads them, and DisableFaults clears
    ''' all of them at once.
    ''' </summary>
    Public WELVINIA_FaultDetectionEn As Boolean = False
    Public DUETCanOpen_FaultDetectionEn As Boolean = False
    Public DuetProfiNet_FaultDetectionEn As Boolean = False
    Public DuetECS_FaultDetectionEn As Boolean = False
    Public DMRPC_FaultDetectionEn As Boolean = False
    Public DuetEthernetIP_FaultDetectionEn As Boolean = False

    ''' <summary>
    ''' Builds the status text for one axis and cycles through its active faults so each one stays
    ''' on screen for about two seconds. The per-axis counter and index persist outside this call,
    ''' so the timing counts calls and assumes one call per MainForm.Timer tick. When faults are
    ''' present and Axis is neither 1 nor 2, the result is just the axis number as text.
    ''' </summary>
    Public Function Fault_To_String(ByVal Fault_Register As Integer, ByVal Axis As Integer) As String
        Dim Fault_Array As New ArrayList
        Fault_Detection(Fault_Register, Fault_Array)
        ' With no faults, that axis's counter and index are cleared so the next fault list starts
        ' from its first entry.
        If Fault_Array.Count = 0 Then 'Se non ho errori resetto le variabili statiche a 0
            Select Case Axis
                Case 1
                    Fault_Counter_Axis1 = 0
                    Fault_Index_Axis1 = 0
                Case 2
                    Fault_Counter_Axis2 = 0
                    Fault_Index_Axis2 = 0
            End Select
            Return "[" & 0 & "/" & 0 & "] " & " Servo Ready"
        End If

        Fault_To_String = CStr(Axis)
        Select Case Axis
            Case 1
                ' A counter of -1 marks the first call after faults appear; counting then starts
                ' from 0.
                If Fault_Counter_Axis1 = -1 Then 'Serve solo all’inizio di tutto quando scopro che c’è un errore
                    Fault_Counter_Axis1 = 0
                    Fault_To_String = "[" & 1 & "/" & Fault_Array.Count & "] " & Fault_Array.Item(0)
                End If
                Fault_Counter_Axis1 += 1
                ' This is the threshold in calls. With a 100 ms interval, 2*1000/100+1 = 21, so
                ' the shown fault advances on the 22nd call, roughly 2.2 s. The division is
                ' floating-point, so a 300 ms interval gives 7.67 and the fault advances on call
                ' 8.
                If Fault_Counter_Axis1 > (2 * 1000 / MainForm.Timer.Interval) + 1 Then
                    ' At the last entry the index wraps back to the first; otherwise it steps to
                    ' the next fault.
                    If Fault_Index_Axis1 >= Fault_Array.Count - 1 Then 'Serve per aggiornarmi all’errore successivo nell’array di errori se la frequenza del timer non è un multiplo del secondo
                        Fault_Index_Axis1 = 0
                    Else
                        Fault_Index_Axis1 += 1
                    End If
                    Fault_Counter_Axis1 = 0
                    Fault_To_String = "[" & Fault_Index_Axis1 + 1 & "/" & Fault_Array.Count & "] " & Fault_Array.Item(Fault_Index_Axis1)
                Else
                    ' Resets an index left past the end when the fault list has shrunk since the
                    ' previous call.
                    If Fault_Index_Axis1 >= Fault_Array.Count Then 'Serve per aggiornarmi all’errore successivo nell’array di errori se la frequenza del timer non è un multiplo del secondo
                        Fault_Index_Axis1 = 0
                    End If
                    Fault_To_String = "[" & Fault_Index_Axis1 + 1 & "/" & Fault_Array.Count & "] " & Fault_Array.Item(Fault_Index_Axis1)
                End If
                ' The error icon is set on both forms on every call that has faults.
                MainForm.Ax1StatusPictureBox.Image = My.Resources.icons8_errore_96
                Axis1Run.AxStatusPictureBox.Image = My.Resources.icons8_errore_96

            Case 2
                If Fault_Counter_Axis2 = -1 Then 'Serve solo all’inizio di tutto quando scopro che c’è un errore
                    Fault_Counter_Axis2 = 0
                    Fault_To_String = "[" & 1 & "/" & Fault_Array.Count & "] " & Fault_Array.Item(Fault_Counter_Axis2)
                End If
                Fault_Counter_Axis2 += 1
                ' Same rotation as axis 1, kept with its own counter and index.
                If Fault_Counter_Axis2 > (2 * 1000 / MainForm.Timer.Interval) + 1 Then
                    If Fault_Index_Axis2 >= Fault_Array.Count - 1 Then 'Serve per aggiornarmi all’errore successivo nell’array di errori se la frequenza del timer non è un multiplo del secondo
                        Fault_Index_Axis2 = 0
                    Else
                        Fault_Index_Axis2 += 1
                    End If
                    Fault_Counter_Axis2 = 0
                    Fault_To_String = "[" & Fault_Index_Axis2 + 1 & "/" & Fault_Array.Count & "] " & Fault_Array.Item(Fault_Index_Axis2)
                Else
                    If Fault_Index_Axis2 >= Fault_Array.Count Then 'Serve per aggiornarmi all’errore successivo nell’array di errori se la frequenza del timer non è un multiplo del secondo
                        Fault_Index_Axis2 = 0
                    End If
                    Fault_To_String = "[" & Fault_Index_Axis2 + 1 & "/" & Fault_Array.Count & "] " & Fault_Array.Item(Fault_Index_Axis2)
                End If
                MainForm.Ax2StatusPictureBox.Image = My.Resources.icons8_errore_96
                Axis2Run.AxStatusPictureBox.Image = My.Resources.icons8_errore_96

        End Select
    End Function

    ''' <summary>
    ''' Appends one MotorDrive_Faults entry for each set bit among bits 0 to 15, in ascending bit
    ''' order. Higher bits are ignored, and the list is appended to, not cleared. For example,
    ''' register &amp;H0005 adds entries 0 and 2.
    ''' </summary>
    Public Sub Fault_Detection(ByVal Fault_Register As Integer, ByVal FaultArray As ArrayList)

        If ((Fault_Register And &H1) = &H1) Then FaultArray.Add(MotorDrive_Faults(0))
        If ((Fault_Register And &H2) = &H2) Then FaultArray.Add(MotorDrive_Faults(1))
        If ((Fault_Register And &H4) = &H4) Then FaultArray.Add(MotorDrive_Faults(2))
        If ((Fault_Register And &H8) = &H8) Then FaultArray.Add(MotorDrive_Faults(3))
        If ((Fault_Register And &H10) = &H10) Then FaultArray.Add(MotorDrive_Faults(4))
        If ((Fault_Register And &H20) = &H20) Then FaultArray.Add(MotorDrive_Faults(5))
        If ((Fault_Register And &H40) = &H40) Then FaultArray.Add(MotorDrive_Faults(6))
        If ((Fault_Register And &H80) = &H80) Then FaultArray.Add(MotorDrive_Faults(7))


        ' The upper byte of the 16-bit register maps to entries 8 to 15.
        If ((Fault_Register And &H100) = &H100) Then FaultArray.Add(MotorDrive_Faults(8))
        If ((Fault_Register And &H200) = &H200) Then FaultArray.Add(MotorDrive_Faults(9))
        If ((Fault_Register And &H400) = &H400) Then FaultArray.Add(MotorDrive_Faults(10))
        If ((Fault_Register And &H800) = &H800) Then FaultArray.Add(MotorDrive_Faults(11))
        If ((Fault_Register And &H1000) = &H1000) Then FaultArray.Add(MotorDrive_Faults(12))
        If ((Fault_Register And &H2000) = &H2000) Then FaultArray.Add(MotorDrive_Faults(13))
        If ((Fault_Register And &H4000) = &H4000) Then FaultArray.Add(MotorDrive_Faults(14))
        If ((Fault_Register And &H8000) = &H8000) Then FaultArray.Add(MotorDrive_Faults(15))

    End Sub

    ''' <summary>
    ''' Uses the same bit-to-entry mapping as Fault_Detection but returns one string joined with "
    ''' &amp; ". A register of 6 gives entries 1 and 2 joined, and 0 gives an empty string.
    ''' </summary>
    Public Function Fault_Decode(ByVal Fault_Register As Integer) As String
        Dim FaultArray As New List(Of String)
        For i = 0 To 15
            ' The masked Integer counts as True when nonzero, so only bit i is tested.
            If (Fault_Register And 1 << i) Then
                FaultArray.Add(MotorDrive_Faults(i))
            End If
        Next
        Fault_Decode = String.Join(" & ", FaultArray)
    End Function

    ''' <summary>
    ''' Clears all six enable flags declared at the top of the module.
    ''' </summary>
    Public Sub DisableFaults()
        WELVINIA_FaultDetectionEn = False
        DUETCanOpen_FaultDetectionEn = False
        DuetProfiNet_FaultDetectionEn = False
        DuetECS_FaultDetectionEn = False
        DMRPC_FaultDetectionEn = False
        DuetEthernetIP_FaultDetectionEn = False
    End Sub
End Module
