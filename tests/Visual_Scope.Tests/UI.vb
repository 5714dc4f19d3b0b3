Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test on a thread of its own with the program's default MainForm shown, as the program starts it, answers the
''' file dialogs and message boxes the program opens, and writes the .grf files the tests read.
''' </summary>
Module UI

    Public ReadOnly Dir As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "Visual_Scope.Tests")).FullName
    ''' <summary>File names typed into the next file dialogs, with the file type (1-based) chosen.</summary>
    Public ReadOnly Answers As New Queue(Of (File As String, Type As Integer))
    ''' <summary>Texts of the message boxes that were shown (and closed).</summary>
    Public ReadOnly Messages As New List(Of String)

    Public Sub Run(test As Action(Of Visual_Scope.MainForm))
        RunMain(Function() Visual_Scope.My.MyProject.Forms.MainForm, AddressOf Answer, test)
    End Sub

    ''' <summary>Fills in and confirms an open file dialog, closes a message box after noting its text.</summary>
    Private Sub Answer(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            Dim kind = f.GetType().FullName
            If kind.EndsWith("DialogForm") AndAlso Answers.Count > 0 Then
                Dim a = Answers.Dequeue()
                Dim boxes = f.Controls.OfType(Of ComboBox).ToArray()
                Dim types = boxes.First(Function(c) c.Text.Contains("(*."))
                types.SelectedIndex = a.Type - 1
                boxes.First(Function(c) c IsNot types AndAlso c.GetType() Is GetType(ComboBox)).Text = a.File
                f.Controls.OfType(Of Button).First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
            ElseIf kind.Contains("MessageBox") Then
                Messages.Add(MessageText(f))
                f.Close()
            End If
        Next
    End Sub

    ''' <summary>Does what a click on the named menu or toolbar item does.</summary>
    Public Sub Click(form As Form, handler As String)
        form.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, New Object() {Nothing, Nothing})
        Application.DoEvents()
    End Sub

    ''' <summary>Opens a .grf through the program's Open button and its file dialog.</summary>
    Public Sub Open(main As Form, file As String)
        Answers.Enqueue((file, 1))
        Click(main, "OpenScopeButton_ItemClick")
    End Sub

    Public Function Charts(main As Form) As Visual_Scope.Scope()
        Return main.MdiChildren.Cast(Of Visual_Scope.Scope).OrderBy(Function(s) s.Text).ToArray()
    End Function

    ''' <summary>Test signals: 1 sine (amplitude 100, 10 periods in 256 samples), 2 cosine (50, 20 periods, offset 10), 3 ramp.</summary>
    Public Function Signal(k As Integer, i As Integer) As Double
        Select Case k
            Case 1 : Return 100 * Math.Sin(2 * Math.PI * 10 * i / 256)
            Case 2 : Return 50 * Math.Cos(2 * Math.PI * 20 * i / 256) + 10
            Case 3 : Return i * 0.5 - 20
        End Select
        Return k
    End Function

    ''' <summary>The layout TelneLio writes (values as VB's Str writes them: "." decimals, "-.5").</summary>
    Public Function WriteV2(name As String, ParamArray entries As String()) As String
        Dim lines As New List(Of String) From {"V2", "1000", "256"}
        lines.AddRange(entries)
        lines.AddRange({"0", "0"})
        For k = 1 To 8
            For i = 0 To 255
                lines.Add(Str(Math.Round(Signal(k, i), 4)))
            Next
        Next
        Return Write(name, lines)
    End Function

    ''' <summary>The old layout: names, channel numbers, ten unused lines, then one block per used name ("," decimals).</summary>
    Public Function WriteOld(name As String, names As String(), channels As Integer()) As String
        Dim lines As New List(Of String) From {"1000", "256"}
        lines.AddRange(names)
        lines.AddRange(channels.Select(Function(c) c.ToString()))
        lines.AddRange(Enumerable.Repeat("0", 10))
        Dim block = 1
        For Each n In names
            If n = "-1" Then Continue For
            For i = 0 To 255
                lines.Add((Signal(block, i) + 0.00001).ToString("0.#######", Globalization.CultureInfo.InvariantCulture).Replace(".", ","))
            Next
            block += 1
        Next
        Return Write(name, lines)
    End Function

    Public Function Write(name As String, lines As IEnumerable(Of String)) As String
        Dim file = Path.Combine(Dir, name)
        IO.File.WriteAllLines(file, lines)
        Return file
    End Function

    Public Function NewFile(name As String) As String
        Dim file = Path.Combine(Dir, name)
        IO.File.Delete(file)
        Return file
    End Function
End Module
