''' <summary>
''' Lets the user choose one node property, then runs a single LSS inquiry against the device on the
''' chosen CAN interface and shows the reply. Choosing an item in the combo box sets the label text
''' and enables or disables the value box. It also stores a command specifier in the shared
''' MainForm.Global_InquireCS field, and the button path never writes that field itself. Clicking
''' the button picks an interface and closes any existing controller. It then opens and configures
''' the device, switches the node to LSS configuration state, clears Global_InquiredDATA, calls
''' LSS_Inquire, copies that field into the value box and finally calls CloseAll.
''' </summary>
Public Class InquireNODEWindow
    Private Sub Inquire_ComboBOX_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Inquire_ComboBOX.SelectedIndexChanged
        ' Index 0 stores zero and disables the value box, while indexes 1 to 5 map in order to
        ' &H5A through &H5E. For example, index 3 (revision number) stores &H5C, and any other
        ' index changes nothing.
        Select Case Inquire_ComboBOX.SelectedIndex
            Case 0
                DeviceSpec_Label.Text = "No Request"
                DeviceVALReceived.Enabled = False
                MainForm.Global_InquireCS = &H0

            Case 1
                DeviceSpec_Label.Text = "Device Vendor-ID:"
                DeviceVALReceived.Enabled = True
                MainForm.Global_InquireCS = &H5A

            Case 2
                DeviceSpec_Label.Text = "Device Product Code:"
                DeviceVALReceived.Enabled = True
                MainForm.Global_InquireCS = &H5B

            Case 3
                DeviceSpec_Label.Text = "Device Revision Number:"
                DeviceVALReceived.Enabled = True
                MainForm.Global_InquireCS = &H5C

            Case 4
                DeviceSpec_Label.Text = "Device Serial Number:"
                DeviceVALReceived.Enabled = True
                MainForm.Global_InquireCS = &H5D

            Case 5
                DeviceSpec_Label.Text = "Device Node-ID:"
                DeviceVALReceived.Enabled = True
                MainForm.Global_InquireCS = &H5E

            Case Else
        End Select

    End Sub

    Private Sub InquireNODEButton_Click(sender As Object, e As EventArgs) Handles InquireNODEButton.Click
        Dim index As System.Windows.Forms.ListViewItem

        '------------------------------
        'Open CAN interface
        '------------------------------
        If MainForm.ListViewAvailInterfaces.Items.Count() >= 1 Then
            ' Uses the user's selection if there is one, and otherwise selects the first listed
            ' interface so that SelectedItems(0) is not empty.
            If MainForm.ListViewAvailInterfaces.SelectedItems.Count() > 0 Then
                index = MainForm.ListViewAvailInterfaces.SelectedItems(0)

            Else
                MainForm.ListViewAvailInterfaces.Items(0).Selected = True
                index = MainForm.ListViewAvailInterfaces.SelectedItems(0)

            End If
        Else
            ' With no interfaces listed, it reports and returns before any controller is closed.
            MainForm.SetLabelText("No Interface detected")
            Exit Sub

        End If

        '---------------------------------
        'Close All previous Controller
        '---------------------------------
        MainForm.CloseCurrentExistingController()

        '---------------------------------
        'Start LSS Processing	  
        '---------------------------------
        If Not (index Is Nothing) Then                                              'index represents the device selected
            MainForm.SelectDevice(index.Tag)                                        'Open the CAN device based on the Interface selected
            MainForm.InitSocket(0)                                                  'Configure the CAN interface based on the default setting

            ' Matches the exact status text, so any change to that message breaks this early exit.
            If MainForm.DirectionLabel.Text = "Ixxat device is busy, try again to connect" Then 'Enforce user to close SDO exchange and try again
                Exit Sub
            End If

        End If

        '---------------------------------------------------------------------
        'Force Main Node to Configure State with Switch Mode State Global	  
        '---------------------------------------------------------------------
        MainForm.LSS_ConfigState()
        ' Blocks the UI thread for 20 ms between entering configuration state and sending the
        ' inquiry.
        System.Threading.Thread.Sleep(20)

        '-------------------------------------------------------------------------
        'Master Nodes sends the LSS "Inquire" on this device node(only 1 device) 
        '-------------------------------------------------------------------------
        MainForm.Global_InquiredDATA = ""
        ' The field was cleared just before this call, so if nothing sets it the box shows empty
        ' text rather than an earlier inquiry's value.
        MainForm.LSS_Inquire()

        '-------------------------------------------------------------------------
        'Receive LSS "Inquire" value from Target Node 
        '-------------------------------------------------------------------------
        DeviceVALReceived.Text = MainForm.Global_InquiredDATA
        ' The text box was filled before this pause, so the wait does not change what is shown.
        System.Threading.Thread.Sleep(20)

        '-------------------------------------------------------------------------
        'Close Selection Window
        '-------------------------------------------------------------------------
        MainForm.CloseAll()

    End Sub

    Private Sub InquireNODEWindow_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Setting index 0 raises SelectedIndexChanged, so Global_InquireCS starts at zero and the
        ' value box starts disabled.
        Inquire_ComboBOX.SelectedIndex = 0  'Default selected index = 0
    End Sub
End Class
