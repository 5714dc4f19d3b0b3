Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports CanFW_Uploader

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test on an STA thread of its own with the program's default MainForm shown, as the program starts it, in a
''' working folder of its own (MeM.txt), answering the file dialogs and message boxes the program opens.
''' </summary>
Module UI

    Public ReadOnly Dir As String = Path.Combine(Path.GetTempPath(), "CanFW_Uploader.Tests")
    ''' <summary>File names typed into the next file dialogs.</summary>
    Public ReadOnly Answers As New Queue(Of String)
    ''' <summary>Texts of the message boxes that were shown (and closed).</summary>
    Public ReadOnly Messages As New List(Of String)

    Public Sub Run(test As Action(Of MainForm))
        Directory.CreateDirectory(Dir)
        Environment.CurrentDirectory = Dir
        SyncLock Messages
            Messages.Clear()
        End SyncLock
        Dim failure As Exception = Nothing
        Dim t As New Thread(
            Sub()
                Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
                AddHandler timer.Tick, AddressOf Answer
                timer.Start()
                Dim main As MainForm = CanFW_Uploader.My.MyProject.Forms.MainForm
                Try
                    main.Show()
                    Application.DoEvents()
                    test(main)
                Catch ex As Exception
                    failure = ex
                Finally
                    timer.Stop()
                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                        f.Close()
                    Next
                End Try
            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        t.Join()
        If failure IsNot Nothing Then Throw New Exception(failure.ToString())
    End Sub

    ''' <summary>Fills in and confirms an open file dialog, closes a message box after noting its text.</summary>
    Private Sub Answer(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            Dim kind = f.GetType().FullName
            If kind.EndsWith("DialogForm") AndAlso Answers.Count > 0 Then
                f.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = Answers.Dequeue()
                f.Controls.OfType(Of Button).First(Function(b) b.Text = "Open").PerformClick()
            ElseIf kind.Contains("MessageBox") Then
                SyncLock Messages
                    Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(f)))
                End SyncLock
                f.Invoke(New Action(AddressOf f.Close))
            End If
        Next
    End Sub

    ''' <summary>Lets the forms' timers and handlers run until done() holds or the time is up.</summary>
    Public Function WaitFor(done As Func(Of Boolean), seconds As Double) As Boolean
        Dim limit = Date.Now.AddSeconds(seconds)
        While Date.Now < limit
            Application.DoEvents()
            If done() Then Return True
            Thread.Sleep(10)
        End While
        Return done()
    End Function

    Public Function Shown(text As String) As Boolean
        SyncLock Messages
            Return Messages.Any(Function(m) m.Contains(text))
        End SyncLock
    End Function

    ''' <summary>A firmware image of the given length, bytes not repeating with the 7-byte segments.</summary>
    Public Function Image(length As Integer) As String
        Dim data(length - 1) As Byte
        For i = 0 To length - 1
            data(i) = CByte((i * 37 + i \ 251) And &HFF)
        Next
        Dim file = Path.Combine(Dir, "fw" & length & ".bin")
        IO.File.WriteAllBytes(file, data)
        Return file
    End Function
End Module

''' <summary>build/DriveStandIn.exe as one CAN node on a link port of the test's own (no Modbus, no HTTP).</summary>
Class StandIn
    Implements IDisposable

    Public ReadOnly Received As String
    Private ReadOnly Proc As Process
    Private ReadOnly Ready As New ManualResetEvent(False)

    Public Sub New(port As Integer, node As Integer, ParamArray more() As String)
        Dim root = AppDomain.CurrentDomain.BaseDirectory
        While Not File.Exists(Path.Combine(root, "build", "DriveStandIn.exe"))
            root = Path.GetDirectoryName(root.TrimEnd(Path.DirectorySeparatorChar))
        End While
        Received = Path.Combine(UI.Dir, "received" & node & ".bin")
        File.Delete(Received)
        Proc = Process.Start(New ProcessStartInfo("mono", String.Format("""{0}"" --can {1} --modbus 0 --http 0 --node {2} --received ""{3}"" {4}",
            Path.Combine(root, "build", "DriveStandIn.exe"), port, node, Received, String.Join(" ", more))) With {
            .UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True})
        AddHandler Proc.OutputDataReceived, Sub(s, e) If e.Data = "ready" Then Ready.Set()
        Proc.BeginOutputReadLine()
        If Not Ready.WaitOne(20000) Then Throw New Exception("the drive stand-in did not start")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not Proc.HasExited Then Proc.Kill()
        Proc.WaitForExit(5000)
    End Sub
End Class
