Imports System.IO
Imports System.Threading

''' <summary>
''' build/DriveStandIn.exe (found by walking up from the test's folder), started with mono in folder with the test's
''' arguments (its own ports, presets); it writes each image it receives to Received there. Its stdout lines (the
''' W record) are kept; it is killed on Dispose.
''' </summary>
Class StandIn
    Implements IDisposable

    Public ReadOnly Exe As String
    Public ReadOnly Received As String
    Private ReadOnly Writes As New List(Of String)
    Private ReadOnly Proc As Process
    Private ReadOnly Ready As New ManualResetEvent(False)

    Public Sub New(folder As String, ParamArray args() As String)
        Dim dir = AppDomain.CurrentDomain.BaseDirectory
        While Not File.Exists(Path.Combine(dir, "build", "DriveStandIn.exe"))
            dir = Path.GetDirectoryName(dir.TrimEnd(Path.DirectorySeparatorChar))
        End While
        Exe = Path.Combine(dir, "build", "DriveStandIn.exe")
        Received = Path.Combine(folder, "received.bin")
        File.Delete(Received)
        Dim info As New ProcessStartInfo("mono", """" & Exe & """ --received """ & Received & """ " & String.Join(" ", args)) With {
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

    ''' <summary>A pty pair (socat) for the serial line: the stand-in takes dev (--serial), the program pc. Kill it when done.</summary>
    Public Shared Function PtyPair(pc As String, dev As String, seconds As Double) As Process
        Dim socat = Process.Start(New ProcessStartInfo("socat", "pty,raw,echo=0,link=" & pc & " pty,raw,echo=0,link=" & dev) With {.UseShellExecute = False})
        Dim made = SpinWait.SpinUntil(Function() File.Exists(pc) AndAlso File.Exists(dev), TimeSpan.FromSeconds(seconds))
        If Not made Then socat.Kill()
        Assert.True(made)
        Return socat
    End Function
End Class
