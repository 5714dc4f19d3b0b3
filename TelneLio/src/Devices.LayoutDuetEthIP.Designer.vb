Partial Class Devices
    Inherits MetroFramework.Forms.MetroForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        'MetroLabel198
        '
        MetroLabel198.Location = New Drawing.Point(233, 25)
        MetroLabel198.Margin = New Padding(2, 0, 2, 0)
        MetroLabel198.Name = "MetroLabel198"
        MetroLabel198.Size = New Drawing.Size(93, 19)
        MetroLabel198.TabIndex = 11
        MetroLabel198.Text = "24 Vdc+/-20%"
        '
        'MetroLabel199
        '
        MetroLabel199.Anchor = AnchorStyles.None
        MetroLabel199.AutoSize = True
        MetroLabel199.FontWeight = MetroFramework.MetroLabelWeight.Regular
        MetroLabel199.Location = New Drawing.Point(201, 2)
        MetroLabel199.Margin = New Padding(2, 0, 2, 0)
        MetroLabel199.Name = "MetroLabel199"
        MetroLabel199.Size = New Drawing.Size(105, 19)
        MetroLabel199.TabIndex = 25
        MetroLabel199.Text = "Duet AD 1,5 03"
        '
        'MetroLabel200
        '
        MetroLabel200.Anchor = AnchorStyles.None
        MetroLabel200.AutoSize = True
        MetroLabel200.FontWeight = MetroFramework.MetroLabelWeight.Regular
        MetroLabel200.Location = New Drawing.Point(350, 2)
        MetroLabel200.Margin = New Padding(2, 0, 2, 0)
        MetroLabel200.Name = "MetroLabel200"
        MetroLabel200.Size = New Drawing.Size(105, 19)
        MetroLabel200.TabIndex = 26
        MetroLabel200.Text = "Duet AD 2,8 02"
        '
        'MetroLabel201
        '
        MetroLabel201.Anchor = AnchorStyles.Right
        MetroLabel201.AutoSize = True
        MetroLabel201.Location = New Drawing.Point(279, 163)
        MetroLabel201.Margin = New Padding(2, 0, 2, 0)
        MetroLabel201.Name = "MetroLabel201"
        MetroLabel201.Size = New Drawing.Size(47, 19)
        MetroLabel201.TabIndex = 27
        MetroLabel201.Text = "480 W"
        '
        'MetroLabel202
        '
        MetroLabel202.Anchor = AnchorStyles.Right
        MetroLabel202.AutoSize = True
        MetroLabel202.Location = New Drawing.Point(292, 117)
        MetroLabel202.Margin = New Padding(2, 0, 2, 0)
        MetroLabel202.Name = "MetroLabel202"
        MetroLabel202.Size = New Drawing.Size(34, 19)
        MetroLabel202.TabIndex = 28
        MetroLabel202.Text = "15 A"
        '
        'MetroLabel203
        '
        MetroLabel203.Anchor = AnchorStyles.Right
        MetroLabel203.AutoSize = True
        MetroLabel203.Location = New Drawing.Point(382, 25)
        MetroLabel203.Margin = New Padding(2, 0, 2, 0)
        MetroLabel203.Name = "MetroLabel203"
        MetroLabel203.Size = New Drawing.Size(93, 19)
        MetroLabel203.TabIndex = 29
        MetroLabel203.Text = "24 Vdc+/-20%"
        '
        'MetroLabel204
        '
        MetroLabel204.Anchor = AnchorStyles.Right
        MetroLabel204.AutoSize = True
        MetroLabel204.Location = New Drawing.Point(434, 48)
        MetroLabel204.Margin = New Padding(2, 0, 2, 0)
        MetroLabel204.Name = "MetroLabel204"
        MetroLabel204.Size = New Drawing.Size(41, 19)
        MetroLabel204.TabIndex = 30
        MetroLabel204.Text = "7 Vdc"
        '
        'MetroLabel205
        '
        MetroLabel205.Anchor = AnchorStyles.Right
        MetroLabel205.AutoSize = True
        MetroLabel205.Location = New Drawing.Point(427, 71)
        MetroLabel205.Margin = New Padding(2, 0, 2, 0)
        MetroLabel205.Name = "MetroLabel205"
        MetroLabel205.Size = New Drawing.Size(48, 19)
        MetroLabel205.TabIndex = 31
        MetroLabel205.Text = "48 Vdc"
        '
        'MetroLabel206
        '
        MetroLabel206.Anchor = AnchorStyles.Right
        MetroLabel206.AutoSize = True
        MetroLabel206.Location = New Drawing.Point(427, 94)
        MetroLabel206.Margin = New Padding(2, 0, 2, 0)
        MetroLabel206.Name = "MetroLabel206"
        MetroLabel206.Size = New Drawing.Size(48, 19)
        MetroLabel206.TabIndex = 32
        MetroLabel206.Text = "55 Vdc"
        '
        'MetroLabel207
        '
        MetroLabel207.Anchor = AnchorStyles.Right
        MetroLabel207.AutoSize = True
        MetroLabel207.Location = New Drawing.Point(439, 117)
        MetroLabel207.Margin = New Padding(2, 0, 2, 0)
        MetroLabel207.Name = "MetroLabel207"
        MetroLabel207.Size = New Drawing.Size(36, 19)
        MetroLabel207.TabIndex = 33
        MetroLabel207.Text = "25 A"
        '
        'MetroLabel208
        '
        MetroLabel208.Anchor = AnchorStyles.Right
        MetroLabel208.AutoSize = True
        MetroLabel208.Location = New Drawing.Point(439, 140)
        MetroLabel208.Margin = New Padding(2, 0, 2, 0)
        MetroLabel208.Name = "MetroLabel208"
        MetroLabel208.Size = New Drawing.Size(36, 19)
        MetroLabel208.TabIndex = 34
        MetroLabel208.Text = "70 A"
        '
        'MetroLabel209
        '
        MetroLabel209.Anchor = AnchorStyles.Right
        MetroLabel209.AutoSize = True
        MetroLabel209.Location = New Drawing.Point(428, 163)
        MetroLabel209.Margin = New Padding(2, 0, 2, 0)
        MetroLabel209.Name = "MetroLabel209"
        MetroLabel209.Size = New Drawing.Size(47, 19)
        MetroLabel209.TabIndex = 35
        MetroLabel209.Text = "630 W"
        '
        'MetroLabel210
        '
        MetroLabel210.Anchor = AnchorStyles.Right
        MetroLabel210.AutoSize = True
        MetroLabel210.Location = New Drawing.Point(407, 209)
        MetroLabel210.Margin = New Padding(2, 0, 2, 0)
        MetroLabel210.Name = "MetroLabel210"
        MetroLabel210.Size = New Drawing.Size(68, 19)
        MetroLabel210.TabIndex = 36
        MetroLabel210.Text = "EthernetIP"
        '
        'DuetADEthIPSelectButton
        '
        DuetADEthIPSelectButton.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        DuetADEthIPSelectButton.Location = New Drawing.Point(515, 238)
        DuetADEthIPSelectButton.Margin = New Padding(2)
        DuetADEthIPSelectButton.Name = "DuetADEthIPSelectButton"
        DuetADEthIPSelectButton.Size = New Drawing.Size(80, 20)
        DuetADEthIPSelectButton.TabIndex = 22
        DuetADEthIPSelectButton.Text = "Select Drive"
        DuetADEthIPSelectButton.UseSelectable = True
        '
        'Devices
        '
        AutoScaleDimensions = New SizeF(6F, 13F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Drawing.Size(831, 424)
        Controls.Add(DevicesTabControl)
        Name = "Devices"
        Style = MetroFramework.MetroColorStyle.Red
        Text = "Devices"
        TopMost = True
        PalletConvTabPage.ResumeLayout(False)
        SplitContainer5.Panel1.ResumeLayout(False)
        SplitContainer5.Panel2.ResumeLayout(False)
        CType(SplitContainer5, ComponentModel.ISupportInitialize).EndInit()
        SplitContainer5.ResumeLayout(False)
        PCTabControl.ResumeLayout(False)
        MetroTabPage9.ResumeLayout(False)
        TableLayoutPanel5.ResumeLayout(False)
        TableLayoutPanel5.PerformLayout()
        MetroTabPage8.ResumeLayout(False)
        TableLayoutPanel7.ResumeLayout(False)
        TableLayoutPanel7.PerformLayout()
        MetroTabPage6.ResumeLayout(False)
        TableLayoutPanel6.ResumeLayout(False)
        TableLayoutPanel6.PerformLayout()
        SplitContainer6.Panel1.ResumeLayout(False)
        CType(SplitContainer6, ComponentModel.ISupportInitialize).EndInit()
        SplitContainer6.ResumeLayout(False)
        CType(PictureBox3, ComponentModel.ISupportInitialize).EndInit()
        DuetADTabPage.ResumeLayout(False)
        SplitContainer3.Panel1.ResumeLayout(False)
        SplitContainer3.Panel2.ResumeLayout(False)
        CType(SplitContainer3, ComponentModel.ISupportInitialize).EndInit()
        SplitContainer3.ResumeLayout(False)
        DuetADTabControl.ResumeLayout(False)
        MetroTabPage2.ResumeLayout(False)
        TableLayoutPanel2.ResumeLayout(False)
        TableLayoutPanel2.PerformLayout()
        MetroTabPage4.ResumeLayout(False)
        TableLayoutPanel3.ResumeLayout(False)
        TableLayoutPanel3.PerformLayout()
        MetroTabPage5.ResumeLayout(False)
        TableLayoutPanel4.ResumeLayout(False)
        TableLayoutPanel4.PerformLayout()
        SplitContainer4.Panel1.ResumeLayout(False)
        CType(SplitContainer4, ComponentModel.ISupportInitialize).EndInit()
        SplitContainer4.ResumeLayout(False)
        CType(PictureBox2, ComponentModel.ISupportInitialize).EndInit()
        WELVINIATabPage.ResumeLayout(False)
        SplitContainer1.Panel1.ResumeLayout(False)
        SplitContainer1.Panel2.ResumeLayout(False)
        CType(SplitContainer1, ComponentModel.ISupportInitialize).EndInit()
        SplitContainer1.ResumeLayout(False)
        WELVINIATabControl.ResumeLayout(False)
        MetroTabPage1.ResumeLayout(False)
        TableLayoutPanel1.ResumeLayout(False)
        TableLayoutPanel1.PerformLayout()
        SplitContainer2.Panel1.ResumeLayout(False)
        CType(SplitContainer2, ComponentModel.ISupportInitialize).EndInit()
        SplitContainer2.ResumeLayout(False)
        CType(PictureBox1, ComponentModel.ISupportInitialize).EndInit()
        DevicesTabControl.ResumeLayout(False)
        WELVINIALightTabPage.ResumeLayout(False)
        SplitContainer7.Panel1.ResumeLayout(False)
        SplitContainer7.Panel2.ResumeLayout(False)
        CType(SplitContainer7, ComponentModel.ISupportInitialize).EndInit()
        SplitContainer7.ResumeLayout(False)
        MetroTabControl2.ResumeLayout(False)
        MetroTabPage3.ResumeLayout(False)
        TableLayoutPanel8.ResumeLayout(False)
        TableLayoutPanel8.PerformLayout()
        SplitContainer8.Panel1.ResumeLayout(False)
        CType(SplitContainer8, ComponentModel.ISupportInitialize).EndInit()
        SplitContainer8.ResumeLayout(False)
        CType(PictureBox4, ComponentModel.ISupportInitialize).EndInit()
        MetroTabPage7.ResumeLayout(False)
        TableLayoutPanel9.ResumeLayout(False)
        TableLayoutPanel9.PerformLayout()
        ResumeLayout(False)
    End Sub
End Class
