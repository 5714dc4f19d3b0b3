''' <summary>
''' Fills the about window's labels from a fixed version string and assembly metadata on load, hides
''' the window on close, and opens the link label's text through the shell.
''' </summary>
Public Class AboutForm

    Private Sub AboutForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        VersionLabel.Text = ("Version: A.05.5b")
        NameAppLabel.Text = My.Application.Info.AssemblyName
        CopyrightLabel.Text = My.Application.Info.Copyright
        IXVOTRALabel.Text = My.Application.Info.CompanyName

    End Sub

    Private Sub AboutCloseButton_Click(sender As Object, e As EventArgs) Handles AboutCloseButton.Click

        ' Hiding keeps this form instance alive, so showing it again reuses it without running
        ' Load a second time.
        Me.Hide()

    End Sub

    Private Sub Icons8Link_Click(sender As Object, e As EventArgs) Handles Icons8Link.Click

        ' The label's displayed text is what gets opened, so it must stay a full address or path
        ' that the shell can start.
        System.Diagnostics.Process.Start(Icons8Link.Text)

    End Sub
End Class
