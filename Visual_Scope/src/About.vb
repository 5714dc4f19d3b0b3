Public Class About

    ''' <summary>
    ''' Name and version of the program, shown as the main window's title and in this window.
    ''' </summary>
    Public Const Program_Version As String = "DevEx Scope - V. A.0.3b"

    Private Sub About_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        VersionLabel.Text = Program_Version
        NameAppLabel.Text = My.Application.Info.AssemblyName
    End Sub
End Class
