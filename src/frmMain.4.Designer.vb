Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.GreenStatusOff.TabStop = False
        Me.GreenStatusOn.Image = CType(resources.GetObject("GreenStatusOn.Image"), System.Drawing.Image)
        Me.GreenStatusOn.Location = New System.Drawing.Point(46, 19)
        Me.GreenStatusOn.Name = "GreenStatusOn"
        Me.GreenStatusOn.Size = New System.Drawing.Size(31, 29)
        Me.GreenStatusOn.TabIndex = 7
        Me.GreenStatusOn.TabStop = False
        Me.YellowStatusOn.Image = CType(resources.GetObject("YellowStatusOn.Image"), System.Drawing.Image)
        Me.YellowStatusOn.Location = New System.Drawing.Point(46, 19)
        Me.YellowStatusOn.Name = "YellowStatusOn"
        Me.YellowStatusOn.Size = New System.Drawing.Size(31, 29)
        Me.YellowStatusOn.TabIndex = 85
        Me.YellowStatusOn.TabStop = False
        '
        'AuxDevices
        '
        Me.AuxDevices.BackColor = System.Drawing.Color.Transparent
        Me.AuxDevices.Controls.Add(Me.GroupBoxSmartCan3)
        Me.AuxDevices.Controls.Add(Me.GroupBoxSmartCan2)
        Me.AuxDevices.Controls.Add(Me.GroupBoxSmartCan1)
        Me.AuxDevices.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AuxDevices.Location = New System.Drawing.Point(323, 148)
        Me.AuxDevices.Name = "AuxDevices"
        Me.AuxDevices.Size = New System.Drawing.Size(300, 255)
        Me.AuxDevices.TabIndex = 83
        Me.AuxDevices.TabStop = False
        Me.AuxDevices.Text = "CONNECTED SMART2 DEVICES"
        '
        'GroupBoxSmartCan3
        '
        Me.GroupBoxSmartCan3.Controls.Add(Me.Label192)
        Me.GroupBoxSmartCan3.Controls.Add(Me.Label193)
        Me.GroupBoxSmartCan3.Controls.Add(Me.Label194)
        Me.GroupBoxSmartCan3.Location = New System.Drawing.Point(10, 164)
        Me.GroupBoxSmartCan3.Name = "GroupBoxSmartCan3"
        Me.GroupBoxSmartCan3.Size = New System.Drawing.Size(280, 70)
        Me.GroupBoxSmartCan3.TabIndex = 11
        Me.GroupBoxSmartCan3.TabStop = False
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Location = New System.Drawing.Point(10, 46)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(170, 15)
        Me.Label192.TabIndex = 2
        Me.Label192.Text = "Device Connection Type = N/A"
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Location = New System.Drawing.Point(10, 28)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(178, 15)
        Me.Label193.TabIndex = 1
        Me.Label193.Text = "Device Firmware Version =  N/A"
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.Location = New System.Drawing.Point(10, 10)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(167, 15)
        Me.Label194.TabIndex = 0
        Me.Label194.Text = "Device Type = Not Connected"
        '
        'GroupBoxSmartCan2
        '
        Me.GroupBoxSmartCan2.Controls.Add(Me.Label4)
        Me.GroupBoxSmartCan2.Controls.Add(Me.Label190)
        Me.GroupBoxSmartCan2.Controls.Add(Me.Label191)
        Me.GroupBoxSmartCan2.Location = New System.Drawing.Point(10, 92)
        Me.GroupBoxSmartCan2.Name = "GroupBoxSmartCan2"
        Me.GroupBoxSmartCan2.Size = New System.Drawing.Size(280, 70)
        Me.GroupBoxSmartCan2.TabIndex = 10
        Me.GroupBoxSmartCan2.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 46)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(170, 15)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Device Connection Type = N/A"
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Location = New System.Drawing.Point(10, 28)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(178, 15)
        Me.Label190.TabIndex = 1
        Me.Label190.Text = "Device Firmware Version =  N/A"
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Location = New System.Drawing.Point(10, 10)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(167, 15)
        Me.Label191.TabIndex = 0
        Me.Label191.Text = "Device Type = Not Connected"
        '
        'GroupBoxSmartCan1
        '
        Me.GroupBoxSmartCan1.Controls.Add(Me.AuxDevType)
        Me.GroupBoxSmartCan1.Controls.Add(Me.AuxDev1FRM)
        Me.GroupBoxSmartCan1.Controls.Add(Me.AuxDev1)
        Me.GroupBoxSmartCan1.Location = New System.Drawing.Point(10, 20)
        Me.GroupBoxSmartCan1.Name = "GroupBoxSmartCan1"
        Me.GroupBoxSmartCan1.Size = New System.Drawing.Size(280, 70)
        Me.GroupBoxSmartCan1.TabIndex = 9
        Me.GroupBoxSmartCan1.TabStop = False
        '
        'AuxDevType
        '
        Me.AuxDevType.AutoSize = True
        Me.AuxDevType.Location = New System.Drawing.Point(10, 46)
        Me.AuxDevType.Name = "AuxDevType"
        Me.AuxDevType.Size = New System.Drawing.Size(170, 15)
        Me.AuxDevType.TabIndex = 2
        Me.AuxDevType.Text = "Device Connection Type = N/A"
        '
        'AuxDev1FRM
        '
        Me.AuxDev1FRM.AutoSize = True
        Me.AuxDev1FRM.Location = New System.Drawing.Point(10, 28)
        Me.AuxDev1FRM.Name = "AuxDev1FRM"
        Me.AuxDev1FRM.Size = New System.Drawing.Size(178, 15)
        Me.AuxDev1FRM.TabIndex = 1
        Me.AuxDev1FRM.Text = "Device Firmware Version =  N/A"
        '
        'AuxDev1
        '
        Me.AuxDev1.AutoSize = True
        Me.AuxDev1.Location = New System.Drawing.Point(10, 10)
        Me.AuxDev1.Name = "AuxDev1"
        Me.AuxDev1.Size = New System.Drawing.Size(167, 15)
        Me.AuxDev1.TabIndex = 0
        Me.AuxDev1.Text = "Device Type = Not Connected"
        '
        'TabPageInterface
        '
        Me.TabPageInterface.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPageInterface.Controls.Add(Me.GBSmart2Expansion)
        Me.TabPageInterface.Controls.Add(Me.GroupBox61)
        Me.TabPageInterface.Controls.Add(Me.GroupBoxColoredBoxes)
        Me.TabPageInterface.Controls.Add(Me.GroupBoxHoldDn)
        Me.TabPageInterface.Controls.Add(Me.GroupBoxHoldUp)
        Me.TabPageInterface.Controls.Add(Me.GroupBoxDisplay)
        Me.TabPageInterface.Controls.Add(Me.GroupBoxEcoLed)
        Me.TabPageInterface.Controls.Add(Me.GroupBoxAudioBeeps)
        Me.TabPageInterface.Controls.Add(Me.GroupBoxPRND)
        Me.TabPageInterface.Controls.Add(Me.GroupBoxDispProto)
        Me.TabPageInterface.Location = New System.Drawing.Point(4, 34)
        Me.TabPageInterface.Name = "TabPageInterface"
        Me.TabPageInterface.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageInterface.Size = New System.Drawing.Size(1236, 623)
        Me.TabPageInterface.TabIndex = 1
        Me.TabPageInterface.Text = "Interface"
        '
        'GBSmart2Expansion
        '
        Me.GBSmart2Expansion.Controls.Add(Me.CheckBox149)
        Me.GBSmart2Expansion.Controls.Add(Me.CheckBox148)
        Me.GBSmart2Expansion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBSmart2Expansion.Location = New System.Drawing.Point(452, 21)
        Me.GBSmart2Expansion.Name = "GBSmart2Expansion"
        Me.GBSmart2Expansion.Size = New System.Drawing.Size(200, 156)
        Me.GBSmart2Expansion.TabIndex = 24
        Me.GBSmart2Expansion.TabStop = False
        Me.GBSmart2Expansion.Text = "SMART 2 Expansion Devices"
        '
        'CheckBox149
        '
        Me.CheckBox149.AutoSize = True
        Me.CheckBox149.Location = New System.Drawing.Point(7, 41)
        Me.CheckBox149.Name = "CheckBox149"
        Me.CheckBox149.Size = New System.Drawing.Size(158, 19)
        Me.CheckBox149.TabIndex = 5
        Me.CheckBox149.Text = "SMART2 PRND Module"
        Me.CheckBox149.UseVisualStyleBackColor = True
        '
        'CheckBox148
        '
        Me.CheckBox148.AutoSize = True
        Me.CheckBox148.Location = New System.Drawing.Point(7, 16)
        Me.CheckBox148.Name = "CheckBox148"
        Me.CheckBox148.Size = New System.Drawing.Size(198, 19)
        Me.CheckBox148.TabIndex = 4
        Me.CheckBox148.Text = "SMART2 I/O expansion module"
        Me.CheckBox148.UseVisualStyleBackColor = True
        '
        'GroupBox61
        '
        Me.GroupBox61.Controls.Add(Me.CheckBoxToolTips)
        Me.GroupBox61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox61.Location = New System.Drawing.Point(238, 105)
        Me.GroupBox61.Name = "GroupBox61"
        Me.GroupBox61.Size = New System.Drawing.Size(200, 72)
        Me.GroupBox61.TabIndex = 22
        Me.GroupBox61.TabStop = False
        Me.GroupBox61.Text = "SMART Tips"
        '
        'CheckBoxToolTips
        '
        Me.CheckBoxToolTips.AutoSize = True
        Me.CheckBoxToolTips.Checked = True
        Me.CheckBoxToolTips.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxToolTips.Location = New System.Drawing.Point(7, 16)
        Me.CheckBoxToolTips.Name = "CheckBoxToolTips"
        Me.CheckBoxToolTips.Size = New System.Drawing.Size(128, 19)
        Me.CheckBoxToolTips.TabIndex = 21
        Me.CheckBoxToolTips.Text = "Show SMART Tips"
        Me.ToolTip1.SetToolTip(Me.CheckBoxToolTips, "Checked enables SMART Tips, like this one")
        Me.CheckBoxToolTips.UseVisualStyleBackColor = True
        '
        'GroupBoxColoredBoxes
        '
        Me.GroupBoxColoredBoxes.Controls.Add(Me.CheckBox143)
        Me.GroupBoxColoredBoxes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxColoredBoxes.Location = New System.Drawing.Point(22, 279)
        Me.GroupBoxColoredBoxes.Name = "GroupBoxColoredBoxes"
        Me.GroupBoxColoredBoxes.Size = New System.Drawing.Size(200, 72)
        Me.GroupBoxColoredBoxes.TabIndex = 23
        Me.GroupBoxColoredBoxes.TabStop = False
        Me.GroupBoxColoredBoxes.Text = "Colored value boxes"
        '
        'CheckBox143
        '
        Me.CheckBox143.AutoSize = True
        Me.CheckBox143.Checked = True
        Me.CheckBox143.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox143.Location = New System.Drawing.Point(7, 16)
        Me.CheckBox143.Name = "CheckBox143"
        Me.CheckBox143.Size = New System.Drawing.Size(160, 19)
        Me.CheckBox143.TabIndex = 21
        Me.CheckBox143.Text = "Use colored value boxes"
        Me.CheckBox143.UseVisualStyleBackColor = True
        '
        'GroupBoxHoldDn
        '
        Me.GroupBoxHoldDn.Controls.Add(Me.RadioButton87)
        Me.GroupBoxHoldDn.Controls.Add(Me.RadioButton88)
        Me.GroupBoxHoldDn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxHoldDn.Location = New System.Drawing.Point(238, 275)
        Me.GroupBoxHoldDn.Name = "GroupBoxHoldDn"
        Me.GroupBoxHoldDn.Size = New System.Drawing.Size(200, 72)
        Me.GroupBoxHoldDn.TabIndex = 19
        Me.GroupBoxHoldDn.TabStop = False
        Me.GroupBoxHoldDn.Text = "Hold Down Button Function"
        '
        'RadioButton87
        '
        Me.RadioButton87.AutoSize = True
        Me.RadioButton87.Location = New System.Drawing.Point(9, 41)
        Me.RadioButton87.Name = "RadioButton87"
        Me.RadioButton87.Size = New System.Drawing.Size(129, 19)
        Me.RadioButton87.TabIndex = 1
        Me.RadioButton87.Text = "Auto/Manual Mode"
        Me.RadioButton87.UseVisualStyleBackColor = True
        '
        'RadioButton88
        '
        Me.RadioButton88.AutoSize = True
        Me.RadioButton88.Checked = True
        Me.RadioButton88.Location = New System.Drawing.Point(9, 20)
        Me.RadioButton88.Name = "RadioButton88"
        Me.RadioButton88.Size = New System.Drawing.Size(94, 19)
        Me.RadioButton88.TabIndex = 0
        Me.RadioButton88.TabStop = True
        Me.RadioButton88.Text = "Overdrive Off"
        Me.RadioButton88.UseVisualStyleBackColor = True
        '
        'GroupBoxHoldUp
        '
        Me.GroupBoxHoldUp.Controls.Add(Me.RadioButton86)
        Me.GroupBoxHoldUp.Controls.Add(Me.RadioButton85)
        Me.GroupBoxHoldUp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxHoldUp.Location = New System.Drawing.Point(238, 190)
        Me.GroupBoxHoldUp.Name = "GroupBoxHoldUp"
        Me.GroupBoxHoldUp.Size = New System.Drawing.Size(200, 72)
        Me.GroupBoxHoldUp.TabIndex = 18
        Me.GroupBoxHoldUp.TabStop = False
        Me.GroupBoxHoldUp.Text = "Hold Up Button Function"
        '
        'RadioButton86
        '
        Me.RadioButton86.AutoSize = True
        Me.RadioButton86.Location = New System.Drawing.Point(9, 41)
        Me.RadioButton86.Name = "RadioButton86"
        Me.RadioButton86.Size = New System.Drawing.Size(129, 19)
        Me.RadioButton86.TabIndex = 1
        Me.RadioButton86.Text = "Auto/Manual Mode"
        Me.RadioButton86.UseVisualStyleBackColor = True
        '
        'RadioButton85
        '
        Me.RadioButton85.AutoSize = True
        Me.RadioButton85.Checked = True
        Me.RadioButton85.Location = New System.Drawing.Point(9, 20)
        Me.RadioButton85.Name = "RadioButton85"
        Me.RadioButton85.Size = New System.Drawing.Size(94, 19)
        Me.RadioButton85.TabIndex = 0
        Me.RadioButton85.TabStop = True
        Me.RadioButton85.Text = "Overdrive Off"
        Me.RadioButton85.UseVisualStyleBackColor = True
        '
        'GroupBoxDisplay
        '
        Me.GroupBoxDisplay.Controls.Add(Me.TextBox11)
        Me.GroupBoxDisplay.Controls.Add(Me.Label27)
        Me.GroupBoxDisplay.Controls.Add(Me.Label28)
        Me.GroupBoxDisplay.Controls.Add(Me.TextBox15)
        Me.GroupBoxDisplay.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxDisplay.Location = New System.Drawing.Point(22, 21)
        Me.GroupBoxDisplay.Name = "GroupBoxDisplay"
        Me.GroupBoxDisplay.Size = New System.Drawing.Size(200, 72)
        Me.GroupBoxDisplay.TabIndex = 4
        Me.GroupBoxDisplay.TabStop = False
        Me.GroupBoxDisplay.Text = "SMART display"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(117, 46)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(60, 21)
        Me.TextBox11.TabIndex = 1
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox11.WordWrap = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(3, 46)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(113, 15)
        Me.Label27.TabIndex = 2
        Me.Label27.Text = "Scroll Speed= (1-5)"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(3, 16)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(101, 15)
        Me.Label28.TabIndex = 2
        Me.Label28.Text = "Brightness= (1-5)"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(117, 16)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(60, 21)
        Me.TextBox15.TabIndex = 1
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox15, "SMART display or handheld brightness. Set a value of 1-5 with 1 being dim and 5 b" & _
        "eing bright.")
        Me.TextBox15.WordWrap = False
        '
        'GroupBoxEcoLed
        '
        Me.GroupBoxEcoLed.Controls.Add(Me.CheckBoxEco)
        Me.GroupBoxEcoLed.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxEcoLed.Location = New System.Drawing.Point(22, 190)
        Me.GroupBoxEcoLed.Name = "GroupBoxEcoLed"
        Me.GroupBoxEcoLed.Size = New System.Drawing.Size(200, 72)
        Me.GroupBoxEcoLed.TabIndex = 17
        Me.GroupBoxEcoLed.TabStop = False
        Me.GroupBoxEcoLed.Text = "SMART Handheld/Display"
        '
        'CheckBoxEco
        '
        Me.CheckBoxEco.AutoSize = True
        Me.CheckBoxEco.Location = New System.Drawing.Point(7, 16)
        Me.CheckBoxEco.Name = "CheckBoxEco"
        Me.CheckBoxEco.Size = New System.Drawing.Size(143, 34)
        Me.CheckBoxEco.TabIndex = 4
        Me.CheckBoxEco.Text = "Use Green ECO LED " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "when in auto mode"
        Me.CheckBoxEco.UseVisualStyleBackColor = True
        '
        'GroupBoxAudioBeeps
        '
        Me.GroupBoxAudioBeeps.Controls.Add(Me.CheckBoxAudio)
        Me.GroupBoxAudioBeeps.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxAudioBeeps.Location = New System.Drawing.Point(238, 21)
        Me.GroupBoxAudioBeeps.Name = "GroupBoxAudioBeeps"
        Me.GroupBoxAudioBeeps.Size = New System.Drawing.Size(200, 72)
        Me.GroupBoxAudioBeeps.TabIndex = 6
        Me.GroupBoxAudioBeeps.TabStop = False
        Me.GroupBoxAudioBeeps.Text = "Audio Beeps"
        '
        'CheckBoxAudio
        '
        Me.CheckBoxAudio.AutoSize = True
        Me.CheckBoxAudio.Location = New System.Drawing.Point(7, 16)
        Me.CheckBoxAudio.Name = "CheckBoxAudio"
        Me.CheckBoxAudio.Size = New System.Drawing.Size(137, 19)
        Me.CheckBoxAudio.TabIndex = 4
        Me.CheckBoxAudio.Text = "Enable Audio Beeps"
        Me.ToolTip1.SetToolTip(Me.CheckBoxAudio, "Allows an audible beep when manual shifts are performed, or settings are changed." & _
        "")
        Me.CheckBoxAudio.UseVisualStyleBackColor = True
        '
        'GroupBoxPRND
        '
        Me.GroupBoxPRND.Controls.Add(Me.Label258)
        Me.GroupBoxPRND.Controls.Add(Me.CheckBoxPRND)
        Me.GroupBoxPRND.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxPRND.Location = New System.Drawing.Point(22, 105)
        Me.GroupBoxPRND.Name = "GroupBoxPRND"
        Me.GroupBoxPRND.Size = New System.Drawing.Size(200, 72)
        Me.GroupBoxPRND.TabIndex = 15
        Me.GroupBoxPRND.TabStop = False
        Me.GroupBoxPRND.Text = "Display Gear or PRND21"
        '
        'Label258
        '
        Me.Label258.AutoSize = True
        Me.Label258.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label258.Location = New System.Drawing.Point(4, 50)
        Me.Label258.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(182, 13)
        Me.Label258.TabIndex = 8
        Me.Label258.Text = "* May require SMART PRND Module"
        '
        'CheckBoxPRND
        '
        Me.CheckBoxPRND.AutoSize = True
        Me.CheckBoxPRND.Checked = True
        Me.CheckBoxPRND.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxPRND.Location = New System.Drawing.Point(7, 16)
        Me.CheckBoxPRND.Name = "CheckBoxPRND"
        Me.CheckBoxPRND.Size = New System.Drawing.Size(169, 19)
        Me.CheckBoxPRND.TabIndex = 7
        Me.CheckBoxPRND.Text = "Display [P] [R] [N] [D] [2] [L]"
        Me.CheckBoxPRND.UseVisualStyleBackColor = True
        '
        'GroupBoxDispProto
        '
        Me.GroupBoxDispProto.Controls.Add(Me.ComboBoxProtocol)
        Me.GroupBoxDispProto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxDispProto.Location = New System.Drawing.Point(22, 367)
        Me.GroupBoxDispProto.Name = "GroupBoxDispProto"
        Me.GroupBoxDispProto.Size = New System.Drawing.Size(200, 72)
        Me.GroupBoxDispProto.TabIndex = 7
        Me.GroupBoxDispProto.TabStop = False
        Me.GroupBoxDispProto.Text = "SMART Display Protocol"
        '
        'ComboBoxProtocol
        '
        Me.ComboBoxProtocol.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxProtocol.FormattingEnabled = True
        Me.ComboBoxProtocol.Location = New System.Drawing.Point(22, 31)
        Me.ComboBoxProtocol.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxProtocol.Name = "ComboBoxProtocol"
        Me.ComboBoxProtocol.Size = New System.Drawing.Size(151, 23)
        Me.ComboBoxProtocol.TabIndex = 18
        Me.ToolTip1.SetToolTip(Me.ComboBoxProtocol, "If your display doesn't work, the protocol used to communicate with it may be inco" & _
        "rrect. Try each available protocol until your display works.")
        '
        'TabPageDiag
        '
        Me.TabPageDiag.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPageDiag.Controls.Add(Me.GbDoSwitchStates)
        Me.TabPageDiag.Controls.Add(Me.GbAnalogSwitchStates)
        Me.TabPageDiag.Controls.Add(Me.GroupBoxSOL)
        Me.TabPageDiag.Controls.Add(Me.GroupBoxDO)
        Me.TabPageDiag.Controls.Add(Me.EcoBtn)
        Me.TabPageDiag.Controls.Add(Me.GroupBoxAI)
        Me.TabPageDiag.Controls.Add(Me.GroupBoxRatchet)
        Me.TabPageDiag.Controls.Add(Me.OdBtnTest)
        Me.TabPageDiag.Controls.Add(Me.GroupBox62)
        Me.TabPageDiag.Controls.Add(Me.GroupBoxShiftSelect)
        Me.TabPageDiag.Controls.Add(Me.GroupBoxDI)
        Me.TabPageDiag.Controls.Add(Me.GroupBoxDF)
        Me.TabPageDiag.Controls.Add(Me.GroupBoxOutCurrent)
        Me.TabPageDiag.Location = New System.Drawing.Point(4, 34)
        Me.TabPageDiag.Name = "TabPageDiag"
        Me.TabPageDiag.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageDiag.Size = New System.Drawing.Size(1236, 623)
        Me.TabPageDiag.TabIndex = 6
        Me.TabPageDiag.Text = "Diag"
        '
        'GbDoSwitchStates
        '
        Me.GbDoSwitchStates.Controls.Add(Me.Label40)
        Me.GbDoSwitchStates.Controls.Add(Me.PanelDO4)
        Me.GbDoSwitchStates.Controls.Add(Me.PanelDO1)
        Me.GbDoSwitchStates.Controls.Add(Me.PanelDO3)
        Me.GbDoSwitchStates.Controls.Add(Me.PanelDO2)
        Me.GbDoSwitchStates.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GbDoSwitchStates.Location = New System.Drawing.Point(210, 351)
        Me.GbDoSwitchStates.Margin = New System.Windows.Forms.Padding(2)
        Me.GbDoSwitchStates.Name = "GbDoSwitchStates"
        Me.GbDoSwitchStates.Padding = New System.Windows.Forms.Padding(2)
        Me.GbDoSwitchStates.Size = New System.Drawing.Size(190, 193)
        Me.GbDoSwitchStates.TabIndex = 122
        Me.GbDoSwitchStates.TabStop = False
        Me.GbDoSwitchStates.Text = "DOx Switched Input State"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(14, 162)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(132, 26)
        Me.Label40.TabIndex = 100
        Me.Label40.Text = "On = connected to ground" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Off = connected to 12V"
        '
        'PanelDO4
        '
        Me.PanelDO4.Controls.Add(Me.Label41)
        Me.PanelDO4.Controls.Add(Me.DO4InputLed)
        Me.PanelDO4.Controls.Add(Me.PictureBox7)
        Me.PanelDO4.Location = New System.Drawing.Point(10, 125)
        Me.PanelDO4.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelDO4.Name = "PanelDO4"
        Me.PanelDO4.Size = New System.Drawing.Size(171, 36)
        Me.PanelDO4.TabIndex = 99
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(42, 12)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(120, 15)
        Me.Label41.TabIndex = 83
        Me.Label41.Text = "DO-4 Switched State"
        '
        'DO4InputLed
        '
        Me.DO4InputLed.Image = CType(resources.GetObject("DO4InputLed.Image"), System.Drawing.Image)
        Me.DO4InputLed.Location = New System.Drawing.Point(4, 5)
        Me.DO4InputLed.Name = "DO4InputLed"
        Me.DO4InputLed.Size = New System.Drawing.Size(31, 29)
        Me.DO4InputLed.TabIndex = 81
        Me.DO4InputLed.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(4, 5)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(31, 29)
        Me.PictureBox7.TabIndex = 82
        Me.PictureBox7.TabStop = False
        '
        'PanelDO1
        '
        Me.PanelDO1.Controls.Add(Me.Label61)
        Me.PanelDO1.Controls.Add(Me.DO1InputLed)
        Me.PanelDO1.Controls.Add(Me.PictureBox14)
        Me.PanelDO1.Location = New System.Drawing.Point(10, 17)
        Me.PanelDO1.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelDO1.Name = "PanelDO1"
        Me.PanelDO1.Size = New System.Drawing.Size(171, 36)
        Me.PanelDO1.TabIndex = 94
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(42, 12)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(120, 15)
        Me.Label61.TabIndex = 83
        Me.Label61.Text = "DO-1 Switched State"
        '
        'DO1InputLed
        '
        Me.DO1InputLed.Image = CType(resources.GetObject("DO1InputLed.Image"), System.Drawing.Image)
        Me.DO1InputLed.Location = New System.Drawing.Point(4, 5)
        Me.DO1InputLed.Name = "DO1InputLed"
        Me.DO1InputLed.Size = New System.Drawing.Size(31, 29)
        Me.DO1InputLed.TabIndex = 81
        Me.DO1InputLed.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(4, 5)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(31, 29)
        Me.PictureBox14.TabIndex = 82
        Me.PictureBox14.TabStop = False
        '
        'PanelDO3
        '
        Me.PanelDO3.Controls.Add(Me.Label62)
        Me.PanelDO3.Controls.Add(Me.DO3InputLed)
        Me.PanelDO3.Controls.Add(Me.PictureBox17)
        Me.PanelDO3.Location = New System.Drawing.Point(10, 89)
        Me.PanelDO3.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelDO3.Name = "PanelDO3"
        Me.PanelDO3.Size = New System.Drawing.Size(171, 36)
        Me.PanelDO3.TabIndex = 98
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(42, 12)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(120, 15)
        Me.Label62.TabIndex = 83
        Me.Label62.Text = "DO-3 Switched State"
        '
        'DO3InputLed
        '
        Me.DO3InputLed.Image = CType(resources.GetObject("DO3InputLed.Image"), System.Drawing.Image)
        Me.DO3InputLed.Location = New System.Drawing.Point(4, 5)
        Me.DO3InputLed.Name = "DO3InputLed"
        Me.DO3InputLed.Size = New System.Drawing.Size(31, 29)
        Me.DO3InputLed.TabIndex = 81
        Me.DO3InputLed.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), System.Drawing.Image)
        Me.PictureBox17.Location = New System.Drawing.Point(4, 5)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(31, 29)
        Me.PictureBox17.TabIndex = 82
        Me.PictureBox17.TabStop = False
        '
        'PanelDO2
        '
        Me.PanelDO2.Controls.Add(Me.Label109)
        Me.PanelDO2.Controls.Add(Me.DO2InputLed)
        Me.PanelDO2.Controls.Add(Me.PictureBox19)
        Me.PanelDO2.Location = New System.Drawing.Point(10, 53)
        Me.PanelDO2.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelDO2.Name = "PanelDO2"
        Me.PanelDO2.Size = New System.Drawing.Size(171, 36)
        Me.PanelDO2.TabIndex = 97
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(42, 12)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(120, 15)
        Me.Label109.TabIndex = 83
        Me.Label109.Text = "DO-2 Switched State"
        '
        'DO2InputLed
        '
        Me.DO2InputLed.Image = CType(resources.GetObject("DO2InputLed.Image"), System.Drawing.Image)
        Me.DO2InputLed.Location = New System.Drawing.Point(4, 5)
        Me.DO2InputLed.Name = "DO2InputLed"
        Me.DO2InputLed.Size = New System.Drawing.Size(31, 29)
        Me.DO2InputLed.TabIndex = 81
        Me.DO2InputLed.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.Image = CType(resources.GetObject("PictureBox19.Image"), System.Drawing.Image)
        Me.PictureBox19.Location = New System.Drawing.Point(4, 5)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(31, 29)
        Me.PictureBox19.TabIndex = 82
        Me.PictureBox19.TabStop = False
        '
        'GbAnalogSwitchStates
        '
        Me.GbAnalogSwitchStates.Controls.Add(Me.Label26)
        Me.GbAnalogSwitchStates.Controls.Add(Me.PanelAI4)
        Me.GbAnalogSwitchStates.Controls.Add(Me.PanelAI1)
        Me.GbAnalogSwitchStates.Controls.Add(Me.PanelAI3)
        Me.GbAnalogSwitchStates.Controls.Add(Me.PanelAI2)
        Me.GbAnalogSwitchStates.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GbAnalogSwitchStates.Location = New System.Drawing.Point(610, 351)
        Me.GbAnalogSwitchStates.Margin = New System.Windows.Forms.Padding(2)
        Me.GbAnalogSwitchStates.Name = "GbAnalogSwitchStates"
        Me.GbAnalogSwitchStates.Padding = New System.Windows.Forms.Padding(2)
        Me.GbAnalogSwitchStates.Size = New System.Drawing.Size(190, 193)
        Me.GbAnalogSwitchStates.TabIndex = 121
        Me.GbAnalogSwitchStates.TabStop = False
        Me.GbAnalogSwitchStates.Text = "AIx Input Switched State"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(14, 162)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(132, 26)
        Me.Label26.TabIndex = 100
        Me.Label26.Text = "On = connected to ground" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Off = connected to 5V"
        '
        'PanelAI4
        '
        Me.PanelAI4.Controls.Add(Me.Label55)
        Me.PanelAI4.Controls.Add(Me.AI4Led)
        Me.PanelAI4.Controls.Add(Me.DI13LED)
        Me.PanelAI4.Location = New System.Drawing.Point(10, 125)
        Me.PanelAI4.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelAI4.Name = "PanelAI4"
        Me.PanelAI4.Size = New System.Drawing.Size(171, 36)
        Me.PanelAI4.TabIndex = 99
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(42, 12)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(112, 15)
        Me.Label55.TabIndex = 83
        Me.Label55.Text = "AI-4 Switched State"
        '
        'AI4Led
        '
        Me.AI4Led.Image = CType(resources.GetObject("AI4Led.Image"), System.Drawing.Image)
        Me.AI4Led.Location = New System.Drawing.Point(4, 5)
        Me.AI4Led.Name = "AI4Led"
        Me.AI4Led.Size = New System.Drawing.Size(31, 29)
        Me.AI4Led.TabIndex = 81
        Me.AI4Led.TabStop = False
        '
        'DI13LED
        '
        Me.DI13LED.Image = CType(resources.GetObject("DI13LED.Image"), System.Drawing.Image)
        Me.DI13LED.Location = New System.Drawing.Point(4, 5)
        Me.DI13LED.Name = "DI13LED"
        Me.DI13LED.Size = New System.Drawing.Size(31, 29)
        Me.DI13LED.TabIndex = 82
        Me.DI13LED.TabStop = False
        '
        'PanelAI1
        '
        Me.PanelAI1.Controls.Add(Me.Label249)
        Me.PanelAI1.Controls.Add(Me.AI1Led)
        Me.PanelAI1.Controls.Add(Me.DI10LED)
        Me.PanelAI1.Location = New System.Drawing.Point(10, 17)
        Me.PanelAI1.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelAI1.Name = "PanelAI1"
        Me.PanelAI1.Size = New System.Drawing.Size(171, 36)
        Me.PanelAI1.TabIndex = 94
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.Location = New System.Drawing.Point(42, 12)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(112, 15)
        Me.Label249.TabIndex = 83
        Me.Label249.Text = "AI-1 Switched State"
        '
        'AI1Led
        '
        Me.AI1Led.Image = CType(resources.GetObject("AI1Led.Image"), System.Drawing.Image)
        Me.AI1Led.Location = New System.Drawing.Point(4, 5)
        Me.AI1Led.Name = "AI1Led"
        Me.AI1Led.Size = New System.Drawing.Size(31, 29)
        Me.AI1Led.TabIndex = 81
        Me.AI1Led.TabStop = False
        '
        'DI10LED
        '
        Me.DI10LED.Image = CType(resources.GetObject("DI10LED.Image"), System.Drawing.Image)
        Me.DI10LED.Location = New System.Drawing.Point(4, 5)
        Me.DI10LED.Name = "DI10LED"
        Me.DI10LED.Size = New System.Drawing.Size(31, 29)
        Me.DI10LED.TabIndex = 82
        Me.DI10LED.TabStop = False
        '
        'PanelAI3
        '
        Me.PanelAI3.Controls.Add(Me.Label52)
        Me.PanelAI3.Controls.Add(Me.AI3Led)
        Me.PanelAI3.Controls.Add(Me.DI12LED)
        Me.PanelAI3.Location = New System.Drawing.Point(10, 89)
        Me.PanelAI3.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelAI3.Name = "PanelAI3"
        Me.PanelAI3.Size = New System.Drawing.Size(171, 36)
        Me.PanelAI3.TabIndex = 98
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(42, 12)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(112, 15)
        Me.Label52.TabIndex = 83
        Me.Label52.Text = "AI-3 Switched State"
        '
        'AI3Led
        '
        Me.AI3Led.Image = CType(resources.GetObject("AI3Led.Image"), System.Drawing.Image)
        Me.AI3Led.Location = New System.Drawing.Point(4, 5)
        Me.AI3Led.Name = "AI3Led"
        Me.AI3Led.Size = New System.Drawing.Size(31, 29)
        Me.AI3Led.TabIndex = 81
        Me.AI3Led.TabStop = False
        '
        'DI12LED
        '
        Me.DI12LED.Image = CType(resources.GetObject("DI12LED.Image"), System.Drawing.Image)
        Me.DI12LED.Location = New System.Drawing.Point(4, 5)
        Me.DI12LED.Name = "DI12LED"
        Me.DI12LED.Size = New System.Drawing.Size(31, 29)
        Me.DI12LED.TabIndex = 82
        Me.DI12LED.TabStop = False
        '
        'PanelAI2
        '
        Me.PanelAI2.Controls.Add(Me.Label49)
        Me.PanelAI2.Controls.Add(Me.AI2Led)
        Me.PanelAI2.Controls.Add(Me.DI11LED)
        Me.PanelAI2.Location = New System.Drawing.Point(10, 53)
        Me.PanelAI2.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelAI2.Name = "PanelAI2"
        Me.PanelAI2.Size = New System.Drawing.Size(171, 36)
        Me.PanelAI2.TabIndex = 97
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(42, 12)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(112, 15)
        Me.Label49.TabIndex = 83
        Me.Label49.Text = "AI-2 Switched State"
        '
        'AI2Led
        '
        Me.AI2Led.Image = CType(resources.GetObject("AI2Led.Image"), System.Drawing.Image)
        Me.AI2Led.Location = New System.Drawing.Point(4, 5)
        Me.AI2Led.Name = "AI2Led"
        Me.AI2Led.Size = New System.Drawing.Size(31, 29)
        Me.AI2Led.TabIndex = 81
        Me.AI2Led.TabStop = False
        '
        'DI11LED
        '
        Me.DI11LED.Image = CType(resources.GetObject("DI11LED.Image"), System.Drawing.Image)
        Me.DI11LED.Location = New System.Drawing.Point(4, 5)
        Me.DI11LED.Name = "DI11LED"
        Me.DI11LED.Size = New System.Drawing.Size(31, 29)
        Me.DI11LED.TabIndex = 82
        Me.DI11LED.TabStop = False
        '
        'GroupBoxSOL
        '
        Me.GroupBoxSOL.Controls.Add(Me.PanelSolH)
        Me.GroupBoxSOL.Controls.Add(Me.PanelSolD)
        Me.GroupBoxSOL.Controls.Add(Me.PanelSolG)
        Me.GroupBoxSOL.Controls.Add(Me.PanelSolC)
        Me.GroupBoxSOL.Controls.Add(Me.PanelSolF)
        Me.GroupBoxSOL.Controls.Add(Me.GroupBox14)
        Me.GroupBoxSOL.Controls.Add(Me.PanelSolE)
        Me.GroupBoxSOL.Controls.Add(Me.GroupBox10)
        Me.GroupBoxSOL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxSOL.Location = New System.Drawing.Point(10, 10)
        Me.GroupBoxSOL.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxSOL.Name = "GroupBoxSOL"
        Me.GroupBoxSOL.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxSOL.Size = New System.Drawing.Size(190, 534)
        Me.GroupBoxSOL.TabIndex = 111
        Me.GroupBoxSOL.TabStop = False
        Me.GroupBoxSOL.Text = "SOLx Output State / Test"
        '
        'PanelSolH
        '
        Me.PanelSolH.Controls.Add(Me.Button4)
        Me.PanelSolH.Controls.Add(Me.SolHLed)
        Me.PanelSolH.Controls.Add(Me.PictureBox6)
        Me.PanelSolH.Location = New System.Drawing.Point(7, 405)
        Me.PanelSolH.Name = "PanelSolH"
        Me.PanelSolH.Size = New System.Drawing.Size(175, 50)
        Me.PanelSolH.TabIndex = 98
        Me.PanelSolH.TabStop = False
        Me.PanelSolH.Text = "SOL-H Output State / Test"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button4.Location = New System.Drawing.Point(60, 18)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(92, 23)
        Me.Button4.TabIndex = 52
        Me.Button4.Text = "TEST"
        Me.ToolTip1.SetToolTip(Me.Button4, "Toggle the state of solenoid G output to test its functionality.")
        Me.Button4.UseVisualStyleBackColor = False
        '
        'SolHLed
        '
        Me.SolHLed.Image = CType(resources.GetObject("SolHLed.Image"), System.Drawing.Image)
        Me.SolHLed.Location = New System.Drawing.Point(10, 15)
        Me.SolHLed.Name = "SolHLed"
        Me.SolHLed.Size = New System.Drawing.Size(31, 29)
        Me.SolHLed.TabIndex = 53
        Me.SolHLed.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(10, 15)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(31, 29)
        Me.PictureBox6.TabIndex = 51
        Me.PictureBox6.TabStop = False
        '
        'PanelSolD
        '
        Me.PanelSolD.Controls.Add(Me.SolDTest)
        Me.PanelSolD.Controls.Add(Me.SolDled)
        Me.PanelSolD.Controls.Add(Me.SolDledOff)
        Me.PanelSolD.Location = New System.Drawing.Point(7, 185)
        Me.PanelSolD.Name = "PanelSolD"
        Me.PanelSolD.Size = New System.Drawing.Size(175, 50)
        Me.PanelSolD.TabIndex = 94
        Me.PanelSolD.TabStop = False
        Me.PanelSolD.Text = "SOL-D Output State / Test"
        '
        'SolDTest
        '
        Me.SolDTest.BackColor = System.Drawing.SystemColors.ControlLight
        Me.SolDTest.Location = New System.Drawing.Point(60, 18)
        Me.SolDTest.Name = "SolDTest"
        Me.SolDTest.Size = New System.Drawing.Size(92, 23)
        Me.SolDTest.TabIndex = 45
        Me.SolDTest.Text = "TEST"
        Me.ToolTip1.SetToolTip(Me.SolDTest, "Toggle the state of solenoid D output to test its functionality.")
        Me.SolDTest.UseVisualStyleBackColor = False
        '
        'SolDled
        '
        Me.SolDled.Image = CType(resources.GetObject("SolDled.Image"), System.Drawing.Image)
        Me.SolDled.Location = New System.Drawing.Point(10, 15)
        Me.SolDled.Name = "SolDled"
        Me.SolDled.Size = New System.Drawing.Size(31, 29)
        Me.SolDled.TabIndex = 49
        Me.SolDled.TabStop = False
        '
        'SolDledOff
        '
        Me.SolDledOff.Image = CType(resources.GetObject("SolDledOff.Image"), System.Drawing.Image)
        Me.SolDledOff.Location = New System.Drawing.Point(10, 15)
        Me.SolDledOff.Name = "SolDledOff"
        Me.SolDledOff.Size = New System.Drawing.Size(31, 29)
        Me.SolDledOff.TabIndex = 31
        Me.SolDledOff.TabStop = False
        '
        'PanelSolG
        '
        Me.PanelSolG.Controls.Add(Me.SolGTest)
        Me.PanelSolG.Controls.Add(Me.SolGled)
        Me.PanelSolG.Controls.Add(Me.PictureBox21)
        Me.PanelSolG.Location = New System.Drawing.Point(7, 350)
        Me.PanelSolG.Name = "PanelSolG"
        Me.PanelSolG.Size = New System.Drawing.Size(175, 50)
        Me.PanelSolG.TabIndex = 97
        Me.PanelSolG.TabStop = False
        Me.PanelSolG.Text = "SOL-G Output State / Test"
        '
        'SolGTest
        '
        Me.SolGTest.BackColor = System.Drawing.SystemColors.ControlLight
        Me.SolGTest.Location = New System.Drawing.Point(60, 18)
        Me.SolGTest.Name = "SolGTest"
        Me.SolGTest.Size = New System.Drawing.Size(92, 23)
        Me.SolGTest.TabIndex = 46
        Me.SolGTest.Text = "TEST"
        Me.ToolTip1.SetToolTip(Me.SolGTest, "Toggle the state of solenoid G output to test its functionality.")
        Me.SolGTest.UseVisualStyleBackColor = False
        '
        'SolGled
        '
        Me.SolGled.Image = CType(resources.GetObject("SolGled.Image"), System.Drawing.Image)
        Me.SolGled.Location = New System.Drawing.Point(10, 15)
        Me.SolGled.Name = "SolGled"
        Me.SolGled.Size = New System.Drawing.Size(31, 29)
        Me.SolGled.TabIndex = 50
        Me.SolGled.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.Image = CType(resources.GetObject("PictureBox21.Image"), System.Drawing.Image)
        Me.PictureBox21.Location = New System.Drawing.Point(10, 15)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(31, 29)
        Me.PictureBox21.TabIndex = 32
        Me.PictureBox21.TabStop = False
        '
        'PanelSolC
        '
        Me.PanelSolC.Controls.Add(Me.SolcTest)
        Me.PanelSolC.Controls.Add(Me.SolCled)
        Me.PanelSolC.Controls.Add(Me.SolCledOff)
        Me.PanelSolC.Location = New System.Drawing.Point(7, 130)
        Me.PanelSolC.Name = "PanelSolC"
        Me.PanelSolC.Size = New System.Drawing.Size(175, 50)
        Me.PanelSolC.TabIndex = 93
        Me.PanelSolC.TabStop = False
        Me.PanelSolC.Text = "SOL-C Output State / Test"
        '
        'SolcTest
        '
        Me.SolcTest.BackColor = System.Drawing.SystemColors.ControlLight
        Me.SolcTest.Location = New System.Drawing.Point(60, 18)
        Me.SolcTest.Name = "SolcTest"
        Me.SolcTest.Size = New System.Drawing.Size(92, 23)
        Me.SolcTest.TabIndex = 23
        Me.SolcTest.Text = "TEST"
        Me.ToolTip1.SetToolTip(Me.SolcTest, "Toggle the state of solenoid C output to test its functionality.")
        Me.SolcTest.UseVisualStyleBackColor = False
        '
        'SolCled
        '
        Me.SolCled.Image = CType(resources.GetObject("SolCled.Image"), System.Drawing.Image)
        Me.SolCled.Location = New System.Drawing.Point(10, 15)
        Me.SolCled.Name = "SolCled"
        Me.SolCled.Size = New System.Drawing.Size(31, 29)
        Me.SolCled.TabIndex = 27
        Me.SolCled.TabStop = False
        '
        'SolCledOff
        '
        Me.SolCledOff.Image = CType(resources.GetObject("SolCledOff.Image"), System.Drawing.Image)
        Me.SolCledOff.Location = New System.Drawing.Point(10, 15)
        Me.SolCledOff.Name = "SolCledOff"
        Me.SolCledOff.Size = New System.Drawing.Size(31, 29)
        Me.SolCledOff.TabIndex = 9
        Me.SolCledOff.TabStop = False
        '
        'PanelSolF
        '
        Me.PanelSolF.Controls.Add(Me.SolFled)
        Me.PanelSolF.Controls.Add(Me.SolFTest)
        Me.PanelSolF.Controls.Add(Me.PictureBox3)
        Me.PanelSolF.Location = New System.Drawing.Point(7, 295)
        Me.PanelSolF.Name = "PanelSolF"
        Me.PanelSolF.Size = New System.Drawing.Size(175, 50)
        Me.PanelSolF.TabIndex = 96
        Me.PanelSolF.TabStop = False
        Me.PanelSolF.Text = "SOL-F Output State / Test"
        '
        'SolFled
        '
        Me.SolFled.Image = CType(resources.GetObject("SolFled.Image"), System.Drawing.Image)
        Me.SolFled.Location = New System.Drawing.Point(10, 15)
        Me.SolFled.Name = "SolFled"
        Me.SolFled.Size = New System.Drawing.Size(31, 29)
        Me.SolFled.TabIndex = 50
        Me.SolFled.TabStop = False
        '
        'SolFTest
        '
        Me.SolFTest.BackColor = System.Drawing.SystemColors.ControlLight
        Me.SolFTest.Location = New System.Drawing.Point(60, 18)
        Me.SolFTest.Name = "SolFTest"
        Me.SolFTest.Size = New System.Drawing.Size(92, 23)
        Me.SolFTest.TabIndex = 46
        Me.SolFTest.Text = "TEST"
        Me.ToolTip1.SetToolTip(Me.SolFTest, "Toggle the state of solenoid F output to test its functionality.")
        Me.SolFTest.UseVisualStyleBackColor = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(10, 15)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(31, 29)
        Me.PictureBox3.TabIndex = 32
        Me.PictureBox3.TabStop = False
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.SolbTest)
        Me.GroupBox14.Controls.Add(Me.SolBled)
        Me.GroupBox14.Controls.Add(Me.SolBledOff)
        Me.GroupBox14.Location = New System.Drawing.Point(7, 75)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(175, 50)
        Me.GroupBox14.TabIndex = 92
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "SOL-B Output State / Test"
        '
        'SolbTest
        '
        Me.SolbTest.BackColor = System.Drawing.SystemColors.ControlLight
        Me.SolbTest.Location = New System.Drawing.Point(60, 18)
        Me.SolbTest.Name = "SolbTest"
        Me.SolbTest.Size = New System.Drawing.Size(92, 23)
        Me.SolbTest.TabIndex = 22
        Me.SolbTest.Text = "TEST"
        Me.ToolTip1.SetToolTip(Me.SolbTest, "Toggle the state of solenoid B output to test its functionality.")
        Me.SolbTest.UseVisualStyleBackColor = False
        '
        'SolBled
        '
        Me.SolBled.Image = CType(resources.GetObject("SolBled.Image"), System.Drawing.Image)
        Me.SolBled.Location = New System.Drawing.Point(10, 15)
        Me.SolBled.Name = "SolBled"
        Me.SolBled.Size = New System.Drawing.Size(31, 29)
        Me.SolBled.TabIndex = 26
        Me.SolBled.TabStop = False
        '
        'SolBledOff
        '
        Me.SolBledOff.Image = CType(resources.GetObject("SolBledOff.Image"), System.Drawing.Image)
        Me.SolBledOff.Location = New System.Drawing.Point(10, 15)
        Me.SolBledOff.Name = "SolBledOff"
        Me.SolBledOff.Size = New System.Drawing.Size(31, 29)
        Me.SolBledOff.TabIndex = 8
        Me.SolBledOff.TabStop = False
        '
        'PanelSolE
        '
        Me.PanelSolE.Controls.Add(Me.SolEled)
        Me.PanelSolE.Controls.Add(Me.SolETest)
        Me.PanelSolE.Controls.Add(Me.SolEledOff)
        Me.PanelSolE.Location = New System.Drawing.Point(7, 240)
        Me.PanelSolE.Name = "PanelSolE"
        Me.PanelSolE.Size = New System.Drawing.Size(175, 50)
        Me.PanelSolE.TabIndex = 95
        Me.PanelSolE.TabStop = False
        Me.PanelSolE.Text = "SOL-E Output State / Test"
        '
        'SolEled
        '
        Me.SolEled.Image = CType(resources.GetObject("SolEled.Image"), System.Drawing.Image)
        Me.SolEled.Location = New System.Drawing.Point(10, 15)
        Me.SolEled.Name = "SolEled"
        Me.SolEled.Size = New System.Drawing.Size(31, 29)
        Me.SolEled.TabIndex = 50
        Me.SolEled.TabStop = False
        '
        'SolETest
        '
        Me.SolETest.BackColor = System.Drawing.SystemColors.ControlLight
        Me.SolETest.Location = New System.Drawing.Point(60, 18)
        Me.SolETest.Name = "SolETest"
        Me.SolETest.Size = New System.Drawing.Size(92, 23)
        Me.SolETest.TabIndex = 46
        Me.SolETest.Text = "TEST"
        Me.ToolTip1.SetToolTip(Me.SolETest, "Toggle the state of solenoid E output to test its functionality.")
        Me.SolETest.UseVisualStyleBackColor = False
        '
        'SolEledOff
        '
        Me.SolEledOff.Image = CType(resources.GetObject("SolEledOff.Image"), System.Drawing.Image)
        Me.SolEledOff.Location = New System.Drawing.Point(10, 15)
        Me.SolEledOff.Name = "SolEledOff"
        Me.SolEledOff.Size = New System.Drawing.Size(31, 29)
        Me.SolEledOff.TabIndex = 32
        Me.SolEledOff.TabStop = False
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.SolaTest)
        Me.GroupBox10.Controls.Add(Me.SolAled)
        Me.GroupBox10.Controls.Add(Me.SolAledOff)
        Me.GroupBox10.Location = New System.Drawing.Point(7, 20)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(175, 50)
        Me.GroupBox10.TabIndex = 91
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "SOL-A Output State / Test"
        '
        'SolaTest
        '
        Me.SolaTest.BackColor = System.Drawing.SystemColors.ControlLight
        Me.SolaTest.Location = New System.Drawing.Point(60, 18)
        Me.SolaTest.Name = "SolaTest"
        Me.SolaTest.Size = New System.Drawing.Size(92, 23)
        Me.SolaTest.TabIndex = 21
        Me.SolaTest.Text = "TEST"
        Me.ToolTip1.SetToolTip(Me.SolaTest, "Toggle the state of solenoid A output to test its functionality.")
        Me.SolaTest.UseVisualStyleBackColor = False
        '
        'SolAled
        '
        Me.SolAled.Image = CType(resources.GetObject("SolAled.Image"), System.Drawing.Image)
        Me.SolAled.Location = New System.Drawing.Point(10, 15)
        Me.SolAled.Name = "SolAled"
        Me.SolAled.Size = New System.Drawing.Size(31, 29)
        Me.SolAled.TabIndex = 25
        Me.SolAled.TabStop = False
        '
        'SolAledOff
        '
        Me.SolAledOff.Image = CType(resources.GetObject("SolAledOff.Image"), System.Drawing.Image)
        Me.SolAledOff.Location = New System.Drawing.Point(10, 15)
        Me.SolAledOff.Name = "SolAledOff"
        Me.SolAledOff.Size = New System.Drawing.Size(31, 29)
        Me.SolAledOff.TabIndex = 7
        Me.SolAledOff.TabStop = False
        '
        'GroupBoxDO
        '
        Me.GroupBoxDO.Controls.Add(Me.GbTestDo4)
        Me.GroupBoxDO.Controls.Add(Me.GbTestDo3)
        Me.GroupBoxDO.Controls.Add(Me.GbTestDo2)
        Me.GroupBoxDO.Controls.Add(Me.GbTestDo1)
        Me.GroupBoxDO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxDO.Location = New System.Drawing.Point(210, 10)
        Me.GroupBoxDO.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxDO.Name = "GroupBoxDO"
        Me.GroupBoxDO.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxDO.Size = New System.Drawing.Size(190, 336)
        Me.GroupBoxDO.TabIndex = 110
        Me.GroupBoxDO.TabStop = False
        Me.GroupBoxDO.Text = "DOx Output State / Test"
        '
        'GbTestDo4
        '
        Me.GbTestDo4.Controls.Add(Me.DO4Test)
        Me.GbTestDo4.Controls.Add(Me.DO4LED2)
        Me.GbTestDo4.Controls.Add(Me.PictureBox23)
        Me.GbTestDo4.Location = New System.Drawing.Point(7, 185)
        Me.GbTestDo4.Name = "GbTestDo4"
        Me.GbTestDo4.Size = New System.Drawing.Size(175, 50)
        Me.GbTestDo4.TabIndex = 90
        Me.GbTestDo4.TabStop = False
        Me.GbTestDo4.Text = "DO-4 Output State / Test"
        '
        'DO4Test
        '
        Me.DO4Test.BackColor = System.Drawing.SystemColors.ControlLight
        Me.DO4Test.Location = New System.Drawing.Point(60, 18)
        Me.DO4Test.Name = "DO4Test"
        Me.DO4Test.Size = New System.Drawing.Size(92, 23)
        Me.DO4Test.TabIndex = 72
        Me.DO4Test.Text = "TEST"
        Me.ToolTip1.SetToolTip(Me.DO4Test, "Toggle the state of DO4 output to test its functionality.")
        Me.DO4Test.UseVisualStyleBackColor = False
        '
        'DO4LED2
        '
        Me.DO4LED2.Image = CType(resources.GetObject("DO4LED2.Image"), System.Drawing.Image)
        Me.DO4LED2.Location = New System.Drawing.Point(10, 15)
        Me.DO4LED2.Name = "DO4LED2"
        Me.DO4LED2.Size = New System.Drawing.Size(31, 29)
        Me.DO4LED2.TabIndex = 74
        Me.DO4LED2.TabStop = False
        '
        'PictureBox23
        '
        Me.PictureBox23.Image = CType(resources.GetObject("PictureBox23.Image"), System.Drawing.Image)
        Me.PictureBox23.Location = New System.Drawing.Point(10, 15)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(31, 29)
        Me.PictureBox23.TabIndex = 68
        Me.PictureBox23.TabStop = False
        '
        'GbTestDo3
        '
        Me.GbTestDo3.Controls.Add(Me.DO3Test)
        Me.GbTestDo3.Controls.Add(Me.DO3LED2)
        Me.GbTestDo3.Controls.Add(Me.PictureBox25)
        Me.GbTestDo3.Location = New System.Drawing.Point(7, 130)
        Me.GbTestDo3.Name = "GbTestDo3"
        Me.GbTestDo3.Size = New System.Drawing.Size(175, 50)
        Me.GbTestDo3.TabIndex = 89
        Me.GbTestDo3.TabStop = False
        Me.GbTestDo3.Text = "DO-3 Output State / Test"
        '
        'DO3Test
        '
        Me.DO3Test.BackColor = System.Drawing.SystemColors.ControlLight
        Me.DO3Test.Location = New System.Drawing.Point(60, 18)
        Me.DO3Test.Name = "DO3Test"
        Me.DO3Test.Size = New System.Drawing.Size(92, 23)
        Me.DO3Test.TabIndex = 71
        Me.DO3Test.Text = "TEST"
        Me.ToolTip1.SetToolTip(Me.DO3Test, "Toggle the state of DO3 output to test its functionality.")
        Me.DO3Test.UseVisualStyleBackColor = False
        '
        'DO3LED2
        '
        Me.DO3LED2.Image = CType(resources.GetObject("DO3LED2.Image"), System.Drawing.Image)
        Me.DO3LED2.Location = New System.Drawing.Point(10, 15)
        Me.DO3LED2.Name = "DO3LED2"
        Me.DO3LED2.Size = New System.Drawing.Size(31, 29)
        Me.DO3LED2.TabIndex = 73
        Me.DO3LED2.TabStop = False
        '
        'PictureBox25
        '
        Me.PictureBox25.Image = CType(resources.GetObject("PictureBox25.Image"), System.Drawing.Image)
        Me.PictureBox25.Location = New System.Drawing.Point(10, 15)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(31, 29)
        Me.PictureBox25.TabIndex = 67
        Me.PictureBox25.TabStop = False
        '
        'GbTestDo2
        '
        Me.GbTestDo2.Controls.Add(Me.DO2LED2)
        Me.GbTestDo2.Controls.Add(Me.DO2LED)
        Me.GbTestDo2.Controls.Add(Me.DO2test)
        Me.GbTestDo2.Location = New System.Drawing.Point(7, 75)
        Me.GbTestDo2.Name = "GbTestDo2"
        Me.GbTestDo2.Size = New System.Drawing.Size(175, 50)
        Me.GbTestDo2.TabIndex = 88
        Me.GbTestDo2.TabStop = False
        Me.GbTestDo2.Text = "DO-2 Output State / Test"
        '
        'DO2LED2
        '
        Me.DO2LED2.Image = CType(resources.GetObject("DO2LED2.Image"), System.Drawing.Image)
        Me.DO2LED2.Location = New System.Drawing.Point(10, 15)
        Me.DO2LED2.Name = "DO2LED2"
        Me.DO2LED2.Size = New System.Drawing.Size(31, 29)
        Me.DO2LED2.TabIndex = 74
        Me.DO2LED2.TabStop = False
        '
        'DO2LED
        '
        Me.DO2LED.Image = CType(resources.GetObject("DO2LED.Image"), System.Drawing.Image)
        Me.DO2LED.Location = New System.Drawing.Point(10, 15)
        Me.DO2LED.Name = "DO2LED"
        Me.DO2LED.Size = New System.Drawing.Size(31, 29)
        Me.DO2LED.TabIndex = 68
        Me.DO2LED.TabStop = False
        '
        'DO2test
        '
        Me.DO2test.BackColor = System.Drawing.SystemColors.ControlLight
        Me.DO2test.Location = New System.Drawing.Point(60, 18)
        Me.DO2test.Name = "DO2test"
        Me.DO2test.Size = New System.Drawing.Size(92, 23)
        Me.DO2test.TabIndex = 72
        Me.DO2test.Text = "TEST"
        Me.ToolTip1.SetToolTip(Me.DO2test, "Toggle the state of DO2 output to test its functionality.")
        Me.DO2test.UseVisualStyleBackColor = False
        '
        'GbTestDo1
        '
        Me.GbTestDo1.Controls.Add(Me.DO1test)
        Me.GbTestDo1.Controls.Add(Me.DO1LED2)
        Me.GbTestDo1.Controls.Add(Me.DO1LED)
        Me.GbTestDo1.Location = New System.Drawing.Point(7, 20)
        Me.GbTestDo1.Name = "GbTestDo1"
        Me.GbTestDo1.Size = New System.Drawing.Size(175, 50)
        Me.GbTestDo1.TabIndex = 87
        Me.GbTestDo1.TabStop = False
        Me.GbTestDo1.Text = "DO-1 Output State / Test"
        '
        'DO1test
        '
        Me.DO1test.BackColor = System.Drawing.SystemColors.ControlLight
        Me.DO1test.Location = New System.Drawing.Point(60, 18)
        Me.DO1test.Name = "DO1test"
        Me.DO1test.Size = New System.Drawing.Size(92, 23)
        Me.DO1test.TabIndex = 71
        Me.DO1test.Text = "TEST"
        Me.ToolTip1.SetToolTip(Me.DO1test, "Toggle the state of DO1 output to test its functionality.")
        Me.DO1test.UseVisualStyleBackColor = False
        '
        'DO1LED2
        '
        Me.DO1LED2.Image = CType(resources.GetObject("DO1LED2.Image"), System.Drawing.Image)
        Me.DO1LED2.Location = New System.Drawing.Point(10, 15)
        Me.DO1LED2.Name = "DO1LED2"
        Me.DO1LED2.Size = New System.Drawing.Size(31, 29)
        Me.DO1LED2.TabIndex = 73
        Me.DO1LED2.TabStop = False
        '
        'DO1LED
        '
        Me.DO1LED.Image = CType(resources.GetObject("DO1LED.Image"), System.Drawing.Image)
        Me.DO1LED.Location = New System.Drawing.Point(10, 15)
        Me.DO1LED.Name = "DO1LED"
        Me.DO1LED.Size = New System.Drawing.Size(31, 29)
        Me.DO1LED.TabIndex = 67
        Me.DO1LED.TabStop = False
        '
        'EcoBtn
        '
        Me.EcoBtn.BackColor = System.Drawing.SystemColors.ControlLight
        Me.EcoBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EcoBtn.Location = New System.Drawing.Point(10, 561)
        Me.EcoBtn.Name = "EcoBtn"
        Me.EcoBtn.Size = New System.Drawing.Size(85, 23)
        Me.EcoBtn.TabIndex = 54
        Me.EcoBtn.Text = "Economy"
        Me.EcoBtn.UseVisualStyleBackColor = False
        '
        'GroupBoxAI
        '
        Me.GroupBoxAI.Controls.Add(Me.TBAI4)
        Me.GroupBoxAI.Controls.Add(Me.LabelAI4)
        Me.GroupBoxAI.Controls.Add(Me.LabelAI3)
        Me.GroupBoxAI.Controls.Add(Me.TBAI3)
        Me.GroupBoxAI.Controls.Add(Me.TBBatt)
        Me.GroupBoxAI.Controls.Add(Me.TBAI2)
        Me.GroupBoxAI.Controls.Add(Me.LabelBatt)
        Me.GroupBoxAI.Controls.Add(Me.LabelAI2Value)
        Me.GroupBoxAI.Controls.Add(Me.LabelAI1Value)
    End Sub

End Class
