' Shows and edits the phasing settings of one axis, and refreshes them periodically while phasing
' is enabled. On load, [Type] picks the axis register offset, then Update_DATA fills the controls
' from the parameter arrays. Each control's TabIndex serves as its register index. Setting
' EnableUP to TRUE pauses the selected axis gauge timers and starts a background loop that
' refreshes every 100 ms. Setting it to anything else stops the loop, restores those timers and
' reads the resulting phase back from the device.
Imports DevExpress.XtraGauges.Core.Base
Imports System.Diagnostics.CodeAnalysis
Imports System.Math

Public Class PhasingForm
    ''' <summary>
    ''' Added to TabIndex-based addresses for axis registers; it stays 0 when [Type] is neither 1
    ''' nor 2.
    ''' </summary>
    Dim AddressOffeset As Integer
    ''' <summary>
    ''' Nothing whenever no refresh loop has been started or it has been stopped.
    ''' </summary>
    Private phasingTaskCancellation As Threading.CancellationTokenSource
    ''' <summary>
    ''' Lets the disable path restore gauge timers only when enabling had paused them.
    ''' </summary>
    Public PhasingIsRunning As Boolean = False
    Dim Phasing_TimeCounter As Integer = 0

    Private Sub PhasingForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Select Case [Type]
            Case 1
                AddressOffeset = Axis1AddressPar
            Case 2
                AddressOffeset = Axis2AddressPar
        End Select
        Update_DATA()
    End Sub
    Private Sub Update_DATA()
        EnableUP.SelectedIndex = Generic_Parameters(EnableUP.TabIndex)
        UPType.SelectedIndex = Generic_Parameters(UPType.TabIndex)
        ' The stored selection is 1-based and the list index 0-based, so a stored 1 selects index
        ' 0; UPAxisSel_SelectedIndexChanged adds the 1 back on write.
        UPAxisSel.SelectedIndex = Generic_Parameters(UPAxisSel.TabIndex) - 1
        ' The parameters of the axis the form is open for: axis 2's for Type 2, else axis 1's.
        Dim Pars() As Integer = If([Type] = 2, Axis2_Parameters, Axis1_Parameters)
        ' Only the low 16 bits are kept, so a stored 70000 shows as 4464 and -1 as 65535.
        PosFeedbackPhase.Text = Pars(PosFeedbackPhase.TabIndex) And 65535
        Phasing_ArcScaleComponent.Value = Pars(PosFeedbackPhase.TabIndex) And 65535
        Actual_PosPhase.Text = "Actual position feedback phase: " & PosFeedbackPhase.Text & " deg"
    End Sub

    Private Sub EnableUP_SelectedIndexChanged(sender As Object, e As EventArgs) Handles EnableUP.SelectedIndexChanged
        ' Device writes and timer changes happen only while connected and while this form is
        ' visible.
        If m_CONNECTED And Me.Visible Then
            WriteSingleRegister(EnableUP.TabIndex, EnableUP.SelectedIndex, MainForm)
            If EnableUP.SelectedItem = "TRUE" Then
                ' Timers are touched only if one is running; AX1 or AX2 pauses just that axis, and
                ' any other selection pauses both.
                If Axis1Run.Gauge_Timer.Enabled Or Axis2Run.Gauge_Timer.Enabled Then
                    If UPAxisSel.SelectedItem = "AX1" Then
                        Axis1Run.Gauge_Timer.Enabled = False
                    ElseIf UPAxisSel.SelectedItem = "AX2" Then
                        Axis2Run.Gauge_Timer.Enabled = False
                    Else
                        Axis1Run.Gauge_Timer.Enabled = False
                        Axis2Run.Gauge_Timer.Enabled = False
                    End If
                End If
                StartPhasingTask()
                PhasingIsRunning = True
            Else
                ' Timers are resumed with the same axis choice, and only when this form paused
                ' them.
                If PhasingIsRunning Then
                    If UPAxisSel.SelectedItem = "AX1" Then
                        Axis1Run.Gauge_Timer.Enabled = True
                    ElseIf UPAxisSel.SelectedItem = "AX2" Then
                        Axis2Run.Gauge_Timer.Enabled = True
                    Else
                        Axis1Run.Gauge_Timer.Enabled = True
                        Axis2Run.Gauge_Timer.Enabled = True
                    End If
                End If
                StopPhasingTask()
                PhasingIsRunning = False
                ErrorCounter = 0
                ' Two registers starting at the axis offset plus 101 are read, but only the first
                ' word is shown.
                Dim Phase() As Integer = ReadRegisters(AddressOffeset + 101, 2, MainForm)
                ' A failed read is logged and gives Nothing; the phase shown then stays as it was.
                If Phase Is Nothing Then Exit Sub
                PosFeedbackPhase.Text = Phase(0)
                Select Case [Type]
                    Case 1
                        ' Copies the phase to the data form of the same axis so both show one
                        ' value.
                        Axis1Data.PosFeedbackPhase.Text = PosFeedbackPhase.Text
                    Case 2
                        Axis2Data.PosFeedbackPhase.Text = PosFeedbackPhase.Text
                End Select
            End If
        End If

    End Sub

    Private Sub UPAxisSel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles UPAxisSel.SelectedIndexChanged
        If m_CONNECTED Then
            WriteSingleRegister(UPAxisSel.TabIndex, UPAxisSel.SelectedIndex + 1, MainForm)
        End If
    End Sub

    Private Sub UPType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles UPType.SelectedIndexChanged
        If m_CONNECTED Then
            WriteSingleRegister(UPType.TabIndex, UPType.SelectedIndex, MainForm)
        End If
    End Sub

    Private Sub PosFeedbackPhase_EditValueChanged(sender As Object, e As EventArgs) Handles PosFeedbackPhase.EditValueChanged
        If m_CONNECTED Then
            WriteSingleRegister(PosFeedbackPhase.TabIndex + AddressOffeset, CInt(PosFeedbackPhase.Text), MainForm)
        End If
    End Sub

    Private Sub RefreshButton_Click(sender As Object, e As EventArgs) Handles RefreshButton.Click
        Update_DATA()
    End Sub

    Private Sub StartPhasingTask()
        ' Cancelling any earlier source first keeps at most one refresh loop running.
        If phasingTaskCancellation IsNot Nothing Then
            phasingTaskCancellation.Cancel()
        End If
        phasingTaskCancellation = New Threading.CancellationTokenSource()
        Dim token = phasingTaskCancellation.Token

        Task.Run(
        Async Function()
            Do While Not token.IsCancellationRequested
                ' Refreshes once CAN communication reports ENDREQ, or on every pass while it is
                ' inactive; Invoke runs Update_DATA on the UI thread.
                If CAN_COM_State = "ENDREQ" And CanCOM_Active Then
                    Invoke(Sub() Update_DATA())
                End If
                If Not CanCOM_Active Then
                    Invoke(Sub() Update_DATA())
                End If

                ' Cancelling the token ends this wait by throwing, which ends the task without
                ' another pass.
                Await Task.Delay(100, token)
            Loop
        End Function, token
        )
    End Sub

    Public Sub StopPhasingTask()
        If phasingTaskCancellation IsNot Nothing Then
            phasingTaskCancellation.Cancel()
            ' Clearing the field makes a repeated call do nothing and lets StartPhasingTask create
            ' a fresh source.
            phasingTaskCancellation = Nothing
        End If
    End Sub

End Class
