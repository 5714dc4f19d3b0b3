Imports System.Threading

''' <summary>A test's body run as a program's UI thread runs it: on an STA thread, its message loop pumped while it waits.</summary>
Module UiThread

    ''' <summary>
    ''' Mono's file dialog opens in the folder it used last, or where that folder is gone (a finished test's, deleted)
    ''' in the Desktop; with no Desktop in the home its own Open click stops at a message box.
    ''' </summary>
    Sub New()
        IO.Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.Desktop, Environment.SpecialFolderOption.DoNotVerify))
    End Sub

    ''' <summary>Runs body on an STA thread of its own; what it throws is thrown here.</summary>
    Public Sub OnSta(body As Action)
        Dim failure As Exception = Nothing
        Dim t As New Thread(
            Sub()
                Try
                    body()
                Catch ex As Exception
                    failure = ex
                End Try
            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        t.Join()
        If failure IsNot Nothing Then Throw New Exception(failure.ToString())
    End Sub

    ''' <summary>
    ''' On an STA thread of its own: the program's default MainForm (main() there) shown, answer ticking every 100 ms
    ''' for the dialogs, the test, then every form closed.
    ''' </summary>
    Public Sub RunMain(Of T As Form)(main As Func(Of T), answer As EventHandler, test As Action(Of T))
        OnSta(
            Sub()
                Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
                AddHandler timer.Tick, answer
                timer.Start()
                Dim shown = main()
                Try
                    shown.Show()
                    Application.DoEvents()
                    test(shown)
                Finally
                    timer.Stop()
                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                        f.Close()
                    Next
                End Try
            End Sub)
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

    ''' <summary>The text a message box shows (Mono keeps it in a private field); another window's title.</summary>
    Public Function MessageText(f As Form) As String
        Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return If(text Is Nothing, f.Text, CStr(text.GetValue(f)))
    End Function

    ''' <summary>Lets the forms' timers and handlers run for ms milliseconds.</summary>
    Public Sub Pump(ms As Integer)
        WaitFor(Function() False, ms / 1000)
    End Sub
End Module
