' Login form that toggles password visibility. When the typed text equals a fixed string, it sets
' Password and shows the unlock picture box, whose EnabledChanged event runs AdvancedParam_Unlock
' and MainForm.Scope_Load.
Imports TelneLio.FunctionsAndVariable
Public Class LogIn
    ''' <summary>
    ''' True while the password is shown in plain text; the eye button flips it.
    ''' </summary>
    Dim Eye As Boolean = False
    Dim trd As Threading.Thread

    Private Sub LogIn_Load(sender As Object, e As EventArgs) Handles Me.Load
        VisibleButton.BackgroundImage = My.Resources.icons8_invisible_96
    End Sub

    Private Sub VisibleButton_Click(sender As Object, e As EventArgs) Handles VisibleButton.Click
        If Eye = False Then
            VisibleButton.BackgroundImage = My.Resources.icons8_eye_96
            PasswordTextBox.PasswordChar = ""
            Eye = True
        Else
            VisibleButton.BackgroundImage = My.Resources.icons8_invisible_96
            PasswordTextBox.PasswordChar = "*"
            Eye = False
        End If
    End Sub

    Private Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub

    Private Sub PasswordTextBox_Click(sender As Object, e As EventArgs) Handles PasswordTextBox.TextChanged
        ' Checked on every text change; a mismatch only swaps the padlock icon and leaves Password
        ' and the unlock box as they were.
        If PasswordTextBox.Text = "<PASSWORD>" Then
            Password = True
            UnlockPictureBox.Enabled = True
            UnlockPictureBox.Visible = True
            PadLockPictureBox.Image = My.Resources.icons8_approvato_sblocco_96
        Else
            PadLockPictureBox.Image = My.Resources.icons8_elimina_blocco_96
        End If
    End Sub

    Private Sub LoginTableLayoutPanel_Paint(sender As Object, e As EventArgs) Handles LoginTableLayoutPanel.Click
        If UnlockPictureBox.Visible = True Then
            ' Disabling also raises EnabledChanged, so Password_Change runs on this path too.
            UnlockPictureBox.Enabled = False
            UnlockPictureBox.Visible = False
        End If
    End Sub

    Private Sub Password_Change(sender As Object, e As EventArgs) Handles UnlockPictureBox.EnabledChanged
        AdvancedParam_Unlock()
        MainForm.Scope_Load()
    End Sub


End Class
