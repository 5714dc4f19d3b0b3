Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program as a user does: answers its modal dialogs (a file dialog gets the next path,
''' a message box is noted and closed).
''' </summary>
Module Ui
    ''' <summary>
    ''' File dialogs take the queued paths first in, first out.
    ''' </summary>
    Public ReadOnly Paths As New Queue(Of String)
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>
    ''' A Windows Forms timer ticks on the message loop, so it keeps firing while a modal dialog's
    ''' own loop runs.
    ''' </summary>
    Private WithEvents Answer As New Timer With {.Interval = 100}
    ''' <summary>
    ''' A message box stays open until its queued Close runs, so this set keeps a later tick from
    ''' noting it twice.
    ''' </summary>
    Private ReadOnly Answered As New HashSet(Of Form)

    ''' <summary>
    ''' Reset must be called before an action that opens dialogs, because it also starts the timer.
    ''' </summary>
    Public Sub Reset(ParamArray files() As String)
        Paths.Clear()
        For Each f In files
            Paths.Enqueue(f)
        Next
        Messages.Clear()
        Answer.Enabled = True
    End Sub

    Private Sub Answer_Tick(sender As Object, e As EventArgs) Handles Answer.Tick
        ' Works on a copy of the list, since closing forms changes Application.OpenForms.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            Dim kind As String = f.GetType().FullName
            If kind.EndsWith("DialogForm") Then
                ' The editable combo box is where the file name is typed.
                Dim name = f.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                If Paths.Count = 0 Then
                    f.Controls.OfType(Of Button).First(Function(b) b.Text = "Cancel").PerformClick()
                Else
                    name.Text = Paths.Dequeue()
                    f.Controls.OfType(Of Button).First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
                End If
            ElseIf (kind.Contains("MessageBox") OrElse kind.Contains("ExceptionDialog")) AndAlso Answered.Add(f) Then
                Messages.Add(MessageText(f))
                ' Closed on the thread that shows it, as its OK button is: a scan's worker thread shows its own.
                f.BeginInvoke(New MethodInvoker(AddressOf f.Close))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Returns the most recently opened form of type T, or Nothing when none is open.
    ''' </summary>
    Public Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T).LastOrDefault()
    End Function

    Public Sub CloseAll()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
        ' Lets the close messages be processed before the next test begins.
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
            ' Gives a varied, repeatable pattern: i = 0 gives 11, i = 1 gives 48, and i = 7 gives
            ' 270 And FF = 14.
            data(i) = CByte((i * 37 + 11) And &HFF)
        Next
        Return data
    End Function
End Module
