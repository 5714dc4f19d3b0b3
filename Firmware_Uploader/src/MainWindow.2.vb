' Works as a launcher: each button handler builds a new, separate form and opens it with Show,
' which returns at once, so repeated clicks open further windows and the main window stays usable.
Imports System.IO.Ports
Imports EasyModbus

Public Class MainWindow

    ''' <summary>
    ''' Lacks a Handles clause, unlike the handlers below, so it runs only if wired up explicitly.
    ''' </summary>
    Private Sub UploadButton_Click(sender As Object, e As EventArgs)

        Dim UploadWindow As New COMchoice
        UploadWindow.Show()


    End Sub

    Private Sub GenerateButton_Click(sender As Object, e As EventArgs) Handles GenerateButton.Click
        Dim GenerateFW As New Generate
        GenerateFW.Show()
    End Sub

    Private Sub SerialButton_Click(sender As Object, e As EventArgs) Handles SerialButton.Click
        Dim UploadWindow As New Upload
        UploadWindow.Show()
    End Sub

    Private Sub IndEthButton_Click(sender As Object, e As EventArgs) Handles IndEthButton.Click
        Dim UploadWindow As New Ind_EthForm
        UploadWindow.Show()
    End Sub
End Class
