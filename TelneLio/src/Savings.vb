' Exports the drive's parameters to a text file built from a template, loads parameters from such
' a file back into the drive over Modbus RTU, and triggers a save to flash. All three actions
' require ModbusRTU.m_CONNECTED and do nothing otherwise. Saving fills the template from the
' Generic_Parameters, Axis1_Parameters and Axis2_Parameters arrays. Loading parses the chosen file
' and writes each value to the register of the same index. Both loading and saving stop
' MainForm.Timer while registers are written or read and restart it afterwards.
Imports System.IO
Imports MetroFramework

Public Class Savings

    Private Sub Savings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub
    ''' <summary>
    ''' Resets both status icons to the loading animation and both bars to zero, then hides the form
    ''' rather than closing it, so the same instance comes back clean on its next Show.
    ''' </summary>
    Private Sub SavingsCloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SavingsCloseButton.Click
        SaveDataLabel.Visible = False
        SaveDataPictureBox.Image = My.Resources.icons8_dots_loading
        SaveDataPictureBox.Visible = False
        LoadParamLabel.Visible = False
        LoadParamPictureBox.Image = My.Resources.icons8_dots_loading
        LoadParamPictureBox.Visible = False
        LoadParamProgressBar.Value = 0
        SaveToFileProgressBar.Value = 0
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Disables the panels and the button while LoadfromFile runs synchronously on the UI thread.
    ''' The "Parameters Load" text and check icon are set afterwards even if the dialog was
    ''' cancelled or no connection exists.
    ''' </summary>
    Public Sub LoadfromFileButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadfromFileButton.Click

        SavingsSplitContainer1.Panel1.Enabled = False
        SavingsSplitContainer2.Panel2.Enabled = False
        LoadfromFileButton.Enabled = False

        LoadfromFile(LoadParamProgressBar)
        LoadParamLabel.Text = "Parameters Load"
        LoadParamPictureBox.Image = My.Resources.icons8_segno_di_spunta_96

        SavingsSplitContainer1.Panel1.Enabled = True
        SavingsSplitContainer2.Panel2.Enabled = True
        LoadfromFileButton.Enabled = True

    End Sub

    Private Sub SavetoFileButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SavetoFileButton.Click
        SaveToFile(SaveToFileProgressBar)
    End Sub

    Private Sub SaveToEEPROMButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToEEPROMButton.Click
        Save_to_Flash(SaveToEEPROMProgressBar)
    End Sub

    ''' <summary>
    ''' Bit 0 of output word 49 is checked on each axis; since And binds tighter than Or, either
    ''' axis having it set blocks the save.
    ''' </summary>
    Public Sub Save_to_Flash(ByVal Bar As MetroFramework.Controls.MetroProgressBar)
        If ModbusRTU.m_CONNECTED Then
            If Axis1_Outputs(49) And 1 Or Axis2_Outputs(49) And 1 Then
                MsgBox("Disable the Motors before saving to Flash!")
            Else
                If MsgBox("Save to Flash?", vbYesNo) = vbYes Then
                    ' Writing 0, waiting 10 ms, then writing 1 gives register 514 a 0-to-1
                    ' transition as the save command.
                    WriteSingleRegister(514, 0, MainForm)
                    System.Threading.Thread.Sleep(10)
                    WriteSingleRegister(514, 1, MainForm)

                    SaveDataPictureBox.Visible = True
                    SaveDataLabel.Text = "Process Saving..."
                    SaveDataLabel.Visible = True

                    ' The bar is sized for 512 steps and left at zero; this method advances
                    ' neither the bar nor Save_To_Flash_Counter, it only resets them and raises
                    ' Save_To_Flash_Check.
                    Bar.Maximum = 512
                    Bar.Minimum = 0
                    Bar.Value = 0

                    Save_To_Flash_Counter = 0
                    Save_To_Flash_Check = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads the values into a 513-slot array (indices 0 to 512), then writes them as single
    ''' registers whose address is the slot index, optionally remapping axis blocks chosen in a
    ''' Load_Parameter dialog.
    ''' </summary>
    Public Sub LoadfromFile(ByVal Bar As MetroFramework.Controls.MetroProgressBar)
        If ModbusRTU.m_CONNECTED Then

            Dim riga() As String
            Dim valore(512) As Integer
            Dim p As Integer = 0

            Dim loadparam As New Load_Parameter
            LoadFromFileDialog.RestoreDirectory = True
            LoadFromFileDialog.FileName = ""
            If LoadFromFileDialog.ShowDialog() = DialogResult.OK Then

                Dim lunghezzaFile As Integer = 0
                ' Leggo tutte le linee del file
                Dim linee As String() = System.IO.File.ReadAllLines(LoadFromFileDialog.FileName)

                ' Considero solo le linee che contengono il simbolo "=" e sopprimo quello che c'è dopo il ";"
                For Each linea As String In linee
                    ' Only lines with "=" count as parameters. The text before ";" is split on "="
                    ' and the part after it goes into the next slot, so file order, not the key,
                    ' decides the register. A value that cannot convert to Integer throws here.
                    If linea.Contains("=") Then
                        riga = Split(Split(linea, ";")(0), "=")
                        valore(p) = riga(1)
                        p += 1
                    ElseIf linea.Contains("[INFO]") Then
                        ' The scan stops at the first "[INFO]" line, and lunghezzaFile becomes the
                        ' parameter count plus one; e.g. 512 parameter lines give 513. Without an
                        ' "[INFO]" line it stays 0, and the selective path below writes nothing.
                        lunghezzaFile = p + 1
                        p = 0
                        Exit For
                    End If
                Next

                MainForm.Timer.Enabled = False

                If LoadFromFileToolStripMenuItemClicked = True Then
                    MsgBox("Loading parameters, please wait until it ends ")
                End If

                ' In this mode each block is written only as the dialog's combo boxes choose. An
                ' index not listed in a Select Case skips that block entirely.
                If WELVINIA550Enable Or PALLETEnable Then

                    If loadparam.ShowDialog() = Windows.Forms.DialogResult.OK Then

                        If lunghezzaFile > 0 Then
                            ' Settazione dimensione della progress bar
                            Bar.Maximum = lunghezzaFile
                            Bar.Minimum = 0
                            Bar.Value = 0

                            LoadParamLabel.Text = "Loading Parameters..."
                            LoadParamLabel.Visible = True
                            LoadParamPictureBox.Visible = True

                            ' Axis 1 lives in registers 128 to 319. Index 0 takes those slots from
                            ' the file, and index 1 copies the file's axis 2 slots 320 to 511 down
                            ' by 192; e.g. slot 320 goes to register 128.
                            Select Case loadparam.FileAx1ComboBox.SelectedIndex
                                Case 0
                                    ' Scrittura dei parametri dell'Asse1 da file
                                    For p = 128 To 319 Step 1
                                        WriteSingleRegister(p, valore(p), MainForm)
                                        Bar.Value += 1
                                    Next
                                Case 1
                                    ' Scrittura dei parametri dell'Asse2 all'Asse1
                                    For p = 320 To 511
                                        WriteSingleRegister(p - 192, valore(p), MainForm)
                                        Bar.Value += 1
                                    Next
                            End Select

                            ' Axis 2 lives in registers 320 to 511. Index 0 fills them from the
                            ' file's axis 1 slots, slot p-192, and index 1 uses the file's own
                            ' axis 2 slots.
                            Select Case loadparam.FileAx2ComboBox.SelectedIndex
                                Case 0
                                    ' Scrittura dei parametri dell'Asse1 all'Asse2
                                    For p = 320 To 511
                                        WriteSingleRegister(p, valore(p - 192), MainForm)
                                        Bar.Value += 1
                                    Next
                                Case 1
                                    ' Scrittura dei parametri dell'Asse2 da file
                                    For p = 320 To 511
                                        WriteSingleRegister(p, valore(p), MainForm)
                                        Bar.Value += 1
                                    Next
                            End Select

                            ' General parameters, registers 0 to 127, are written only when index
                            ' 2 is selected.
                            Select Case loadparam.FileGenericComboBox.SelectedIndex
                                Case 2
                                    ' Scrittura dei parametri Generali da file (Nessun numero massimo)
                                    For p = 0 To 127
                                        WriteSingleRegister(p, valore(p), MainForm)
                                        Bar.Value += 1
                                    Next
                            End Select
                        End If
                    End If
                Else
                    ' Settazione dimensione della progress bar
                    Bar.Maximum = valore.Length
                    Bar.Minimum = 0
                    Bar.Value = 0

                    LoadParamLabel.Text = "Loading Parameters..."
                    LoadParamLabel.Visible = True
                    LoadParamPictureBox.Visible = True

                    For p = 0 To valore.Length - 1
                        WriteSingleRegister(p, valore(p), MainForm)
                        Bar.Value += 1
                    Next
                    If valore.Length < 0 Then MsgBox("Error while saving ")
                End If

                If LoadFromFileToolStripMenuItemClicked = True Then
                    MsgBox("Loading Parameters DONE")
                End If

                MainForm.Timer.Enabled = True
                ' Raises Save_To_Flash_Check after a completed load, the same flag Save_to_Flash
                ' raises.
                Save_To_Flash_Check = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies the template file to the chosen path, then rewrites its parameter lines with current
    ''' values, using each line's index in the file to pick the block and key.
    ''' </summary>
    Public Sub SaveToFile(ByVal Bar As MetroFramework.Controls.MetroProgressBar)
        If ModbusRTU.m_CONNECTED Then
            SavetoFileDialog.RestoreDirectory = True
            ' The connection is checked again because it may drop while the modal dialog is open.
            If SavetoFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK And ModbusRTU.m_CONNECTED Then

                ' Creating File
                Dim file As System.IO.FileInfo
                file = New System.IO.FileInfo(SavetoFileDialog.FileName)

                ' The old file goes only when the template is there to take its place.
                If file.Exists And My.Computer.FileSystem.FileExists("WELVINIAParameterFileModel.prm") Then
                    file.Delete()
                End If

                Dim pathWorking As String = "WELVINIAParameterFileModel.prm"

                ' Writing the Working File on the destination file
                Dim pathof As String = My.Computer.FileSystem.ReadAllText(pathWorking)
                ' The template path is relative to the working directory. Reading it throws if it
                ' is missing, after the existing destination has been kept rather than deleted.
                My.Computer.FileSystem.WriteAllText(SavetoFileDialog.FileName, pathof, False)

                Dim pathtext As String = SavetoFileDialog.FileName

                Dim linee As String() = System.IO.File.ReadAllLines(pathtext)

                SaveToFileProgressBar.Maximum = linee.Length
                Dim segno As Integer

                MainForm.Timer.Enabled = False

                Dim p As Integer = 0
                Dim i As Integer = 0

                If SaveToFileToolStripMenuItemClicked = True Then
                    MsgBox("Saving parameters, please wait until it ends ")
                End If

                For Each linea As String In linee

                    If linea.Contains("=") Then

                        ' Settagio dei parametri generali
                        If p < 129 Then
                            ' Everything before the first space is replaced by "key=value" and the
                            ' remainder, such as a ";" comment, is kept; e.g. with p=5 and
                            ' Generic_Parameters(4)=7, "4=0 ;x" becomes "4=7 ;x". A parameter line
                            ' without a space gives segno -1, and Remove then throws.
                            segno = linea.IndexOf(" ")
                            linee(p) = linea.Remove(0, segno).Insert(0, p - 1 & "=" & Generic_Parameters(i).ToString())
                            i += 1

                            ' Settagio dei parametri Assee1
                        ElseIf 128 < p And p < 321 Then
                            If p = 129 Then
                                i = 0
                            End If
                            segno = linea.IndexOf(" ")
                            linee(p) = linea.Remove(0, segno).Insert(0, p - 1 & "=" & Axis1_Parameters(i).ToString())
                            i += 1

                            ' Settagio dei parametri dell'Asse2
                        ElseIf 320 < p And p < 513 Then
                            If p = 321 Then
                                i = 0
                            End If
                            segno = linea.IndexOf(" ")
                            linee(p) = linea.Remove(0, segno).Insert(0, p - 1 & "=" & Axis2_Parameters(i).ToString())
                            i += 1

                            ' Settagio del Firmware Version nel file
                        ElseIf p = 514 Then
                            linee(p) = linea.Remove(0, linea.Length).Insert(0, "Firmware=" & m_Details.FirmwareVersionTextBox.Text)

                            ' Settagio del Product Code nel file
                        ElseIf p = 515 Then
                            linee(p) = linea.Remove(0, linea.Length).Insert(0, "Product Code=" & m_Details.ProductCodeTextBox.Text)
                        End If

                        SaveParamLabel.Text = "Saving parameters..."
                        ' The bar's maximum is the file's line count, so using the line index as
                        ' progress keeps Value within range.
                        SaveToFileProgressBar.Value = p
                    End If

                    p += 1
                Next

                System.IO.File.WriteAllLines(SavetoFileDialog.FileName, linee)

                If SaveToFileToolStripMenuItemClicked = True Then
                    MsgBox("Loading Parameters DONE")
                    SaveParamLabel.Text = "Loading Parameters DONE"
                End If

                MainForm.Timer.Enabled = True
                MsgBox("Operation Completed")
                SaveParamLabel.Text = "Operation Completed"

            End If
        End If
    End Sub

End Class
