Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(559, 344)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(43, 20)
        Me.TextBox48.TabIndex = 19
        '
        'TextBox49
        '
        Me.TextBox49.Location = New System.Drawing.Point(559, 320)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(43, 20)
        Me.TextBox49.TabIndex = 18
        '
        'TextBox50
        '
        Me.TextBox50.Location = New System.Drawing.Point(388, 345)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(43, 20)
        Me.TextBox50.TabIndex = 16
        '
        'TextBox51
        '
        Me.TextBox51.Location = New System.Drawing.Point(388, 320)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(43, 20)
        Me.TextBox51.TabIndex = 15
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(347, 348)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(31, 13)
        Me.Label149.TabIndex = 10
        Me.Label149.Text = "2-3 ="
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(347, 325)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(31, 13)
        Me.Label150.TabIndex = 9
        Me.Label150.Text = "1-2 ="
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.AliceBlue
        Me.PictureBox13.Location = New System.Drawing.Point(27, 6)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(680, 290)
        Me.PictureBox13.TabIndex = 8
        Me.PictureBox13.TabStop = False
        '
        'GroupBox57
        '
        Me.GroupBox57.Controls.Add(Me.Label151)
        Me.GroupBox57.Controls.Add(Me.ProgressBar2)
        Me.GroupBox57.Controls.Add(Me.Label152)
        Me.GroupBox57.Controls.Add(Me.Label153)
        Me.GroupBox57.Controls.Add(Me.GroupBox58)
        Me.GroupBox57.Controls.Add(Me.Label155)
        Me.GroupBox57.Controls.Add(Me.ProgressBar4)
        Me.GroupBox57.Controls.Add(Me.Label156)
        Me.GroupBox57.Controls.Add(Me.Label157)
        Me.GroupBox57.Controls.Add(Me.Label158)
        Me.GroupBox57.Controls.Add(Me.ProgressBar5)
        Me.GroupBox57.Controls.Add(Me.Label159)
        Me.GroupBox57.Controls.Add(Me.RichTextBox1)
        Me.GroupBox57.Location = New System.Drawing.Point(27, 446)
        Me.GroupBox57.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox57.Name = "GroupBox57"
        Me.GroupBox57.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox57.Size = New System.Drawing.Size(596, 410)
        Me.GroupBox57.TabIndex = 7
        Me.GroupBox57.TabStop = False
        Me.GroupBox57.Text = "Received Data"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(187, 111)
        Me.Label151.MaximumSize = New System.Drawing.Size(100, 0)
        Me.Label151.MinimumSize = New System.Drawing.Size(100, 0)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(100, 13)
        Me.Label151.TabIndex = 21
        Me.Label151.Text = "0%"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ProgressBar2
        '
        Me.ProgressBar2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ProgressBar2.Location = New System.Drawing.Point(14, 128)
        Me.ProgressBar2.Maximum = 1000
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(270, 24)
        Me.ProgressBar2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar2.TabIndex = 20
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(12, 111)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(117, 13)
        Me.Label152.TabIndex = 19
        Me.Label152.Text = "Converter Slip (0-100%)"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Location = New System.Drawing.Point(187, 254)
        Me.Label153.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label153.MaximumSize = New System.Drawing.Size(100, 0)
        Me.Label153.MinimumSize = New System.Drawing.Size(100, 0)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(100, 13)
        Me.Label153.TabIndex = 18
        Me.Label153.Text = "0 RPM"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox58
        '
        Me.GroupBox58.Controls.Add(Me.CheckBox46)
        Me.GroupBox58.Controls.Add(Me.Label154)
        Me.GroupBox58.Controls.Add(Me.Button2)
        Me.GroupBox58.Controls.Add(Me.TextBox52)
        Me.GroupBox58.Location = New System.Drawing.Point(310, 17)
        Me.GroupBox58.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox58.Name = "GroupBox58"
        Me.GroupBox58.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox58.Size = New System.Drawing.Size(273, 250)
        Me.GroupBox58.TabIndex = 6
        Me.GroupBox58.TabStop = False
        Me.GroupBox58.Text = "Configuration"
        '
        'CheckBox46
        '
        Me.CheckBox46.AutoSize = True
        Me.CheckBox46.Location = New System.Drawing.Point(87, 81)
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.Size = New System.Drawing.Size(69, 17)
        Me.CheckBox46.TabIndex = 3
        Me.CheckBox46.Text = "Checked"
        Me.CheckBox46.UseVisualStyleBackColor = True
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(7, 45)
        Me.Label154.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(56, 13)
        Me.Label154.TabIndex = 2
        Me.Label154.Text = "Out DATA"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(194, 42)
        Me.Button2.Margin = New System.Windows.Forms.Padding(2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(70, 22)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Send"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(70, 42)
        Me.TextBox52.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(110, 20)
        Me.TextBox52.TabIndex = 0
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Location = New System.Drawing.Point(12, 254)
        Me.Label155.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(150, 13)
        Me.Label155.TabIndex = 17
        Me.Label155.Text = "Transmission Input Shaft RPM"
        '
        'ProgressBar4
        '
        Me.ProgressBar4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ProgressBar4.Location = New System.Drawing.Point(14, 271)
        Me.ProgressBar4.Maximum = 13000
        Me.ProgressBar4.Name = "ProgressBar4"
        Me.ProgressBar4.Size = New System.Drawing.Size(270, 24)
        Me.ProgressBar4.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar4.TabIndex = 16
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Location = New System.Drawing.Point(184, 208)
        Me.Label156.MaximumSize = New System.Drawing.Size(100, 0)
        Me.Label156.MinimumSize = New System.Drawing.Size(100, 0)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(100, 13)
        Me.Label156.TabIndex = 15
        Me.Label156.Text = "0 RPM"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Location = New System.Drawing.Point(184, 161)
        Me.Label157.MaximumSize = New System.Drawing.Size(100, 0)
        Me.Label157.MinimumSize = New System.Drawing.Size(100, 0)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(100, 13)
        Me.Label157.TabIndex = 14
        Me.Label157.Text = "0.50VDC"
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(12, 208)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(121, 13)
        Me.Label158.TabIndex = 11
        Me.Label158.Text = "Engine Crankshaft RPM"
        '
        'ProgressBar5
        '
        Me.ProgressBar5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ProgressBar5.Location = New System.Drawing.Point(14, 178)
        Me.ProgressBar5.Maximum = 500
        Me.ProgressBar5.Name = "ProgressBar5"
        Me.ProgressBar5.Size = New System.Drawing.Size(270, 24)
        Me.ProgressBar5.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar5.TabIndex = 12
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(12, 161)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(124, 13)
        Me.Label159.TabIndex = 10
        Me.Label159.Text = "Output Voltage (0-5VDC)"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(14, 17)
        Me.RichTextBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(271, 64)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = ""
        '
        'Timer4
        '
        Me.Timer4.Interval = 1000
        '
        'PanelMainFrm
        '
        Me.PanelMainFrm.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PanelMainFrm.Controls.Add(Me.TabControl1)
        Me.PanelMainFrm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelMainFrm.Location = New System.Drawing.Point(10, 10)
        Me.PanelMainFrm.Margin = New System.Windows.Forms.Padding(40)
        Me.PanelMainFrm.Name = "PanelMainFrm"
        Me.PanelMainFrm.Size = New System.Drawing.Size(1244, 661)
        Me.PanelMainFrm.TabIndex = 15
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        '
        'Timer6
        '
        Me.Timer6.Interval = 500
        '
        'Timer7
        '
        Me.Timer7.Interval = 250
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BackgroundImage = My.Resources.greencf
        Me.ClientSize = New System.Drawing.Size(1264, 681)
        Me.Controls.Add(Me.PanelMainFrm)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "frmMain"
        Me.Padding = New System.Windows.Forms.Padding(10)
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "TelroNia"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageConn.ResumeLayout(False)
        Me.TabPageConn.PerformLayout()
        Me.GroupBoxLoadedMapFile.ResumeLayout(False)
        Me.GroupBoxLoadedMapFile.PerformLayout()
        CType(Me.FileLedOn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FileLedOff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxStatus.ResumeLayout(False)
        Me.GroupBoxSave.ResumeLayout(False)
        Me.GroupBoxSave.PerformLayout()
        Me.GroupBoxMaps.ResumeLayout(False)
        Me.GroupDatalog.ResumeLayout(False)
        Me.GroupDatalog.PerformLayout()
        CType(Me.DatalogLEDon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatalogLEDoff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxAbout.ResumeLayout(False)
        Me.GroupBoxAbout.PerformLayout()
        CType(Me.UpdateIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxConnectedDevice.ResumeLayout(False)
        Me.GroupBoxConnectedDevice.PerformLayout()
        Me.CONN.ResumeLayout(False)
        Me.CONN.PerformLayout()
        CType(Me.PictureBoxConnecting, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GreenStatusOff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GreenStatusOn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YellowStatusOn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AuxDevices.ResumeLayout(False)
        Me.GroupBoxSmartCan3.ResumeLayout(False)
        Me.GroupBoxSmartCan3.PerformLayout()
        Me.GroupBoxSmartCan2.ResumeLayout(False)
        Me.GroupBoxSmartCan2.PerformLayout()
        Me.GroupBoxSmartCan1.ResumeLayout(False)
        Me.GroupBoxSmartCan1.PerformLayout()
        Me.TabPageInterface.ResumeLayout(False)
        Me.GBSmart2Expansion.ResumeLayout(False)
        Me.GBSmart2Expansion.PerformLayout()
        Me.GroupBox61.ResumeLayout(False)
        Me.GroupBox61.PerformLayout()
        Me.GroupBoxColoredBoxes.ResumeLayout(False)
        Me.GroupBoxColoredBoxes.PerformLayout()
        Me.GroupBoxHoldDn.ResumeLayout(False)
        Me.GroupBoxHoldDn.PerformLayout()
        Me.GroupBoxHoldUp.ResumeLayout(False)
        Me.GroupBoxHoldUp.PerformLayout()
        Me.GroupBoxDisplay.ResumeLayout(False)
        Me.GroupBoxDisplay.PerformLayout()
        Me.GroupBoxEcoLed.ResumeLayout(False)
        Me.GroupBoxEcoLed.PerformLayout()
        Me.GroupBoxAudioBeeps.ResumeLayout(False)
        Me.GroupBoxAudioBeeps.PerformLayout()
        Me.GroupBoxPRND.ResumeLayout(False)
        Me.GroupBoxPRND.PerformLayout()
        Me.GroupBoxDispProto.ResumeLayout(False)
        Me.TabPageDiag.ResumeLayout(False)
        Me.GbDoSwitchStates.ResumeLayout(False)
        Me.GbDoSwitchStates.PerformLayout()
        Me.PanelDO4.ResumeLayout(False)
        Me.PanelDO4.PerformLayout()
        CType(Me.DO4InputLed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelDO1.ResumeLayout(False)
        Me.PanelDO1.PerformLayout()
        CType(Me.DO1InputLed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelDO3.ResumeLayout(False)
        Me.PanelDO3.PerformLayout()
        CType(Me.DO3InputLed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelDO2.ResumeLayout(False)
        Me.PanelDO2.PerformLayout()
        CType(Me.DO2InputLed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GbAnalogSwitchStates.ResumeLayout(False)
        Me.GbAnalogSwitchStates.PerformLayout()
        Me.PanelAI4.ResumeLayout(False)
        Me.PanelAI4.PerformLayout()
        CType(Me.AI4Led, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI13LED, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAI1.ResumeLayout(False)
        Me.PanelAI1.PerformLayout()
        CType(Me.AI1Led, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI10LED, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAI3.ResumeLayout(False)
        Me.PanelAI3.PerformLayout()
        CType(Me.AI3Led, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI12LED, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAI2.ResumeLayout(False)
        Me.PanelAI2.PerformLayout()
        CType(Me.AI2Led, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI11LED, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxSOL.ResumeLayout(False)
        Me.PanelSolH.ResumeLayout(False)
        CType(Me.SolHLed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelSolD.ResumeLayout(False)
        CType(Me.SolDled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SolDledOff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelSolG.ResumeLayout(False)
        CType(Me.SolGled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelSolC.ResumeLayout(False)
        CType(Me.SolCled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SolCledOff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelSolF.ResumeLayout(False)
        CType(Me.SolFled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        CType(Me.SolBled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SolBledOff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelSolE.ResumeLayout(False)
        CType(Me.SolEled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SolEledOff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        CType(Me.SolAled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SolAledOff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxDO.ResumeLayout(False)
        Me.GbTestDo4.ResumeLayout(False)
        CType(Me.DO4LED2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GbTestDo3.ResumeLayout(False)
        CType(Me.DO3LED2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GbTestDo2.ResumeLayout(False)
        CType(Me.DO2LED2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DO2LED, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GbTestDo1.ResumeLayout(False)
        CType(Me.DO1LED2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DO1LED, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxAI.ResumeLayout(False)
        Me.GroupBoxAI.PerformLayout()
        Me.GroupBoxRatchet.ResumeLayout(False)
        Me.GroupBoxRatchet.PerformLayout()
        Me.GroupBox62.ResumeLayout(False)
        Me.GroupBox62.PerformLayout()
        Me.GroupBoxShiftSelect.ResumeLayout(False)
        Me.GroupBoxShiftSelect.PerformLayout()
        Me.GroupBoxDI.ResumeLayout(False)
        Me.GroupBoxDI.PerformLayout()
        Me.PanelDI1.ResumeLayout(False)
        Me.PanelDI1.PerformLayout()
        CType(Me.DI1LED2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI1LED, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelDI2.ResumeLayout(False)
        Me.PanelDI2.PerformLayout()
        CType(Me.DI2LED2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI2LED, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelDI5.ResumeLayout(False)
        Me.PanelDI5.PerformLayout()
        CType(Me.DI5LED2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI5LED, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelDI6.ResumeLayout(False)
        Me.PanelDI6.PerformLayout()
        CType(Me.DI6LED2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI6LED, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelDI7.ResumeLayout(False)
        Me.PanelDI7.PerformLayout()
        CType(Me.DI7LED2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI7LED, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelDI8.ResumeLayout(False)
        Me.PanelDI8.PerformLayout()
        CType(Me.DI8LED2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI8LED, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelDI4.ResumeLayout(False)
        Me.PanelDI4.PerformLayout()
        CType(Me.DI4LED2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI4LED, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelDI3.ResumeLayout(False)
        Me.PanelDI3.PerformLayout()
        CType(Me.DI3LED2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DI3LED, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxDF.ResumeLayout(False)
        Me.PanelAuto.ResumeLayout(False)
        Me.PanelAuto.PerformLayout()
        CType(Me.AutoInputLed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AutoInputLED2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelMap.ResumeLayout(False)
        Me.PanelMap.PerformLayout()
        CType(Me.MapInputLed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MapInputLed2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEco.ResumeLayout(False)
        Me.PanelEco.PerformLayout()
        CType(Me.EcoLED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelOd.ResumeLayout(False)
        Me.PanelOd.PerformLayout()
        CType(Me.OdLed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OdLedOff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelStall.ResumeLayout(False)
        Me.PanelStall.PerformLayout()
        CType(Me.StallupInputLedOn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StallupDiagLEDOff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelBrake.ResumeLayout(False)
        Me.PanelBrake.PerformLayout()
        CType(Me.BrakeLED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PcsLed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTCU.ResumeLayout(False)
        Me.PanelTCU.PerformLayout()
        CType(Me.TcuActiveLed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelLimp.ResumeLayout(False)
        Me.PanelLimp.PerformLayout()
        CType(Me.LimpModeLed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LimpModeLed2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel39.ResumeLayout(False)
        Me.Panel39.PerformLayout()
        CType(Me.DnBtnLed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DnBtnLedOff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel40.ResumeLayout(False)
        Me.Panel40.PerformLayout()
        CType(Me.UpBtnLed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpBtnLedOff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxOutCurrent.ResumeLayout(False)
        Me.GroupBoxOutCurrent.PerformLayout()
        Me.PanelCurrentDO34.ResumeLayout(False)
        Me.PanelCurrentDO34.PerformLayout()
        Me.PanelCurrentEFG.ResumeLayout(False)
        Me.PanelCurrentEFG.PerformLayout()
        Me.TabPageDnShift.ResumeLayout(False)
        Me.GroupBoxODdnshift.ResumeLayout(False)
        Me.GroupBoxODdnshift.PerformLayout()
        Me.GroupBoxDNSHFTPROTO.ResumeLayout(False)
        Me.GroupBoxDNSHFTPROTO.PerformLayout()
        Me.TabPageUpShift.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBoxUpShiftEnable.ResumeLayout(False)
        Me.GroupBoxUpShiftEnable.PerformLayout()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxRpmTps.ResumeLayout(False)
        Me.GroupBoxRpmTps.PerformLayout()
        Me.GroupBoxUpShiftDebounce.ResumeLayout(False)
        Me.GroupBoxUpShiftDebounce.PerformLayout()
        Me.GroupBoxRPM5to6.ResumeLayout(False)
        Me.GroupBoxRPM5to6.PerformLayout()
        Me.GroupBoxRPM4to5.ResumeLayout(False)
        Me.GroupBoxRPM4to5.PerformLayout()
        Me.GroupBoxRPM3to4.ResumeLayout(False)
        Me.GroupBoxRPM3to4.PerformLayout()
        Me.GroupBoxRPM2to3.ResumeLayout(False)
        Me.GroupBoxRPM2to3.PerformLayout()
        Me.GroupBoxRPM1to2.ResumeLayout(False)
        Me.GroupBoxRPM1to2.PerformLayout()
        Me.TabPageAdv.ResumeLayout(False)
        Me.TabPageAdv.PerformLayout()
        Me.GBDIxPullDown.ResumeLayout(False)
        Me.GBDIxPullDown.PerformLayout()
        Me.GroupBoxAccelerometer.ResumeLayout(False)
        Me.GroupBoxAccelerometer.PerformLayout()
        Me.GroupBoxCalibrateTPS.ResumeLayout(False)
        Me.GroupBoxCalibrateTPS.PerformLayout()
        Me.GroupBoxRatchetCal.ResumeLayout(False)
        Me.GroupBoxRatchetCal.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.GroupBoxPPM.ResumeLayout(False)
        Me.GroupBoxPPM.PerformLayout()
        Me.GroupBoxUnit.ResumeLayout(False)
        Me.GroupBoxPPR.ResumeLayout(False)
        Me.GroupBoxPPR.PerformLayout()
        Me.GroupBoxGear.ResumeLayout(False)
        Me.GroupBoxGear.PerformLayout()
        Me.GroupBoxNumGears.ResumeLayout(False)
        Me.GroupBoxNumGears.PerformLayout()
        Me.GroupBoxSlip.ResumeLayout(False)
        Me.GroupBoxSlip.PerformLayout()
        Me.GroupBoxAdaptive.ResumeLayout(False)
        Me.GroupBoxAdaptive.PerformLayout()
        Me.GroupBoxPG.ResumeLayout(False)
        Me.GroupBoxPG.PerformLayout()
        Me.GroupBoxDefaults.ResumeLayout(False)
        Me.GroupBoxDefaults.PerformLayout()
        Me.GroupBoxRatio.ResumeLayout(False)
        Me.GroupBoxRatio.PerformLayout()
        Me.GroupBoxOutputRPM.ResumeLayout(False)
        Me.GroupBoxOutputRPM.PerformLayout()
        Me.GroupBoxInputRPM.ResumeLayout(False)
        Me.GroupBoxInputRPM.PerformLayout()
        Me.GroupBoxDTCs.ResumeLayout(False)
        Me.GroupBoxDTCs.PerformLayout()
        Me.TabPageLock.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBoxLockEnable.ResumeLayout(False)
        Me.GroupBoxLockEnable.PerformLayout()
        Me.PanelLockPWM.ResumeLayout(False)
        Me.PanelLockPWM.PerformLayout()
        CType(Me.LockLED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LockupBoxRPM.ResumeLayout(False)
        Me.LockupBoxRPM.PerformLayout()
        Me.LockupBoxMPH.ResumeLayout(False)
        Me.LockupBoxMPH.PerformLayout()
        Me.LockupBoxTPS.ResumeLayout(False)
        Me.LockupBoxTPS.PerformLayout()
        Me.LockupBoxConfig.ResumeLayout(False)
        Me.LockupBoxConfig.PerformLayout()
        Me.LockupBox6.ResumeLayout(False)
        Me.LockupBox6.PerformLayout()
        Me.LockupBox5.ResumeLayout(False)
        Me.LockupBox5.PerformLayout()
        Me.LockupBox4.ResumeLayout(False)
        Me.LockupBox4.PerformLayout()
        Me.LockupBox3.ResumeLayout(False)
        Me.LockupBox3.PerformLayout()
        Me.LockupBox2.ResumeLayout(False)
        Me.LockupBox2.PerformLayout()
        Me.LockupBox1.ResumeLayout(False)
        Me.LockupBox1.PerformLayout()
        Me.TabPageSoft.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.GroupBoxSoftshiftEnable.ResumeLayout(False)
        Me.GroupBoxSoftshiftEnable.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBoxPCSdownshift2.ResumeLayout(False)
        Me.GroupBoxPCSdownshift2.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBoxPCSdownshift.ResumeLayout(False)
        Me.GroupBoxPCSdownshift.PerformLayout()
        Me.GroupBoxPCSupshift.ResumeLayout(False)
        Me.GroupBoxPCSupshift.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.TabPageWin.ResumeLayout(False)
        Me.GroupBox54.ResumeLayout(False)
        Me.GroupBoxStall.ResumeLayout(False)
        Me.GroupBoxStall.PerformLayout()
        CType(Me.StallupLEDon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StallupLED, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxWin2.ResumeLayout(False)
        Me.GroupBoxWin2.PerformLayout()
        CType(Me.Window2LEDon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Window2LED, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxWin1.ResumeLayout(False)
        Me.GroupBoxWin1.PerformLayout()
        CType(Me.Window1LEDon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Window1LED, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageInput.ResumeLayout(False)
        Me.GroupBoxDIxConfig2.ResumeLayout(False)
        Me.GroupBox80.ResumeLayout(False)
        Me.GroupBox80.PerformLayout()
        Me.GroupBox81.ResumeLayout(False)
        Me.GroupBox81.PerformLayout()
        Me.GroupBox82.ResumeLayout(False)
        Me.GroupBox82.PerformLayout()
        Me.GroupBox83.ResumeLayout(False)
        Me.GroupBox83.PerformLayout()
        Me.GroupBox84.ResumeLayout(False)
        Me.GroupBox84.PerformLayout()
        Me.GroupBox78.ResumeLayout(False)
        Me.GroupBox78.PerformLayout()
        Me.GroupBox85.ResumeLayout(False)
        Me.GroupBox85.PerformLayout()
        Me.GroupBoxDIxConfig3.ResumeLayout(False)
        Me.GroupBox86.ResumeLayout(False)
        Me.GroupBox86.PerformLayout()
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.GroupBox89.ResumeLayout(False)
        Me.GroupBox89.PerformLayout()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        Me.GroupBox88.ResumeLayout(False)
        Me.GroupBox88.PerformLayout()
        Me.GroupBox73.ResumeLayout(False)
        Me.GroupBox73.PerformLayout()
        Me.GroupBoxAI4.ResumeLayout(False)
        Me.GroupBox87.ResumeLayout(False)
        Me.GroupBox87.PerformLayout()
        Me.GroupBox74.ResumeLayout(False)
        Me.GroupBox74.PerformLayout()
        Me.GroupBoxAI3.ResumeLayout(False)
        Me.GroupBox79.ResumeLayout(False)
        Me.GroupBoxAI1.ResumeLayout(False)
        Me.GroupBoxAI2.ResumeLayout(False)
        Me.GroupBoxDIxConfig1.ResumeLayout(False)
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.GroupBox72.ResumeLayout(False)
        Me.GroupBox72.PerformLayout()
        Me.GroupBox71.ResumeLayout(False)
        Me.GroupBox71.PerformLayout()
        Me.GroupBox70.ResumeLayout(False)
        Me.GroupBox70.PerformLayout()
        Me.GroupBox77.ResumeLayout(False)
        Me.GroupBox77.PerformLayout()
        Me.GroupBox59.ResumeLayout(False)
        Me.GroupBox59.PerformLayout()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.GroupBoxDIx.ResumeLayout(False)
        Me.GroupBoxDI10.ResumeLayout(False)
        Me.GroupBoxDI5.ResumeLayout(False)
        Me.GroupBoxDI9.ResumeLayout(False)
        Me.GroupBoxDI4.ResumeLayout(False)
        Me.GroupBoxDI8.ResumeLayout(False)
        Me.GroupBoxDI3.ResumeLayout(False)
        Me.GroupBoxDI7.ResumeLayout(False)
        Me.GroupBoxDI2.ResumeLayout(False)
        Me.GroupBoxDI6.ResumeLayout(False)
        Me.GroupBoxDI1.ResumeLayout(False)
        Me.GroupBoxAIx.ResumeLayout(False)
        Me.GroupBox90.ResumeLayout(False)
        Me.GroupBox90.PerformLayout()
        Me.GroupBox91.ResumeLayout(False)
        Me.GroupBox91.PerformLayout()
        Me.GbPres2.ResumeLayout(False)
        Me.GBpres1.ResumeLayout(False)
        Me.GBtemp.ResumeLayout(False)
        Me.GBtemp.PerformLayout()
        Me.GBprnd.ResumeLayout(False)
        Me.GBtps.ResumeLayout(False)
        Me.GBFreqInput.ResumeLayout(False)
        Me.GBmph2.ResumeLayout(False)
        Me.GBmph2.PerformLayout()
        Me.GBoutputRPM.ResumeLayout(False)
        Me.GBoutputRPM.PerformLayout()
        Me.GBinputRpm.ResumeLayout(False)
        Me.GBinputRpm.PerformLayout()
        Me.GBmph.ResumeLayout(False)
        Me.GBmph.PerformLayout()
        Me.GBrpm.ResumeLayout(False)
        Me.GBrpm.PerformLayout()
        Me.GroupBoxInvertDI.ResumeLayout(False)
        Me.GroupBoxInvertDI.PerformLayout()
        Me.PanelDI678910.ResumeLayout(False)
        Me.PanelDI678910.PerformLayout()
        Me.TabPageOutput.ResumeLayout(False)
        Me.TabControlOutputs.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBoxInvertDO.ResumeLayout(False)
        Me.GroupBoxInvertDO.PerformLayout()
        Me.GroupBoxInvertSolX.ResumeLayout(False)
        Me.GroupBoxInvertSolX.PerformLayout()
        Me.GbSolMinCurrent.ResumeLayout(False)
        Me.GbSolMinCurrent.PerformLayout()
        Me.GroupBoxSolNeutral.ResumeLayout(False)
        Me.GroupBoxSolNeutral.PerformLayout()
        Me.PanelEFGneutral.ResumeLayout(False)
        Me.PanelEFGneutral.PerformLayout()
        Me.GroupBoxSolPark.ResumeLayout(False)
        Me.GroupBoxSolPark.PerformLayout()
        Me.PanelEFGpark.ResumeLayout(False)
        Me.PanelEFGpark.PerformLayout()
        Me.GroupBoxDOx.ResumeLayout(False)
        Me.GroupBoxDO4.ResumeLayout(False)
        Me.GroupBoxDO3.ResumeLayout(False)
        Me.GroupBoxDO2.ResumeLayout(False)
        Me.GroupBoxDO1.ResumeLayout(False)
        Me.GroupBoxSOLx.ResumeLayout(False)
        Me.GroupBoxSolH.ResumeLayout(False)
        Me.GroupBoxSolG.ResumeLayout(False)
        Me.GroupBoxSolF.ResumeLayout(False)
        Me.GroupBoxSolE.ResumeLayout(False)
        Me.GroupBoxSolD.ResumeLayout(False)
        Me.GroupBoxSolC.ResumeLayout(False)
        Me.GroupBoxSolB.ResumeLayout(False)
        Me.GroupBoxSolA.ResumeLayout(False)
        Me.GroupBoxSol1st.ResumeLayout(False)
        Me.GroupBoxSol1st.PerformLayout()
        Me.PanelEFG1.ResumeLayout(False)
        Me.PanelEFG1.PerformLayout()
        Me.GroupBoxSolReverse.ResumeLayout(False)
        Me.GroupBoxSolReverse.PerformLayout()
        Me.PanelEFGreverse.ResumeLayout(False)
        Me.PanelEFGreverse.PerformLayout()
        Me.GroupBoxSol2nd.ResumeLayout(False)
        Me.GroupBoxSol2nd.PerformLayout()
        Me.PanelEFG2.ResumeLayout(False)
        Me.PanelEFG2.PerformLayout()
        Me.GroupBoxSol6th.ResumeLayout(False)
        Me.GroupBoxSol6th.PerformLayout()
        Me.PanelEFG6.ResumeLayout(False)
        Me.PanelEFG6.PerformLayout()
        Me.GroupBoxSol3rd.ResumeLayout(False)
        Me.GroupBoxSol3rd.PerformLayout()
        Me.PanelEFG3.ResumeLayout(False)
        Me.PanelEFG3.PerformLayout()
        Me.GroupBoxSol5th.ResumeLayout(False)
        Me.GroupBoxSol5th.PerformLayout()
        Me.PanelEFG5.ResumeLayout(False)
        Me.PanelEFG5.PerformLayout()
        Me.GroupBoxSol4th.ResumeLayout(False)
        Me.GroupBoxSol4th.PerformLayout()
        Me.PanelEFG4.ResumeLayout(False)
        Me.PanelEFG4.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBoxDO4pwm.ResumeLayout(False)
        Me.GroupBoxDO4pwm.PerformLayout()
        Me.GroupBoxDO3pwm.ResumeLayout(False)
        Me.GroupBoxDO3pwm.PerformLayout()
        Me.GroupBoxSOLXpwm.ResumeLayout(False)
        Me.GroupBoxSOLXpwm.PerformLayout()
        Me.GroupBoxDO2pwm.ResumeLayout(False)
        Me.GroupBoxDO2pwm.PerformLayout()
        Me.GroupBoxSolGPwm.ResumeLayout(False)
        Me.GroupBoxSolGPwm.PerformLayout()
        Me.GroupBoxSolFPwm.ResumeLayout(False)
        Me.GroupBoxSolFPwm.PerformLayout()
        Me.GroupBoxSolEPwm.ResumeLayout(False)
        Me.GroupBoxSolEPwm.PerformLayout()
        Me.GroupBoxSolHPwm.ResumeLayout(False)
        Me.GroupBoxSolHPwm.PerformLayout()
        Me.GroupBoxDO1pwm.ResumeLayout(False)
        Me.GroupBoxDO1pwm.PerformLayout()
        Me.GroupBoxSolCPwm.ResumeLayout(False)
        Me.GroupBoxSolCPwm.PerformLayout()
        Me.GroupBoxSolBPwm.ResumeLayout(False)
        Me.GroupBoxSolBPwm.PerformLayout()
        Me.GroupBoxSolAPwm.ResumeLayout(False)
        Me.GroupBoxSolAPwm.PerformLayout()
        Me.GroupBoxSolDPwm.ResumeLayout(False)
        Me.GroupBoxSolDPwm.PerformLayout()
        Me.TabPageShiftE.ResumeLayout(False)
        Me.TabPageShiftE.PerformLayout()
        CType(Me.PB56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox46.ResumeLayout(False)
        Me.GroupBox46.PerformLayout()
        CType(Me.ledtcu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MapEcoLED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ledEco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShiftMap2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageShiftS.ResumeLayout(False)
        Me.TabPageShiftS.PerformLayout()
        CType(Me.PBS56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBS45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBS34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBS23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBS12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBS65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBS54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBS43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBS32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBS21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        CType(Me.ledtcu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MapSportLED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.led226, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShiftMap2S, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageMISC.ResumeLayout(False)
        Me.TabPageMISC.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBoxPeriod4.ResumeLayout(False)
        Me.GroupBoxPeriod3.ResumeLayout(False)
        Me.GroupBoxPeriod2.ResumeLayout(False)
        Me.GroupBoxPeriod.ResumeLayout(False)
        Me.TabPageLog.ResumeLayout(False)
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel38.ResumeLayout(False)
        Me.TabPageIOs.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox25.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox37.ResumeLayout(False)
        Me.GroupBox38.ResumeLayout(False)
        Me.GroupBox39.ResumeLayout(False)
        Me.GroupBox40.ResumeLayout(False)
        Me.GroupBox41.ResumeLayout(False)
        Me.GroupBox42.ResumeLayout(False)
        Me.GroupBox44.ResumeLayout(False)
        Me.GroupBox45.ResumeLayout(False)
        Me.GroupBox47.ResumeLayout(False)
        Me.GroupBox47.PerformLayout()
        Me.GroupBox48.ResumeLayout(False)
        Me.GroupBox48.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.GroupBox49.ResumeLayout(False)
        Me.GroupBox49.PerformLayout()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        Me.GroupBox50.ResumeLayout(False)
        Me.GroupBox50.PerformLayout()
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        Me.GroupBox51.ResumeLayout(False)
        Me.GroupBox51.PerformLayout()
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        Me.GroupBox52.ResumeLayout(False)
        Me.GroupBox52.PerformLayout()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.GroupBox53.ResumeLayout(False)
        Me.GroupBox53.PerformLayout()
        Me.Panel29.ResumeLayout(False)
        Me.Panel29.PerformLayout()
        Me.GroupBox55.ResumeLayout(False)
        Me.GroupBox55.PerformLayout()
        Me.Panel30.ResumeLayout(False)
        Me.Panel30.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox60.ResumeLayout(False)
        Me.Panel31.ResumeLayout(False)
        Me.Panel31.PerformLayout()
        CType(Me.IO1_LED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        CType(Me.IO2_LED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel33.ResumeLayout(False)
        Me.Panel33.PerformLayout()
        CType(Me.IO5_LED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel34.ResumeLayout(False)
        Me.Panel34.PerformLayout()
        CType(Me.IO6_LED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel35.ResumeLayout(False)
        Me.Panel35.PerformLayout()
        CType(Me.IO7_LED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel36.ResumeLayout(False)
        Me.Panel36.PerformLayout()
        CType(Me.IO8_LED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel41.ResumeLayout(False)
        Me.Panel41.PerformLayout()
        CType(Me.IO4_LED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel42.ResumeLayout(False)
        Me.Panel42.PerformLayout()
        CType(Me.IO3_LED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.DATA.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox56.ResumeLayout(False)
        Me.GroupBox56.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox57.ResumeLayout(False)
        Me.GroupBox57.PerformLayout()
        Me.GroupBox58.ResumeLayout(False)
        Me.GroupBox58.PerformLayout()
        Me.PanelMainFrm.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
