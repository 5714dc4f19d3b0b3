' Fills the about dialog's labels on load and, when the link label is clicked, hands its text to
' the shell to open.
Imports MetroFramework

Public Class AboutForm


    Private Sub AboutForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Leggi le info da AssemblyInfo
        VersionLabel.Text = "Version: A.02.4b"
        NameAppLabel.Text = My.Application.Info.AssemblyName
        CopyrightLabel.Text = My.Application.Info.Copyright
        IXVOTRALabel.Text = My.Application.Info.CompanyName
    End Sub

    Private Sub Icons8Link_Click(sender As Object, e As EventArgs) Handles Icons8Link.Click
        ' Open Url code
        Process.Start(Icons8Link.Text)
    End Sub
End Class
