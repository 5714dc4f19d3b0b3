''' <summary>
''' A form that asks for a parameter file as it loads and fills a grid with that file's "ID =
''' address; parameter" lines, and can later write the grid back out in that layout. Loading reads
''' lines in order and stops at the first "[INFO]" line. Export walks every grid row, removes spaces
''' and pads the address.
''' </summary>
Public Class OfflinePRMReader
    ''' <summary>
    ''' Holds the path chosen at load. Export writes to its own chosen path and leaves this
    ''' unchanged.
    ''' </summary>
    Public OfflinePRMFile As String

    Private Sub OfflinePRMReader_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim rows() As String
        Dim rowCount As Integer = 0
        OpenPRMFileDialog.RestoreDirectory = True
        OpenPRMFileDialog.FileName = ""
        OpenPRMFileDialog.DefaultExt = "prm"
        OpenPRMFileDialog.Filter = "PRM files (*.prm)|*.prm|All files (*.*)|*.*"
        If (OpenPRMFileDialog.ShowDialog() = DialogResult.OK) Then
            ' Only the text after the last backslash goes in the title. With no backslash,
            ' LastIndexOf returns -1 and the whole name is used.
            Me.Text = "Parameter file Reader { " & OpenPRMFileDialog.FileName.Substring(OpenPRMFileDialog.FileName.LastIndexOf("\") + 1) & " }"
            OfflinePRMFile = OpenPRMFileDialog.FileName
            For Each stringRow As String In System.IO.File.ReadAllLines(OpenPRMFileDialog.FileName)
                If stringRow.Contains("=") Then
                    'Split rows in ID and Parameters
                    rows = System.Text.RegularExpressions.Regex.Replace(stringRow, "\s*\t\s*(?=[=;])|(?<=[=;])\s*\t\s*", "").Split(ControlChars.Tab, "="c, ";"c)
                    PRMMetroGrid.Rows.Add(rows)
                    rowCount += 1
                ElseIf stringRow.Contains("[INFO]") Then
                    rowCount += 1
                    rowCount = 0  'reset rowcounter
                    ' Reading ends here, so no lines after the first "[INFO]" line reach the grid.
                    ' Lines with neither "=" nor "[INFO]" are skipped.
                    Exit Sub
                End If
            Next stringRow
        End If
    End Sub

    Private Sub SavePRMButton_Click(sender As Object, e As EventArgs) Handles ExportButton.Click
        Dim iID As String
        Dim strAddress As String
        Dim strParameter As String
        Dim rowCount As Integer = 0
        Dim myFile As String

        SavePRMFileDialog.RestoreDirectory = True
        SavePRMFileDialog.FileName = ""
        SavePRMFileDialog.DefaultExt = "prm"
        SavePRMFileDialog.Filter = "PRM files (*.prm)|*.prm|All files (*.*)|*.*"
        If (SavePRMFileDialog.ShowDialog() = DialogResult.OK) Then
            Me.Text = "Parameter file Reader { " & SavePRMFileDialog.FileName.Substring(SavePRMFileDialog.FileName.LastIndexOf("\") + 1) & " }"
            myFile = SavePRMFileDialog.FileName  'new from Saved file
            Using sw As New IO.StreamWriter(myFile)
                For rowCount = 0 To PRMMetroGrid.Rows.Count - 1
                    iID = PRMMetroGrid.Rows(rowCount).Cells(0).Value
                    iID = iID.Replace(" ", "")
                    strAddress = PRMMetroGrid.Rows(rowCount).Cells(1).Value
                    strAddress = strAddress.Replace(" ", "") 'Clean the string from spaces
                    ' "A1" becomes "A1" followed by 28 spaces. Longer addresses are kept whole.
                    strAddress = strAddress.PadRight(30, " ") 'Fill with space right until column 31
                    ' Convert.ToString turns a Nothing cell value into an empty string.
                    strParameter = Convert.ToString(PRMMetroGrid.Rows(rowCount).Cells(2).Value)
                    strParameter = strParameter.Replace(" ", "") 'Clean the string from spaces
                    sw.WriteLine(iID & " = " & strAddress & "; " & strParameter)
                Next
            End Using
        End If

    End Sub
End Class
