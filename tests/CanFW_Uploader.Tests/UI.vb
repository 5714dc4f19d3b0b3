Imports System.IO
Imports CanFW_Uploader

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test on an STA thread of its own with the program's default MainForm shown, as the program starts it, in a
''' working folder of its own (MeM.txt), answering the file dialogs and message boxes the program opens.
''' </summary>
Module UI

    Public ReadOnly Dir As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "CanFW_Uploader.Tests")).FullName
    ''' <summary>File names typed into the next file dialogs.</summary>
    Public ReadOnly Answers As New Queue(Of String)
    ''' <summary>Texts of the message boxes that were shown (and closed).</summary>
    Public ReadOnly Messages As New List(Of String)

    Public Sub Run(test As Action(Of MainForm))
        Environment.CurrentDirectory = Dir
        SyncLock Messages
            Messages.Clear()
        End SyncLock
        RunMain(Function() CanFW_Uploader.My.MyProject.Forms.MainForm, AddressOf Answer, test)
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
                    Messages.Add(MessageText(f))
                End SyncLock
                f.Invoke(New Action(AddressOf f.Close))
            End If
        Next
    End Sub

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

    ''' <summary>build/DriveStandIn.exe as one CAN node on a link port of the test's own (no Modbus, no HTTP), in a folder of the node's own.</summary>
    Public Function CanNode(port As Integer, node As Integer, ParamArray more() As String) As StandIn
        Dim folder = Path.Combine(Dir, "node" & node)
        Directory.CreateDirectory(folder)
        Return New StandIn(folder, {"--can", CStr(port), "--modbus", "0", "--http", "0", "--node", CStr(node)}.Concat(more).ToArray())
    End Function
End Module
