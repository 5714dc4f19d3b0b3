<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Savings
    Inherits MetroFramework.Forms.MetroForm

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SavingsSplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.SaveDataLabel = New MetroFramework.Controls.MetroLabel
        Me.SaveToEEPROMButton = New MetroFramework.Controls.MetroButton
        Me.SaveToEEPROMProgressBar = New MetroFramework.Controls.MetroProgressBar
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.MetroLabel1 = New MetroFramework.Controls.MetroLabel
        Me.SaveDataPictureBox = New System.Windows.Forms.PictureBox
        Me.SavingsSplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.MetroLabel2 = New MetroFramework.Controls.MetroLabel
        Me.LoadParamPictureBox = New System.Windows.Forms.PictureBox
        Me.LoadfromFileButton = New MetroFramework.Controls.MetroButton
        Me.LoadParamLabel = New MetroFramework.Controls.MetroLabel
        Me.LoadParamProgressBar = New MetroFramework.Controls.MetroProgressBar
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.SaveParamLabel = New MetroFramework.Controls.MetroLabel
        Me.SaveToFileProgressBar = New MetroFramework.Controls.MetroProgressBar
        Me.SavetoFileButton = New MetroFramework.Controls.MetroButton
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.MetroLabel3 = New MetroFramework.Controls.MetroLabel
        Me.SavingsCloseButton = New MetroFramework.Controls.MetroButton
        Me.SavetoFileDialog = New System.Windows.Forms.SaveFileDialog
        Me.LoadFromFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        CType(Me.SavingsSplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SavingsSplitContainer1.Panel1.SuspendLayout()
        Me.SavingsSplitContainer1.Panel2.SuspendLayout()
        Me.SavingsSplitContainer1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SaveDataPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SavingsSplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SavingsSplitContainer2.Panel1.SuspendLayout()
        Me.SavingsSplitContainer2.Panel2.SuspendLayout()
        Me.SavingsSplitContainer2.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoadParamPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'SavingsSplitContainer1
        '
        Me.SavingsSplitContainer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.SavingsSplitContainer1.Location = New System.Drawing.Point(15, 57)
        Me.SavingsSplitContainer1.Margin = New System.Windows.Forms.Padding(2)
        Me.SavingsSplitContainer1.Name = "SavingsSplitContainer1"
        Me.SavingsSplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SavingsSplitContainer1.Panel1
        '
        Me.SavingsSplitContainer1.Panel1.Controls.Add(Me.TableLayoutPanel1)
        '
        'SavingsSplitContainer1.Panel2
        '
        Me.SavingsSplitContainer1.Panel2.Controls.Add(Me.SavingsSplitContainer2)
        Me.SavingsSplitContainer1.Size = New System.Drawing.Size(574, 293)
        Me.SavingsSplitContainer1.SplitterDistance = 95
        Me.SavingsSplitContainer1.SplitterWidth = 3
        Me.SavingsSplitContainer1.TabIndex = 0
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.SaveDataLabel, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.SaveToEEPROMButton, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.SaveToEEPROMProgressBar, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBox1, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.MetroLabel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.SaveDataPictureBox, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(574, 95)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'SaveDataLabel
        '
        Me.SaveDataLabel.AutoSize = True
        Me.SaveDataLabel.Location = New System.Drawing.Point(174, 74)
        Me.SaveDataLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.SaveDataLabel.Name = "SaveDataLabel"
        Me.SaveDataLabel.Size = New System.Drawing.Size(83, 19)
        Me.SaveDataLabel.TabIndex = 4
        Me.SaveDataLabel.Text = "MetroLabel4"
        Me.SaveDataLabel.Visible = False
        '
        'SaveToEEPROMButton
        '
        Me.SaveToEEPROMButton.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.SaveToEEPROMButton.Location = New System.Drawing.Point(459, 46)
        Me.SaveToEEPROMButton.Margin = New System.Windows.Forms.Padding(2)
        Me.SaveToEEPROMButton.Name = "SaveToEEPROMButton"
        Me.SaveToEEPROMButton.Size = New System.Drawing.Size(54, 18)
        Me.SaveToEEPROMButton.TabIndex = 2
        Me.SaveToEEPROMButton.Text = "Save"
        Me.SaveToEEPROMButton.UseSelectable = True
        '
        'SaveToEEPROMProgressBar
        '
        Me.SaveToEEPROMProgressBar.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SaveToEEPROMProgressBar.Location = New System.Drawing.Point(174, 46)
        Me.SaveToEEPROMProgressBar.Margin = New System.Windows.Forms.Padding(2)
        Me.SaveToEEPROMProgressBar.Maximum = 512
        Me.SaveToEEPROMProgressBar.Name = "SaveToEEPROMProgressBar"
        Me.SaveToEEPROMProgressBar.Size = New System.Drawing.Size(225, 19)
        Me.SaveToEEPROMProgressBar.Step = 1
        Me.SaveToEEPROMProgressBar.Style = MetroFramework.MetroColorStyle.Yellow
        Me.SaveToEEPROMProgressBar.TabIndex = 3
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = My.Resources.Resources.icons8_save_96
        Me.PictureBox1.Location = New System.Drawing.Point(542, 2)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'MetroLabel1
        '
        Me.MetroLabel1.AutoSize = True
        Me.MetroLabel1.Location = New System.Drawing.Point(2, 0)
        Me.MetroLabel1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel1.Name = "MetroLabel1"
        Me.MetroLabel1.Size = New System.Drawing.Size(165, 19)
        Me.MetroLabel1.TabIndex = 0
        Me.MetroLabel1.Text = "Save Data to EEPROM:"
        '
        'SaveDataPictureBox
        '
        Me.SaveDataPictureBox.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.SaveDataPictureBox.Image = My.Resources.Resources.icons8_dots_loading
        Me.SaveDataPictureBox.Location = New System.Drawing.Point(135, 39)
        Me.SaveDataPictureBox.Margin = New System.Windows.Forms.Padding(2)
        Me.SaveDataPictureBox.Name = "SaveDataPictureBox"
        Me.SaveDataPictureBox.Size = New System.Drawing.Size(33, 33)
        Me.SaveDataPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SaveDataPictureBox.TabIndex = 5
        Me.SaveDataPictureBox.TabStop = False
        Me.SaveDataPictureBox.Visible = False
        '
        'SavingsSplitContainer2
        '
        Me.SavingsSplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SavingsSplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SavingsSplitContainer2.Margin = New System.Windows.Forms.Padding(2)
        Me.SavingsSplitContainer2.Name = "SavingsSplitContainer2"
        Me.SavingsSplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SavingsSplitContainer2.Panel1
        '
        Me.SavingsSplitContainer2.Panel1.Controls.Add(Me.TableLayoutPanel2)
        '
        'SavingsSplitContainer2.Panel2
        '
        Me.SavingsSplitContainer2.Panel2.Controls.Add(Me.TableLayoutPanel3)
        Me.SavingsSplitContainer2.Size = New System.Drawing.Size(574, 195)
        Me.SavingsSplitContainer2.SplitterDistance = 97
        Me.SavingsSplitContainer2.SplitterWidth = 3
        Me.SavingsSplitContainer2.TabIndex = 0
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 4
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.PictureBox2, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.MetroLabel2, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.LoadParamPictureBox, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.LoadfromFileButton, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.LoadParamLabel, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.LoadParamProgressBar, 1, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(574, 97)
        Me.TableLayoutPanel2.TabIndex = 7
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.Image = My.Resources.Resources.icons8_upload_to_ftp_96
        Me.PictureBox2.Location = New System.Drawing.Point(542, 2)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'MetroLabel2
        '
        Me.MetroLabel2.AutoSize = True
        Me.MetroLabel2.Location = New System.Drawing.Point(2, 0)
        Me.MetroLabel2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel2.Name = "MetroLabel2"
        Me.MetroLabel2.Size = New System.Drawing.Size(168, 19)
        Me.MetroLabel2.TabIndex = 0
        Me.MetroLabel2.Text = "Load Parameters from File:"
        '
        'LoadParamPictureBox
        '
        Me.LoadParamPictureBox.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LoadParamPictureBox.Image = My.Resources.Resources.icons8_dots_loading
        Me.LoadParamPictureBox.Location = New System.Drawing.Point(136, 40)
        Me.LoadParamPictureBox.Margin = New System.Windows.Forms.Padding(2)
        Me.LoadParamPictureBox.Name = "LoadParamPictureBox"
        Me.LoadParamPictureBox.Size = New System.Drawing.Size(34, 34)
        Me.LoadParamPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LoadParamPictureBox.TabIndex = 6
        Me.LoadParamPictureBox.TabStop = False
        Me.LoadParamPictureBox.Visible = False
        '
        'LoadfromFileButton
        '
        Me.LoadfromFileButton.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LoadfromFileButton.Location = New System.Drawing.Point(413, 48)
        Me.LoadfromFileButton.Margin = New System.Windows.Forms.Padding(2)
        Me.LoadfromFileButton.Name = "LoadfromFileButton"
        Me.LoadfromFileButton.Size = New System.Drawing.Size(100, 18)
        Me.LoadfromFileButton.TabIndex = 3
        Me.LoadfromFileButton.Text = "Load Parameters"
        Me.LoadfromFileButton.UseSelectable = True
        '
        'LoadParamLabel
        '
        Me.LoadParamLabel.AutoSize = True
        Me.LoadParamLabel.Location = New System.Drawing.Point(174, 76)
        Me.LoadParamLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LoadParamLabel.Name = "LoadParamLabel"
        Me.LoadParamLabel.Size = New System.Drawing.Size(83, 19)
        Me.LoadParamLabel.TabIndex = 5
        Me.LoadParamLabel.Text = "MetroLabel5"
        Me.LoadParamLabel.Visible = False
        '
        'LoadParamProgressBar
        '
        Me.LoadParamProgressBar.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LoadParamProgressBar.Location = New System.Drawing.Point(174, 47)
        Me.LoadParamProgressBar.Margin = New System.Windows.Forms.Padding(2)
        Me.LoadParamProgressBar.Maximum = 512
        Me.LoadParamProgressBar.Name = "LoadParamProgressBar"
        Me.LoadParamProgressBar.Size = New System.Drawing.Size(225, 19)
        Me.LoadParamProgressBar.Step = 1
        Me.LoadParamProgressBar.Style = MetroFramework.MetroColorStyle.Yellow
        Me.LoadParamProgressBar.TabIndex = 4
        '
        'PictureBox6
        '
        Me.PictureBox6.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.PictureBox6.Image = My.Resources.Resources.icons8_dots_loading
        Me.PictureBox6.Location = New System.Drawing.Point(137, 39)
        Me.PictureBox6.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(33, 33)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 6
        Me.PictureBox6.TabStop = False
        Me.PictureBox6.Visible = False
        '
        'SaveParamLabel
        '
        Me.SaveParamLabel.AutoSize = True
        Me.SaveParamLabel.Location = New System.Drawing.Point(174, 74)
        Me.SaveParamLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.SaveParamLabel.Name = "SaveParamLabel"
        Me.SaveParamLabel.Size = New System.Drawing.Size(83, 19)
        Me.SaveParamLabel.TabIndex = 5
        Me.SaveParamLabel.Text = "MetroLabel6"
        Me.SaveParamLabel.Visible = False
        '
        'SaveToFileProgressBar
        '
        Me.SaveToFileProgressBar.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SaveToFileProgressBar.Location = New System.Drawing.Point(174, 46)
        Me.SaveToFileProgressBar.Margin = New System.Windows.Forms.Padding(2)
        Me.SaveToFileProgressBar.Maximum = 512
        Me.SaveToFileProgressBar.Name = "SaveToFileProgressBar"
        Me.SaveToFileProgressBar.Size = New System.Drawing.Size(225, 19)
        Me.SaveToFileProgressBar.Step = 1
        Me.SaveToFileProgressBar.Style = MetroFramework.MetroColorStyle.Yellow
        Me.SaveToFileProgressBar.TabIndex = 4
        '
        'SavetoFileButton
        '
        Me.SavetoFileButton.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.SavetoFileButton.Location = New System.Drawing.Point(459, 46)
        Me.SavetoFileButton.Margin = New System.Windows.Forms.Padding(2)
        Me.SavetoFileButton.Name = "SavetoFileButton"
        Me.SavetoFileButton.Size = New System.Drawing.Size(54, 18)
        Me.SavetoFileButton.TabIndex = 3
        Me.SavetoFileButton.Text = "Save"
        Me.SavetoFileButton.UseSelectable = True
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.Image = My.Resources.Resources.icons8_download_from_ftp_96
        Me.PictureBox3.Location = New System.Drawing.Point(542, 2)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 2
        Me.PictureBox3.TabStop = False
        '
        'MetroLabel3
        '
        Me.MetroLabel3.AutoSize = True
        Me.MetroLabel3.Location = New System.Drawing.Point(2, 0)
        Me.MetroLabel3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MetroLabel3.Name = "MetroLabel3"
        Me.MetroLabel3.Size = New System.Drawing.Size(149, 19)
        Me.MetroLabel3.TabIndex = 1
        Me.MetroLabel3.Text = "Save Parameters to File:"
        '
        'SavingsCloseButton
        '
        Me.SavingsCloseButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SavingsCloseButton.Location = New System.Drawing.Point(522, 78)
        Me.SavingsCloseButton.Margin = New System.Windows.Forms.Padding(2)
        Me.SavingsCloseButton.Name = "SavingsCloseButton"
        Me.SavingsCloseButton.Size = New System.Drawing.Size(50, 15)
        Me.SavingsCloseButton.TabIndex = 0
        Me.SavingsCloseButton.Text = "Close"
        Me.SavingsCloseButton.UseSelectable = True
        '
        'SavetoFileDialog
        '
        Me.SavetoFileDialog.Filter = "*.PRM|*.prm|Tutti i file|*.*"
        Me.SavetoFileDialog.Title = "Save Parameter to File"
        '
        'LoadFromFileDialog
        '
        Me.LoadFromFileDialog.FileName = "OpenFileDialog1"
        Me.LoadFromFileDialog.Filter = "*.PRM|*.prm|Tutti i file|*.*"
        Me.LoadFromFileDialog.Title = "Load Parameters from File"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 4
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.PictureBox3, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.SaveParamLabel, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.MetroLabel3, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.PictureBox6, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.SavetoFileButton, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.SaveToFileProgressBar, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.SavingsCloseButton, 3, 2)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 3
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(574, 95)
        Me.TableLayoutPanel3.TabIndex = 7
        '
        'Savings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(602, 363)
        Me.ControlBox = False
        Me.Controls.Add(Me.SavingsSplitContainer1)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "Savings"
        Me.Padding = New System.Windows.Forms.Padding(13, 60, 13, 13)
        Me.ShowIcon = False
        Me.Style = MetroFramework.MetroColorStyle.Red
        Me.Text = "Data Saving Panel"
        Me.SavingsSplitContainer1.Panel1.ResumeLayout(False)
        Me.SavingsSplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SavingsSplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SavingsSplitContainer1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaveDataPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SavingsSplitContainer2.Panel1.ResumeLayout(False)
        Me.SavingsSplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SavingsSplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SavingsSplitContainer2.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoadParamPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SavingsSplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SavingsSplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents SavingsCloseButton As MetroFramework.Controls.MetroButton
    Friend WithEvents MetroLabel1 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel2 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel3 As MetroFramework.Controls.MetroLabel
    Friend WithEvents SaveToEEPROMButton As MetroFramework.Controls.MetroButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LoadfromFileButton As MetroFramework.Controls.MetroButton
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents SavetoFileButton As MetroFramework.Controls.MetroButton
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents SaveToEEPROMProgressBar As MetroFramework.Controls.MetroProgressBar
    Friend WithEvents LoadParamProgressBar As MetroFramework.Controls.MetroProgressBar
    Friend WithEvents SaveToFileProgressBar As MetroFramework.Controls.MetroProgressBar
    Friend WithEvents SaveDataLabel As MetroFramework.Controls.MetroLabel
    Friend WithEvents LoadParamLabel As MetroFramework.Controls.MetroLabel
    Friend WithEvents SaveParamLabel As MetroFramework.Controls.MetroLabel
    Friend WithEvents SaveDataPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents LoadParamPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents SavetoFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents LoadFromFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
End Class
