Imports System.Threading

''' <summary>
''' Status control page of one axis (StatusControlAX1, StatusControlAX2): shows bit 14 of the
''' axis status word (output word 0), which the main poll keeps in the output cache.
''' </summary>
Public Class Status_Control
    ''' <summary>
    ''' Nothing while no poll loop runs; StartStatusControlTask creates a source only when this is
    ''' Nothing, so a page runs at most one loop.
    ''' </summary>
    Private statusControlTokenSource As CancellationTokenSource

    Private Sub Status_Control_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ' A page that becomes hidden, or a change while disconnected, stops the loop.
        If Me.Visible And m_CONNECTED Then
            StartStatusControlTask()
        Else
            StopStatusControlTask()
        End If
    End Sub

    Private Sub StartStatusControlTask()
        If statusControlTokenSource Is Nothing Then
            statusControlTokenSource = New CancellationTokenSource()
            Dim token = statusControlTokenSource.Token
            Task.Run(
                Async Function()
                    While Not token.IsCancellationRequested
                        ' Cancelling during this wait makes Task.Delay throw, which ends the loop
                        ' before the While test runs again.
                        Await Task.Delay(500, token)
                        ' Invoke moves the checkbox update onto the UI thread, because the loop
                        ' runs on a pool thread.
                        Me.Invoke(Sub()
                                      If Me Is StatusControlAX2 Then
                                          ' The mask &H4000 keeps only bit 14, so a word of &H4001
                                          ' checks the box and &H0001 clears it.
                                          s_Bit14_CheckBox.Checked = (Axis2_Outputs(0) And &H4000) = &H4000
                                      Else
                                          s_Bit14_CheckBox.Checked = (Axis1_Outputs(0) And &H4000) = &H4000
                                      End If
                                  End Sub)
                    End While
                End Function, token)
        End If
    End Sub

    Public Sub StopStatusControlTask()
        If statusControlTokenSource IsNot Nothing Then
            statusControlTokenSource.Cancel()
            statusControlTokenSource.Dispose()
            ' Clearing the field lets the next StartStatusControlTask create a new source.
            statusControlTokenSource = Nothing
        End If
    End Sub
End Class
