' Shows and edits one axis's parameters, chosen by Type: 1 selects Axis1_Parameters and 2 selects
' Axis2_Parameters. Update_Parameters fills each TextEdit in AX1TablePanel from that array, using
' the box's TabIndex as the index. It runs on load, on Refresh or Ctrl+U, and when the form
' becomes visible while connected. Pressing Enter in a box while connected stores the typed value
' in the array and writes it with WriteSingleRegister at TabIndex plus the axis base address. A
' box whose ToolTipAnchor is Default holds one word. Any other anchor spans two consecutive
' indices, low word first.
Imports DevExpress.XtraEditors

Imports DevExpress.Utils
Imports System.IO.Ports
Imports EasyModbus

Public Class User_Parameters
    Private Sub UserParameters_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Update_Parameters()
        KeyPreview = True
        ' Every control in the panel gets this handler, so Enter and Ctrl+U work from any of them.
        For Each txtBox As Control In AX1TablePanel.Controls
            AddHandler txtBox.KeyDown, AddressOf DetectNumericUpDownAX1
        Next
    End Sub
    Dim OffsetAddress As Integer
    Private Sub DetectNumericUpDownAX1(ByVal sender As Object, ByVal e As KeyEventArgs)

        If e.KeyCode = Keys.Return Then

            If ModbusRTU.m_CONNECTED Then
                ' Text that the conversion below cannot take is left unwritten.
                Dim EnteredBox As TextEdit = TryCast(sender, TextEdit)
                If EnteredBox IsNot Nothing Then
                    Try
                        ' The probe uses the same conversion as the write below, so text that
                        ' would fail leaves the array and the device untouched.
                        If EnteredBox.ToolTipAnchor = ToolTipAnchor.Default Then
                            Dim ProbeUnsigned As UInteger = CUInt(EnteredBox.Text)
                        Else
                            Dim ProbeSigned As Integer = CInt(EnteredBox.Text)
                        End If
                    Catch ex As InvalidCastException
                        Exit Sub
                    Catch ex As OverflowException
                        Exit Sub
                    End Try
                End If
                Select Case Type
                    Case 1
                        Dim CurrentTextbox As TextEdit = sender
                        If CurrentTextbox.ToolTipAnchor = ToolTipAnchor.Default Then
                            ' Masking keeps only the low 16 bits: 70000 is stored and written as
                            ' 4464.
                            Axis1_Parameters(CurrentTextbox.TabIndex) = CUInt(CurrentTextbox.Text) And 65535
                            WriteSingleRegister((CurrentTextbox.TabIndex) + Axis1AddressPar, CUInt(CurrentTextbox.Text) And 65535, MainForm)

                        Else
                            Axis1_Parameters(CurrentTextbox.TabIndex) = CInt(CurrentTextbox.Text) And 65535
                            ' The shift supplies the high word for the next index. For 100000 that
                            ' gives 34464 and then 1; for -2 it gives 65534 and then -1.
                            Axis1_Parameters(CurrentTextbox.TabIndex + 1) = CInt(CurrentTextbox.Text) >> 16
                            WriteSingleRegister((CurrentTextbox.TabIndex) + Axis1AddressPar, CInt(CurrentTextbox.Text) And 65535, MainForm)
                            WriteSingleRegister((CurrentTextbox.TabIndex + 1) + Axis1AddressPar, (CInt(CurrentTextbox.Text) >> 16), MainForm)

                        End If
                        ' Selecting all text lets the next entry replace the value instead of
                        ' appending to it.
                        CurrentTextbox.SelectAll()
                    ' Same steps as case 1, but with Axis2_Parameters and Axis2AddressPar.
                    Case 2
                        Dim CurrentTextbox As TextEdit = sender
                        If CurrentTextbox.ToolTipAnchor = ToolTipAnchor.Default Then
                            Axis2_Parameters(CurrentTextbox.TabIndex) = CUInt(CurrentTextbox.Text) And 65535
                            WriteSingleRegister((CurrentTextbox.TabIndex) + Axis2AddressPar, CUInt(CurrentTextbox.Text) And 65535, MainForm)
                        Else
                            Axis2_Parameters(CurrentTextbox.TabIndex) = CInt(CurrentTextbox.Text) And 65535
                            Axis2_Parameters(CurrentTextbox.TabIndex + 1) = CInt(CurrentTextbox.Text) >> 16
                            WriteSingleRegister((CurrentTextbox.TabIndex) + Axis2AddressPar, CInt(CurrentTextbox.Text) And 65535, MainForm)
                            WriteSingleRegister((CurrentTextbox.TabIndex + 1) + Axis2AddressPar, (CInt(CurrentTextbox.Text) >> 16), MainForm)
                        End If
                        CurrentTextbox.SelectAll()
                End Select
            End If
        ElseIf e.Control AndAlso e.KeyCode = Keys.U Then

            ' Ctrl+U reloads the boxes from the arrays even when not connected.
            Update_Parameters()
        End If
    End Sub
    Private Sub Update_Parameters()

        Select Case Type
            Case 1
                For Each Ctrl1 As Control In AX1TablePanel.Controls
                    ' The exact type name is compared, so only plain TextEdit boxes are filled and
                    ' subclasses are skipped.
                    If Ctrl1.GetType().FullName = "DevExpress.XtraEditors.TextEdit" Then

                        Dim CurrentTextBox As TextEdit = CType(Ctrl1, TextEdit)
                        If CurrentTextBox.ToolTipAnchor = ToolTipAnchor.Default Then

                            CurrentTextBox.Text = Axis1_Parameters(CurrentTextBox.TabIndex)
                        Else
                            ' The word at TabIndex and the one after it go through Build32 and
                            ' SignedValueLong, mirroring the two-word write on Enter.
                            CurrentTextBox.Text = SignedValueLong(Build32(Axis1_Parameters(CurrentTextBox.TabIndex), (Axis1_Parameters(CurrentTextBox.TabIndex + 1))))
                        End If

                    End If
                Next
            Case 2
                ' Axis 2 also walks AX1TablePanel, so both axes share one set of boxes and differ
                ' only in the array read.
                For Each Ctrl2 As Control In AX1TablePanel.Controls
                    If Ctrl2.GetType().FullName = "DevExpress.XtraEditors.TextEdit" Then
                        Dim CurrentTextbox As TextEdit = CType(Ctrl2, TextEdit)
                        If CurrentTextbox.ToolTipAnchor = ToolTipAnchor.Default Then

                            CurrentTextbox.Text = Axis2_Parameters(CurrentTextbox.TabIndex)
                        Else
                            CurrentTextbox.Text = SignedValueLong(Build32(Axis2_Parameters(CurrentTextbox.TabIndex), (Axis2_Parameters(CurrentTextbox.TabIndex + 1))))
                        End If

                    End If
                Next
        End Select


    End Sub

    Private Sub VisibleChange_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Refreshing only when shown and connected avoids reloading a hidden form.
        If Visible = True Then
            If ModbusRTU.m_CONNECTED Then
                Update_Parameters()
            End If
        End If
    End Sub
    Private Sub RefreshButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RefreshButton.Click
        ' This shows what is in the arrays; the device is not read here.
        Update_Parameters()
    End Sub
End Class
