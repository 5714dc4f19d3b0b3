Imports System.IO
Imports System.Diagnostics

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program as a user does: answers its modal dialogs (a file dialog gets the next path,
''' a message box is noted and closed), pumps its timers, and runs the drive stand-in.
''' </summary>
Module Ui
    Public ReadOnly Paths As New Queue(Of String)
    Public ReadOnly Messages As New List(Of String)
    Private WithEvents Answer As New Timer With {.Interval = 100}

    Public Sub Reset(ParamArray files() As String)
        Paths.Clear()
        For Each f In files
            Paths.Enqueue(f)
        Next
        Messages.Clear()
        Answer.Enabled = True
    End Sub

    Private Sub Answer_Tick(sender As Object, e As EventArgs) Handles Answer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            Dim kind As String = f.GetType().FullName
            If kind.EndsWith("DialogForm") Then
                Dim name = f.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                If Paths.Count = 0 Then
                    f.Controls.OfType(Of Button).First(Function(b) b.Text = "Cancel").PerformClick()
                Else
                    name.Text = Paths.Dequeue()
                    f.Controls.OfType(Of Button).First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
                End If
            ElseIf kind.Contains("MessageBox") OrElse kind.Contains("ExceptionDialog") Then
                Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Messages.Add(If(text Is Nothing, f.Text, CStr(text.GetValue(f))))
                f.Close()
            End If
        Next
    End Sub

    ''' <summary>Lets the forms' timers and handlers run until done() holds or the time is up.</summary>
    Public Function WaitFor(done As Func(Of Boolean), seconds As Double) As Boolean
        Dim limit = Date.Now.AddSeconds(seconds)
        While Date.Now < limit
            Application.DoEvents()
            If done() Then Return True
            Threading.Thread.Sleep(10)
        End While
        Return done()
    End Function

    Public Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T).LastOrDefault()
    End Function

    Public Sub CloseAll()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
        Application.DoEvents()
    End Sub

    Public Function NewFolder() As String
        Dim dir = Path.Combine(Path.GetTempPath(), "fwup-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Return dir
    End Function

    Public Function Image(length As Integer) As Byte()
        Dim data(length - 1) As Byte
        For i = 0 To length - 1
            data(i) = CByte((i * 37 + 11) And &HFF)
        Next
        Return data
    End Function
End Module

''' <summary>build/DriveStandIn.exe, started on ports of the test's own; its W lines are kept.</summary>
Class StandIn
    Implements IDisposable

    Public ReadOnly Writes As New List(Of String)
    Public ReadOnly Received As String
    Private ReadOnly Proc As Process
    Private ReadOnly Ready As New Threading.ManualResetEvent(False)

    Public Sub New(folder As String, ParamArray args() As String)
        Dim dir = AppDomain.CurrentDomain.BaseDirectory
        While Not File.Exists(Path.Combine(dir, "build", "DriveStandIn.exe"))
            dir = Path.GetDirectoryName(dir.TrimEnd(Path.DirectorySeparatorChar))
        End While
        Received = Path.Combine(folder, "received.bin")
        Dim info As New ProcessStartInfo("mono", """" & Path.Combine(dir, "build", "DriveStandIn.exe") & """ --received """ & Received & """ " & String.Join(" ", args)) With {
            .UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True, .WorkingDirectory = folder}
        Proc = Process.Start(info)
        AddHandler Proc.OutputDataReceived, Sub(s, e)
                                                If e.Data Is Nothing Then Return
                                                If e.Data = "ready" Then Ready.Set()
                                                SyncLock Writes
                                                    Writes.Add(e.Data)
                                                End SyncLock
                                            End Sub
        Proc.BeginOutputReadLine()
        If Not Ready.WaitOne(20000) Then Throw New Exception("the drive stand-in did not start")
    End Sub

    Public Function Lines() As List(Of String)
        SyncLock Writes
            Return Writes.ToList()
        End SyncLock
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not Proc.HasExited Then Proc.Kill()
        Proc.WaitForExit(5000)
    End Sub
End Class
