Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()

        Dim resources As New System.ComponentModel.ComponentResourceManager(GetType(frmMain))

        '
        'GroupBoxUpShiftEnable
        '
        GroupBoxUpShiftEnable.Controls.Add(CheckBox44)
        GroupBoxUpShiftEnable.Controls.Add(PictureBox26)
        GroupBoxUpShiftEnable.Location = New System.Drawing.Point(20, 26)
        GroupBoxUpShiftEnable.Name = "GroupBoxUpShiftEnable"
        GroupBoxUpShiftEnable.Size = New System.Drawing.Size(194, 72)
        GroupBoxUpShiftEnable.TabIndex = 21
        GroupBoxUpShiftEnable.TabStop = False
        GroupBoxUpShiftEnable.Text = "RPM UP-SHIFT"
        '
        'Label282
        '
        Label282.AutoSize = True
        Label282.Location = New System.Drawing.Point(52, 42)
        Label282.Name = "Label282"
        Label282.Size = New System.Drawing.Size(127, 15)
        Label282.TabIndex = 159
        Label282.Text = "RPM Up-Shifter Active"
        ToolTip1.SetToolTip(Label282, "Conditions required to enable RPM up-shifter have been met, shift will be command" &
                "ed at RPM set point.")
        '
        'PictureBox27
        '
        PictureBox27.Image = CType(resources.GetObject("PictureBox27.Image"), System.Drawing.Image)
        PictureBox27.Location = New System.Drawing.Point(16, 38)
        PictureBox27.Name = "PictureBox27"
        PictureBox27.Size = New System.Drawing.Size(31, 29)
        PictureBox27.TabIndex = 157
        PictureBox27.TabStop = False
        '
        'CheckBox44
        '
        CheckBox44.AutoSize = True
        CheckBox44.Location = New System.Drawing.Point(7, 16)
        CheckBox44.Name = "CheckBox44"
        CheckBox44.Size = New System.Drawing.Size(171, 19)
        CheckBox44.TabIndex = 9
        CheckBox44.Text = "Enable RPM UP-SHIFTER"
        ToolTip1.SetToolTip(CheckBox44, "Enable RPM based up-shifts. Not recommended to use this feature while TCU mode is" &
                " active as a double shift may occour if both methods command a shift near the sa" &
                "me time. ")
        CheckBox44.UseVisualStyleBackColor = True
        '
        'PictureBox26
        '
        PictureBox26.Image = CType(resources.GetObject("PictureBox26.Image"), System.Drawing.Image)
        PictureBox26.Location = New System.Drawing.Point(16, 38)
        PictureBox26.Name = "PictureBox26"
        PictureBox26.Size = New System.Drawing.Size(31, 29)
        PictureBox26.TabIndex = 158
        PictureBox26.TabStop = False
        '
        'GroupBoxRpmTps
        '
        GroupBoxRpmTps.Controls.Add(TextBoxTCUtoRPM)
        GroupBoxRpmTps.Controls.Add(Label256)
        GroupBoxRpmTps.Controls.Add(Label257)
        GroupBoxRpmTps.Location = New System.Drawing.Point(233, 26)
        GroupBoxRpmTps.Name = "GroupBoxRpmTps"
        GroupBoxRpmTps.Size = New System.Drawing.Size(194, 72)
        GroupBoxRpmTps.TabIndex = 20
        GroupBoxRpmTps.TabStop = False
        GroupBoxRpmTps.Text = "Switchover setpoint"
        '
        'TextBoxTCUtoRPM
        '
        TextBoxTCUtoRPM.Location = New System.Drawing.Point(121, 35)
        TextBoxTCUtoRPM.Name = "TextBoxTCUtoRPM"
        TextBoxTCUtoRPM.Size = New System.Drawing.Size(60, 21)
        TextBoxTCUtoRPM.TabIndex = 7
        TextBoxTCUtoRPM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTip1.SetToolTip(TextBoxTCUtoRPM, "Switch from TCU mode to RPM up-shifter when TPS value is greater than the defined" &
                " value here.")
        TextBoxTCUtoRPM.WordWrap = False
        '
        'Label256
        '
        Label256.AutoSize = True
        Label256.Location = New System.Drawing.Point(9, 17)
        Label256.Name = "Label256"
        Label256.Size = New System.Drawing.Size(145, 45)
        Label256.TabIndex = 6
        Label256.Text = "Switch from TCU to RPM " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "shifts when TPS >=" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ONLY if TCU active"
        '
        'Label257
        '
        Label257.AutoSize = True
        Label257.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label257.Location = New System.Drawing.Point(4, 15)
        Label257.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label257.Name = "Label257"
        Label257.Size = New System.Drawing.Size(0, 13)
        Label257.TabIndex = 8
        ToolTip1.SetToolTip(Label257, "Enable Up-Shifter when ")
        '
        'GroupBoxUpShiftDebounce
        '
        GroupBoxUpShiftDebounce.Controls.Add(TextBoxUpShiftDebounce)
        GroupBoxUpShiftDebounce.Controls.Add(Label69)
        GroupBoxUpShiftDebounce.Location = New System.Drawing.Point(233, 114)
        GroupBoxUpShiftDebounce.Name = "GroupBoxUpShiftDebounce"
        GroupBoxUpShiftDebounce.Size = New System.Drawing.Size(194, 72)
        GroupBoxUpShiftDebounce.TabIndex = 18
        GroupBoxUpShiftDebounce.TabStop = False
        GroupBoxUpShiftDebounce.Text = "UP-SHIFTER DEBOUNCE"
        '
        'TextBoxUpShiftDebounce
        '
        TextBoxUpShiftDebounce.Location = New System.Drawing.Point(121, 20)
        TextBoxUpShiftDebounce.Name = "TextBoxUpShiftDebounce"
        TextBoxUpShiftDebounce.Size = New System.Drawing.Size(60, 21)
        TextBoxUpShiftDebounce.TabIndex = 7
        TextBoxUpShiftDebounce.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTip1.SetToolTip(TextBoxUpShiftDebounce, resources.GetString("TextBoxUpShiftDebounce.ToolTip"))
        TextBoxUpShiftDebounce.WordWrap = False
        '
        'Label69
        '
        Label69.AutoSize = True
        Label69.Location = New System.Drawing.Point(16, 20)
        Label69.Name = "Label69"
        Label69.Size = New System.Drawing.Size(101, 15)
        Label69.TabIndex = 6
        Label69.Text = "Shift Debounce ="
        '
        'GroupBoxRPM5to6
        '
        GroupBoxRPM5to6.Controls.Add(CheckBox2)
        GroupBoxRPM5to6.Controls.Add(Label2)
        GroupBoxRPM5to6.Controls.Add(TextBoxRpm5to6)
        GroupBoxRPM5to6.Location = New System.Drawing.Point(233, 292)
        GroupBoxRPM5to6.Name = "GroupBoxRPM5to6"
        GroupBoxRPM5to6.Size = New System.Drawing.Size(194, 72)
        GroupBoxRPM5to6.TabIndex = 14
        GroupBoxRPM5to6.TabStop = False
        GroupBoxRPM5to6.Text = "5-6 RPM UP-SHIFT"
        '
        'CheckBox2
        '
        CheckBox2.AutoSize = True
        CheckBox2.Location = New System.Drawing.Point(6, 19)
        CheckBox2.Name = "CheckBox2"
        CheckBox2.Size = New System.Drawing.Size(175, 19)
        CheckBox2.TabIndex = 3
        CheckBox2.Text = "Enable 5-6 RPM UP-SHIFT"
        CheckBox2.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(6, 47)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(121, 15)
        Label2.TabIndex = 2
        Label2.Text = "5-6 RPM Shift Point="
        '
        'TextBoxRpm5to6
        '
        TextBoxRpm5to6.Location = New System.Drawing.Point(128, 44)
        TextBoxRpm5to6.Name = "TextBoxRpm5to6"
        TextBoxRpm5to6.Size = New System.Drawing.Size(60, 21)
        TextBoxRpm5to6.TabIndex = 1
        TextBoxRpm5to6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTip1.SetToolTip(TextBoxRpm5to6, "RPM value for the 5-6 shift. Set this value about 1000RPM before the desired shif" &
                "t point and adjust as necessary. ")
        TextBoxRpm5to6.WordWrap = False
        '
        'GroupBoxRPM4to5
        '
        GroupBoxRPM4to5.Controls.Add(CheckBox3)
        GroupBoxRPM4to5.Controls.Add(Label8)
        GroupBoxRPM4to5.Controls.Add(TextBoxRpm4to5)
        GroupBoxRPM4to5.Location = New System.Drawing.Point(233, 202)
        GroupBoxRPM4to5.Name = "GroupBoxRPM4to5"
        GroupBoxRPM4to5.Size = New System.Drawing.Size(194, 72)
        GroupBoxRPM4to5.TabIndex = 13
        GroupBoxRPM4to5.TabStop = False
        GroupBoxRPM4to5.Text = "4-5 RPM UP-SHIFT"
        '
        'CheckBox3
        '
        CheckBox3.AutoSize = True
        CheckBox3.Location = New System.Drawing.Point(6, 19)
        CheckBox3.Name = "CheckBox3"
        CheckBox3.Size = New System.Drawing.Size(175, 19)
        CheckBox3.TabIndex = 3
        CheckBox3.Text = "Enable 4-5 RPM UP-SHIFT"
        CheckBox3.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(6, 47)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(121, 15)
        Label8.TabIndex = 2
        Label8.Text = "4-5 RPM Shift Point="
        '
        'TextBoxRpm4to5
        '
        TextBoxRpm4to5.Location = New System.Drawing.Point(128, 44)
        TextBoxRpm4to5.Name = "TextBoxRpm4to5"
        TextBoxRpm4to5.Size = New System.Drawing.Size(60, 21)
        TextBoxRpm4to5.TabIndex = 1
        TextBoxRpm4to5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTip1.SetToolTip(TextBoxRpm4to5, "RPM value for the 4-5 shift. Set this value about 1000RPM before the desired shif" &
                "t point and adjust as necessary. ")
        TextBoxRpm4to5.WordWrap = False
        '
        'GroupBoxRPM3to4
        '
        GroupBoxRPM3to4.Controls.Add(CheckBox4)
        GroupBoxRPM3to4.Controls.Add(Label9)
        GroupBoxRPM3to4.Controls.Add(TextBoxRpm3to4)
        GroupBoxRPM3to4.Location = New System.Drawing.Point(20, 292)
        GroupBoxRPM3to4.Name = "GroupBoxRPM3to4"
        GroupBoxRPM3to4.Size = New System.Drawing.Size(194, 72)
        GroupBoxRPM3to4.TabIndex = 12
        GroupBoxRPM3to4.TabStop = False
        GroupBoxRPM3to4.Text = "3-4 RPM UP-SHIFT"
        '
        'CheckBox4
        '
        CheckBox4.AutoSize = True
        CheckBox4.Location = New System.Drawing.Point(6, 19)
        CheckBox4.Name = "CheckBox4"
        CheckBox4.Size = New System.Drawing.Size(175, 19)
        CheckBox4.TabIndex = 3
        CheckBox4.Text = "Enable 3-4 RPM UP-SHIFT"
        CheckBox4.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(6, 47)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(121, 15)
        Label9.TabIndex = 2
        Label9.Text = "3-4 RPM Shift Point="
        '
        'TextBoxRpm3to4
        '
        TextBoxRpm3to4.Location = New System.Drawing.Point(128, 44)
        TextBoxRpm3to4.Name = "TextBoxRpm3to4"
        TextBoxRpm3to4.Size = New System.Drawing.Size(60, 21)
        TextBoxRpm3to4.TabIndex = 1
        TextBoxRpm3to4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTip1.SetToolTip(TextBoxRpm3to4, "RPM value for the 3-4 shift. Set this value about 1000RPM before the desired shif" &
                "t point and adjust as necessary. ")
        TextBoxRpm3to4.WordWrap = False
        '
        'GroupBoxRPM2to3
        '
        GroupBoxRPM2to3.Controls.Add(CheckBox5)
        GroupBoxRPM2to3.Controls.Add(Label11)
        GroupBoxRPM2to3.Controls.Add(TextBoxRpm2to3)
        GroupBoxRPM2to3.Location = New System.Drawing.Point(20, 202)
        GroupBoxRPM2to3.Name = "GroupBoxRPM2to3"
        GroupBoxRPM2to3.Size = New System.Drawing.Size(194, 72)
        GroupBoxRPM2to3.TabIndex = 11
        GroupBoxRPM2to3.TabStop = False
        GroupBoxRPM2to3.Text = "2-3 RPM UP-SHIFT"
        '
        'CheckBox5
        '
        CheckBox5.AutoSize = True
        CheckBox5.Location = New System.Drawing.Point(6, 19)
        CheckBox5.Name = "CheckBox5"
        CheckBox5.Size = New System.Drawing.Size(175, 19)
        CheckBox5.TabIndex = 3
        CheckBox5.Text = "Enable 2-3 RPM UP-SHIFT"
        CheckBox5.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(6, 47)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(121, 15)
        Label11.TabIndex = 2
        Label11.Text = "2-3 RPM Shift Point="
        '
        'TextBoxRpm2to3
        '
        TextBoxRpm2to3.Location = New System.Drawing.Point(128, 44)
        TextBoxRpm2to3.Name = "TextBoxRpm2to3"
        TextBoxRpm2to3.Size = New System.Drawing.Size(60, 21)
        TextBoxRpm2to3.TabIndex = 1
        TextBoxRpm2to3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTip1.SetToolTip(TextBoxRpm2to3, "RPM value for the 2-3 shift. Set this value about 1000RPM before the desired shif" &
                "t point and adjust as necessary. ")
        TextBoxRpm2to3.WordWrap = False
        '
        'GroupBoxRPM1to2
        '
        GroupBoxRPM1to2.Controls.Add(CheckBox6)
        GroupBoxRPM1to2.Controls.Add(Label12)
        GroupBoxRPM1to2.Controls.Add(TextBoxRpm1to2)
        GroupBoxRPM1to2.Location = New System.Drawing.Point(20, 114)
        GroupBoxRPM1to2.Name = "GroupBoxRPM1to2"
        GroupBoxRPM1to2.Size = New System.Drawing.Size(194, 72)
        GroupBoxRPM1to2.TabIndex = 10
        GroupBoxRPM1to2.TabStop = False
        GroupBoxRPM1to2.Text = "1-2 RPM UP-SHIFT"
        '
        'CheckBox6
        '
        CheckBox6.AutoSize = True
        CheckBox6.Location = New System.Drawing.Point(6, 19)
        CheckBox6.Name = "CheckBox6"
        CheckBox6.Size = New System.Drawing.Size(175, 19)
        CheckBox6.TabIndex = 3
        CheckBox6.Text = "Enable 1-2 RPM UP-SHIFT"
        CheckBox6.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(6, 47)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(121, 15)
        Label12.TabIndex = 2
        Label12.Text = "1-2 RPM Shift Point="
        '
        'TextBoxRpm1to2
        '
        TextBoxRpm1to2.Location = New System.Drawing.Point(128, 44)
        TextBoxRpm1to2.Name = "TextBoxRpm1to2"
        TextBoxRpm1to2.Size = New System.Drawing.Size(60, 21)
        TextBoxRpm1to2.TabIndex = 1
        TextBoxRpm1to2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTip1.SetToolTip(TextBoxRpm1to2, "RPM value for the 1-2 shift. Set this value about 1000RPM before the desired shif" &
                "t point and adjust as necessary. ")
        TextBoxRpm1to2.WordWrap = False
        '
        'TabPageAdv
        '
        TabPageAdv.BackColor = System.Drawing.SystemColors.ControlLight
        TabPageAdv.Controls.Add(GBDIxPullDown)
        TabPageAdv.Controls.Add(LabelIO8)
        TabPageAdv.Controls.Add(LabelIO7)
        TabPageAdv.Controls.Add(LabelIOx)
        TabPageAdv.Controls.Add(GroupBoxAccelerometer)
        TabPageAdv.Controls.Add(GroupBoxCalibrateTPS)
        TabPageAdv.Controls.Add(GroupBoxRatchetCal)
        TabPageAdv.Controls.Add(GroupBoxPPM)
        TabPageAdv.Controls.Add(GroupBoxUnit)
        TabPageAdv.Controls.Add(GroupBoxPPR)
        TabPageAdv.Controls.Add(GroupBoxGear)
        TabPageAdv.Controls.Add(GroupBoxNumGears)
        TabPageAdv.Controls.Add(GroupBoxSlip)
        TabPageAdv.Controls.Add(GroupBoxAdaptive)
        TabPageAdv.Controls.Add(GroupBoxPG)
        TabPageAdv.Controls.Add(GroupBoxDefaults)
        TabPageAdv.Controls.Add(GroupBoxRatio)
        TabPageAdv.Controls.Add(GroupBoxOutputRPM)
        TabPageAdv.Controls.Add(GroupBoxInputRPM)
        TabPageAdv.Controls.Add(CheckBoxTestOutData1)
        TabPageAdv.Controls.Add(GroupBoxDTCs)
        TabPageAdv.Controls.Add(CheckBoxRESET)
        TabPageAdv.Controls.Add(CheckBoxLimp)
        TabPageAdv.Location = New System.Drawing.Point(4, 34)
        TabPageAdv.Name = "TabPageAdv"
        TabPageAdv.Padding = New System.Windows.Forms.Padding(3)
        TabPageAdv.Size = New System.Drawing.Size(1236, 623)
        TabPageAdv.TabIndex = 4
        TabPageAdv.Text = "Advanced"
        '
        'GBDIxPullDown
        '
        GBDIxPullDown.Controls.Add(Label19)
        GBDIxPullDown.Controls.Add(CbDI8PullDown)
        GBDIxPullDown.Controls.Add(CbDI7PullDown)
        GBDIxPullDown.Controls.Add(CbDI6PullDown)
        GBDIxPullDown.Controls.Add(CbDI5PullDown)
        GBDIxPullDown.Controls.Add(CbDI4PullDown)
        GBDIxPullDown.Controls.Add(CbDI3PullDown)
        GBDIxPullDown.Controls.Add(CbDI2PullDown)
        GBDIxPullDown.Controls.Add(CbDI1PullDown)
        GBDIxPullDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GBDIxPullDown.Location = New System.Drawing.Point(640, 172)
        GBDIxPullDown.Name = "GBDIxPullDown"
        GBDIxPullDown.Size = New System.Drawing.Size(200, 268)
        GBDIxPullDown.TabIndex = 129
        GBDIxPullDown.TabStop = False
        GBDIxPullDown.Text = "DIx Pull Down Resistor"
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label19.Location = New System.Drawing.Point(9, 171)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(181, 39)
        Label19.TabIndex = 11
        Label19.Text = "Typically you enable the pull down" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "resistor on the input if the input" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is switched to 12V instead of ground."
        '
        'CbDI8PullDown
        '
        CbDI8PullDown.AutoSize = True
        CbDI8PullDown.Location = New System.Drawing.Point(20, 147)
        CbDI8PullDown.Name = "CbDI8PullDown"
        CbDI8PullDown.Size = New System.Drawing.Size(146, 19)
        CbDI8PullDown.TabIndex = 10
        CbDI8PullDown.Text = "Enable DI8 Pull Down"
        ToolTip1.SetToolTip(CbDI8PullDown, "Check to enable pull down resistor, useful if input is switched to 12V instead o" &
                "f ground. Reboot required for changes to be active.")
        CbDI8PullDown.UseVisualStyleBackColor = True
        '
        'CbDI7PullDown
        '
        CbDI7PullDown.AutoSize = True
        CbDI7PullDown.Location = New System.Drawing.Point(20, 129)
        CbDI7PullDown.Name = "CbDI7PullDown"
        CbDI7PullDown.Size = New System.Drawing.Size(146, 19)
        CbDI7PullDown.TabIndex = 9
        CbDI7PullDown.Text = "Enable DI7 Pull Down"
        ToolTip1.SetToolTip(CbDI7PullDown, "Check to enable pull down resistor, useful if input is switched to 12V instead o" &
                "f ground. Reboot required for changes to be active.")
        CbDI7PullDown.UseVisualStyleBackColor = True
        '
        'CbDI6PullDown
        '
        CbDI6PullDown.AutoSize = True
        CbDI6PullDown.Location = New System.Drawing.Point(20, 111)
        CbDI6PullDown.Name = "CbDI6PullDown"
        CbDI6PullDown.Size = New System.Drawing.Size(146, 19)
        CbDI6PullDown.TabIndex = 8
        CbDI6PullDown.Text = "Enable DI6 Pull Down"
        ToolTip1.SetToolTip(CbDI6PullDown, "Check to enable pull down resistor, useful if input is switched to 12V instead o" &
                "f ground. Reboot required for changes to be active.")
        CbDI6PullDown.UseVisualStyleBackColor = True
        '
        'CbDI5PullDown
        '
        CbDI5PullDown.AutoSize = True
        CbDI5PullDown.Location = New System.Drawing.Point(20, 92)
        CbDI5PullDown.Name = "CbDI5PullDown"
        CbDI5PullDown.Size = New System.Drawing.Size(146, 19)
        CbDI5PullDown.TabIndex = 7
        CbDI5PullDown.Text = "Enable DI5 Pull Down"
        ToolTip1.SetToolTip(CbDI5PullDown, "Check to enable pull down resistor, useful if input is switched to 12V instead o" &
                "f ground. Reboot required for changes to be active.")
        CbDI5PullDown.UseVisualStyleBackColor = True
        '
        'CbDI4PullDown
        '
        CbDI4PullDown.AutoSize = True
        CbDI4PullDown.Location = New System.Drawing.Point(20, 74)
        CbDI4PullDown.Name = "CbDI4PullDown"
        CbDI4PullDown.Size = New System.Drawing.Size(146, 19)
        CbDI4PullDown.TabIndex = 6
        CbDI4PullDown.Text = "Enable DI4 Pull Down"
        ToolTip1.SetToolTip(CbDI4PullDown, "Check to enable pull down resistor, useful if input is switched to 12V instead o" &
                "f ground. Reboot required for changes to be active.")
        CbDI4PullDown.UseVisualStyleBackColor = True
        '
        'CbDI3PullDown
        '
        CbDI3PullDown.AutoSize = True
        CbDI3PullDown.Location = New System.Drawing.Point(20, 56)
        CbDI3PullDown.Name = "CbDI3PullDown"
        CbDI3PullDown.Size = New System.Drawing.Size(146, 19)
        CbDI3PullDown.TabIndex = 5
        CbDI3PullDown.Text = "Enable DI3 Pull Down"
        ToolTip1.SetToolTip(CbDI3PullDown, "Check to enable pull down resistor, useful if input is switched to 12V instead o" &
                "f ground. Reboot required for changes to be active.")
        CbDI3PullDown.UseVisualStyleBackColor = True
        '
        'CbDI2PullDown
        '
        CbDI2PullDown.AutoSize = True
        CbDI2PullDown.Location = New System.Drawing.Point(20, 38)
        CbDI2PullDown.Name = "CbDI2PullDown"
        CbDI2PullDown.Size = New System.Drawing.Size(146, 19)
        CbDI2PullDown.TabIndex = 4
        CbDI2PullDown.Text = "Enable DI2 Pull Down"
        ToolTip1.SetToolTip(CbDI2PullDown, "Check to enable pull down resistor, useful if input is switched to 12V instead o" &
                "f ground. Reboot required for changes to be active.")
        CbDI2PullDown.UseVisualStyleBackColor = True
        '
        'CbDI1PullDown
        '
        CbDI1PullDown.AutoSize = True
        CbDI1PullDown.Location = New System.Drawing.Point(20, 19)
        CbDI1PullDown.Name = "CbDI1PullDown"
        CbDI1PullDown.Size = New System.Drawing.Size(146, 19)
        CbDI1PullDown.TabIndex = 3
        CbDI1PullDown.Text = "Enable DI1 Pull Down"
        ToolTip1.SetToolTip(CbDI1PullDown, "Check to enable pull down resistor, useful if input is switched to 12V instead o" &
                "f ground. Reboot required for changes to be active.")
        CbDI1PullDown.UseVisualStyleBackColor = True
        '
        'LabelIO8
        '
        LabelIO8.AutoSize = True
        LabelIO8.Location = New System.Drawing.Point(670, 465)
        LabelIO8.Name = "LabelIO8"
        LabelIO8.Size = New System.Drawing.Size(36, 15)
        LabelIO8.TabIndex = 128
        LabelIO8.Text = "IOx="
        '
        'LabelIO7
        '
        LabelIO7.AutoSize = True
        LabelIO7.Location = New System.Drawing.Point(555, 465)
        LabelIO7.Name = "LabelIO7"
        LabelIO7.Size = New System.Drawing.Size(36, 15)
        LabelIO7.TabIndex = 127
        LabelIO7.Text = "IOx="
        '
        'LabelIOx
        '
        LabelIOx.AutoSize = True
        LabelIOx.Location = New System.Drawing.Point(457, 465)
        LabelIOx.Name = "LabelIOx"
        LabelIOx.Size = New System.Drawing.Size(36, 15)
        LabelIOx.TabIndex = 126
        LabelIOx.Text = "IOx="
        '
        'GroupBoxAccelerometer
        '
        GroupBoxAccelerometer.Controls.Add(TextBoxZraw)
        GroupBoxAccelerometer.Controls.Add(ProgressBarZaxisPLUS)
        GroupBoxAccelerometer.Controls.Add(ProgressBarYaxisPLUS)
        GroupBoxAccelerometer.Controls.Add(TextBoxYraw)
        GroupBoxAccelerometer.Controls.Add(ProgressBarXaxisPLUS)
        GroupBoxAccelerometer.Controls.Add(LabelZplus)
        GroupBoxAccelerometer.Controls.Add(TextBoxXraw)
        GroupBoxAccelerometer.Controls.Add(LabelYplus)
        GroupBoxAccelerometer.Controls.Add(LabelXplus)
        GroupBoxAccelerometer.Controls.Add(LabelZminus)
        GroupBoxAccelerometer.Controls.Add(LabelYminus)
        GroupBoxAccelerometer.Controls.Add(LabelXminus)
        GroupBoxAccelerometer.Controls.Add(ProgressBarZaxis)
        GroupBoxAccelerometer.Controls.Add(ProgressBarYaxis)
        GroupBoxAccelerometer.Controls.Add(ProgressBarXaxis)
        GroupBoxAccelerometer.Controls.Add(LabelXaxis)
        GroupBoxAccelerometer.Controls.Add(LabelYaxis)
        GroupBoxAccelerometer.Controls.Add(LabelZaxis)
        GroupBoxAccelerometer.Controls.Add(Label90)
        GroupBoxAccelerometer.Controls.Add(Label91)
        GroupBoxAccelerometer.Controls.Add(Label226)
        GroupBoxAccelerometer.Controls.Add(BtnCalibrateAccelerometer)
        GroupBoxAccelerometer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBoxAccelerometer.Location = New System.Drawing.Point(640, 10)
        GroupBoxAccelerometer.Name = "GroupBoxAccelerometer"
        GroupBoxAccelerometer.Size = New System.Drawing.Size(400, 156)
        GroupBoxAccelerometer.TabIndex = 125
        GroupBoxAccelerometer.TabStop = False
        GroupBoxAccelerometer.Text = "3 Axis Accelerometer Data"
        '
        'TextBoxZraw
        '
        TextBoxZraw.Location = New System.Drawing.Point(271, 104)
        TextBoxZraw.Name = "TextBoxZraw"
        TextBoxZraw.Size = New System.Drawing.Size(60, 21)
        TextBoxZraw.TabIndex = 22
        TextBoxZraw.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        TextBoxZraw.WordWrap = False
        '
        'ProgressBarZaxisPLUS
        '
        ProgressBarZaxisPLUS.BackColor = System.Drawing.SystemColors.ControlLight
        ProgressBarZaxisPLUS.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ProgressBarZaxisPLUS.Location = New System.Drawing.Point(200, 128)
        ProgressBarZaxisPLUS.Maximum = 501
        ProgressBarZaxisPLUS.Name = "ProgressBarZaxisPLUS"
        ProgressBarZaxisPLUS.Size = New System.Drawing.Size(166, 16)
        ProgressBarZaxisPLUS.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        ProgressBarZaxisPLUS.TabIndex = 29
        '
        'ProgressBarYaxisPLUS
        '
        ProgressBarYaxisPLUS.BackColor = System.Drawing.SystemColors.ControlLight
        ProgressBarYaxisPLUS.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        ProgressBarYaxisPLUS.Location = New System.Drawing.Point(200, 83)
        ProgressBarYaxisPLUS.Maximum = 501
        ProgressBarYaxisPLUS.Name = "ProgressBarYaxisPLUS"
        ProgressBarYaxisPLUS.Size = New System.Drawing.Size(166, 16)
        ProgressBarYaxisPLUS.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        ProgressBarYaxisPLUS.TabIndex = 28
        '
        'TextBoxYraw
        '
        TextBoxYraw.Location = New System.Drawing.Point(271, 59)
        TextBoxYraw.Name = "TextBoxYraw"
        TextBoxYraw.Size = New System.Drawing.Size(60, 21)
        TextBoxYraw.TabIndex = 22
        TextBoxYraw.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        TextBoxYraw.WordWrap = False
        '
        'ProgressBarXaxisPLUS
        '
        ProgressBarXaxisPLUS.BackColor = System.Drawing.SystemColors.ControlLight
        ProgressBarXaxisPLUS.ForeColor = System.Drawing.Color.Blue
        ProgressBarXaxisPLUS.Location = New System.Drawing.Point(200, 37)
        ProgressBarXaxisPLUS.Maximum = 501
        ProgressBarXaxisPLUS.Name = "ProgressBarXaxisPLUS"
        ProgressBarXaxisPLUS.Size = New System.Drawing.Size(166, 16)
        ProgressBarXaxisPLUS.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        ProgressBarXaxisPLUS.TabIndex = 27
        '
        'LabelZplus
        '
        LabelZplus.AutoSize = True
        LabelZplus.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelZplus.Location = New System.Drawing.Point(367, 119)
        LabelZplus.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        LabelZplus.Name = "LabelZplus"
        LabelZplus.Size = New System.Drawing.Size(30, 31)
        LabelZplus.TabIndex = 26
        LabelZplus.Text = "+"
        '
        'TextBoxXraw
        '
        TextBoxXraw.Location = New System.Drawing.Point(271, 15)
        TextBoxXraw.Name = "TextBoxXraw"
        TextBoxXraw.Size = New System.Drawing.Size(60, 21)
        TextBoxXraw.TabIndex = 22
        TextBoxXraw.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        TextBoxXraw.WordWrap = False
        '
        'LabelYplus
        '
        LabelYplus.AutoSize = True
        LabelYplus.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelYplus.Location = New System.Drawing.Point(367, 74)
        LabelYplus.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        LabelYplus.Name = "LabelYplus"
        LabelYplus.Size = New System.Drawing.Size(30, 31)
        LabelYplus.TabIndex = 25
        LabelYplus.Text = "+"
        '
        'LabelXplus
        '
        LabelXplus.AutoSize = True
        LabelXplus.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelXplus.Location = New System.Drawing.Point(367, 28)
        LabelXplus.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        LabelXplus.Name = "LabelXplus"
        LabelXplus.Size = New System.Drawing.Size(30, 31)
        LabelXplus.TabIndex = 24
        LabelXplus.Text = "+"
        '
        'LabelZminus
        '
        LabelZminus.AutoSize = True
        LabelZminus.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelZminus.Location = New System.Drawing.Point(14, 120)
        LabelZminus.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        LabelZminus.Name = "LabelZminus"
        LabelZminus.Size = New System.Drawing.Size(23, 31)
        LabelZminus.TabIndex = 23
        LabelZminus.Text = "-"
        '
        'LabelYminus
        '
        LabelYminus.AutoSize = True
        LabelYminus.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelYminus.Location = New System.Drawing.Point(14, 74)
        LabelYminus.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        LabelYminus.Name = "LabelYminus"
        LabelYminus.Size = New System.Drawing.Size(23, 31)
        LabelYminus.TabIndex = 22
        LabelYminus.Text = "-"
        '
        'LabelXminus
        '
        LabelXminus.AutoSize = True
        LabelXminus.BackColor = System.Drawing.Color.Transparent
        LabelXminus.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelXminus.Location = New System.Drawing.Point(14, 28)
        LabelXminus.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        LabelXminus.Name = "LabelXminus"
        LabelXminus.Size = New System.Drawing.Size(23, 31)
        LabelXminus.TabIndex = 21
        LabelXminus.Text = "-"
        '
        'ProgressBarZaxis
        '
        ProgressBarZaxis.BackColor = System.Drawing.SystemColors.ControlLight
        ProgressBarZaxis.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ProgressBarZaxis.Location = New System.Drawing.Point(33, 128)
        ProgressBarZaxis.Maximum = 501
        ProgressBarZaxis.Name = "ProgressBarZaxis"
        ProgressBarZaxis.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        ProgressBarZaxis.RightToLeftLayout = True
        ProgressBarZaxis.Size = New System.Drawing.Size(166, 16)
        ProgressBarZaxis.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        ProgressBarZaxis.TabIndex = 17
        '
        'ProgressBarYaxis
        '
        ProgressBarYaxis.BackColor = System.Drawing.SystemColors.ControlLight
        ProgressBarYaxis.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        ProgressBarYaxis.Location = New System.Drawing.Point(33, 83)
        ProgressBarYaxis.Maximum = 501
        ProgressBarYaxis.Name = "ProgressBarYaxis"
        ProgressBarYaxis.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        ProgressBarYaxis.RightToLeftLayout = True
        ProgressBarYaxis.Size = New System.Drawing.Size(166, 16)
        ProgressBarYaxis.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        ProgressBarYaxis.TabIndex = 16
        '
        'ProgressBarXaxis
        '
        ProgressBarXaxis.BackColor = System.Drawing.SystemColors.ControlLight
        ProgressBarXaxis.ForeColor = System.Drawing.Color.Blue
        ProgressBarXaxis.Location = New System.Drawing.Point(33, 37)
        ProgressBarXaxis.Maximum = 501
        ProgressBarXaxis.Name = "ProgressBarXaxis"
        ProgressBarXaxis.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        ProgressBarXaxis.RightToLeftLayout = True
        ProgressBarXaxis.Size = New System.Drawing.Size(166, 16)
        ProgressBarXaxis.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        ProgressBarXaxis.TabIndex = 15
        '
        'LabelXaxis
        '
        LabelXaxis.AutoSize = True
        LabelXaxis.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelXaxis.Location = New System.Drawing.Point(200, 16)
        LabelXaxis.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        LabelXaxis.Name = "LabelXaxis"
        LabelXaxis.Size = New System.Drawing.Size(53, 20)
        LabelXaxis.TabIndex = 18
        LabelXaxis.Text = "0.00G"
        LabelXaxis.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelYaxis
        '
        LabelYaxis.AutoSize = True
        LabelYaxis.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelYaxis.Location = New System.Drawing.Point(200, 62)
        LabelYaxis.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        LabelYaxis.Name = "LabelYaxis"
        LabelYaxis.Size = New System.Drawing.Size(53, 20)
        LabelYaxis.TabIndex = 19
        LabelYaxis.Text = "0.00G"
        LabelYaxis.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelZaxis
        '
        LabelZaxis.AutoSize = True
        LabelZaxis.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelZaxis.Location = New System.Drawing.Point(200, 107)
        LabelZaxis.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        LabelZaxis.Name = "LabelZaxis"
        LabelZaxis.Size = New System.Drawing.Size(53, 20)
        LabelZaxis.TabIndex = 20
        LabelZaxis.Text = "0.00G"
        LabelZaxis.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label90
        '
        Label90.AutoSize = True
        Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label90.Location = New System.Drawing.Point(134, 16)
        Label90.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label90.Name = "Label90"
        Label90.Size = New System.Drawing.Size(66, 20)
        Label90.TabIndex = 30
        Label90.Text = "X Axis ="
        Label90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label91
        '
        Label91.AutoSize = True
        Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label91.Location = New System.Drawing.Point(134, 62)
        Label91.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label91.Name = "Label91"
        Label91.Size = New System.Drawing.Size(66, 20)
        Label91.TabIndex = 21
        Label91.Text = "Y Axis ="
        Label91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label226
        '
        Label226.AutoSize = True
        Label226.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label226.Location = New System.Drawing.Point(134, 107)
        Label226.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label226.Name = "Label226"
        Label226.Size = New System.Drawing.Size(65, 20)
        Label226.TabIndex = 31
        Label226.Text = "Z Axis ="
        Label226.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnCalibrateAccelerometer
        '
        BtnCalibrateAccelerometer.AutoSize = True
        BtnCalibrateAccelerometer.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        BtnCalibrateAccelerometer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        BtnCalibrateAccelerometer.Location = New System.Drawing.Point(338, 11)
        BtnCalibrateAccelerometer.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        BtnCalibrateAccelerometer.Name = "BtnCalibrateAccelerometer"
        BtnCalibrateAccelerometer.Size = New System.Drawing.Size(58, 17)
        BtnCalibrateAccelerometer.TabIndex = 32
        BtnCalibrateAccelerometer.Text = "Calibrate"
        '
        'GroupBoxCalibrateTPS
        '
        GroupBoxCalibrateTPS.Controls.Add(Label35)
        GroupBoxCalibrateTPS.Controls.Add(TBTPS)
        GroupBoxCalibrateTPS.Controls.Add(rawTPSLabel)
        GroupBoxCalibrateTPS.Controls.Add(TPScal100Button)
        GroupBoxCalibrateTPS.Controls.Add(TPScal0Button)
        GroupBoxCalibrateTPS.Controls.Add(TPSProgressBar)
        GroupBoxCalibrateTPS.Controls.Add(LabelTPScal0)
        GroupBoxCalibrateTPS.Controls.Add(LabelTPScal100)
        GroupBoxCalibrateTPS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBoxCalibrateTPS.Location = New System.Drawing.Point(220, 120)
        GroupBoxCalibrateTPS.Name = "GroupBoxCalibrateTPS"
        GroupBoxCalibrateTPS.Size = New System.Drawing.Size(200, 100)
        GroupBoxCalibrateTPS.TabIndex = 116
        GroupBoxCalibrateTPS.TabStop = False
        GroupBoxCalibrateTPS.Text = "Throttle Position Sensor"
        '
        'Label35
        '
        Label35.AutoSize = True
        Label35.Location = New System.Drawing.Point(19, 40)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(105, 15)
        Label35.TabIndex = 119
        Label35.Text = "Throttle Position ="
        '
        'TBTPS
        '
        TBTPS.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TBTPS.Location = New System.Drawing.Point(130, 37)
        TBTPS.Name = "TBTPS"
        TBTPS.ReadOnly = True
        TBTPS.Size = New System.Drawing.Size(60, 23)
        TBTPS.TabIndex = 118
        TBTPS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        TBTPS.WordWrap = False
        '
        'rawTPSLabel
        '
        rawTPSLabel.AutoSize = True
        rawTPSLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        rawTPSLabel.Location = New System.Drawing.Point(152, 83)
        rawTPSLabel.Name = "rawTPSLabel"
        rawTPSLabel.Size = New System.Drawing.Size(33, 13)
        rawTPSLabel.TabIndex = 61
        rawTPSLabel.Text = "RAW"
        '
        'TPScal100Button
        '
        TPScal100Button.BackColor = System.Drawing.SystemColors.ControlLight
        TPScal100Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TPScal100Button.Location = New System.Drawing.Point(78, 63)
        TPScal100Button.Name = "TPScal100Button"
        TPScal100Button.Size = New System.Drawing.Size(67, 20)
        TPScal100Button.TabIndex = 21
        TPScal100Button.Text = "Set 100%"
        ToolTip1.SetToolTip(TPScal100Button, "Set the WOT throttle position to correctly display 100%. Use set 0% to set the o" &
                "ff throttle position to achieve a correct full range.")
        TPScal100Button.UseVisualStyleBackColor = False
        '
        'TPScal0Button
        '
        TPScal0Button.BackColor = System.Drawing.SystemColors.ControlLight
        TPScal0Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TPScal0Button.Location = New System.Drawing.Point(6, 63)
        TPScal0Button.Name = "TPScal0Button"
        TPScal0Button.Size = New System.Drawing.Size(67, 20)
        TPScal0Button.TabIndex = 20
        TPScal0Button.Text = "Set 0%"
        ToolTip1.SetToolTip(TPScal0Button, "Set the off throttle position to correctly display 0%. Use set 100% to set the W" &
                "OT position to achieve a correct full range.")
        TPScal0Button.UseVisualStyleBackColor = False
        '
        'TPSProgressBar
        '
        TPSProgressBar.BackColor = System.Drawing.SystemColors.ControlLight
        TPSProgressBar.ForeColor = System.Drawing.Color.YellowGreen
        TPSProgressBar.Location = New System.Drawing.Point(10, 20)
        TPSProgressBar.Name = "TPSProgressBar"
        TPSProgressBar.Size = New System.Drawing.Size(180, 10)
        TPSProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        TPSProgressBar.TabIndex = 60
        '
        'LabelTPScal0
        '
        LabelTPScal0.AutoSize = True
        LabelTPScal0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelTPScal0.Location = New System.Drawing.Point(14, 83)
        LabelTPScal0.Name = "LabelTPScal0"
        LabelTPScal0.Size = New System.Drawing.Size(50, 13)
        LabelTPScal0.TabIndex = 62
        LabelTPScal0.Text = "RAW 0%"
        '
        'LabelTPScal100
        '
        LabelTPScal100.AutoSize = True
        LabelTPScal100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelTPScal100.Location = New System.Drawing.Point(80, 83)
        LabelTPScal100.Name = "LabelTPScal100"
        LabelTPScal100.Size = New System.Drawing.Size(62, 13)
        LabelTPScal100.TabIndex = 63
        LabelTPScal100.Text = "RAW 100%"
        '
        'GroupBoxRatchetCal
        '
        GroupBoxRatchetCal.Controls.Add(Panel22)
        GroupBoxRatchetCal.Controls.Add(Panel21)
        GroupBoxRatchetCal.Controls.Add(Panel20)
        GroupBoxRatchetCal.Controls.Add(LabelRatchet)
        GroupBoxRatchetCal.Controls.Add(Label214)
        GroupBoxRatchetCal.Controls.Add(TextBoxRatchetMargin)
        GroupBoxRatchetCal.Controls.Add(Label207)
        GroupBoxRatchetCal.Controls.Add(TextBoxRatchet3)
        GroupBoxRatchetCal.Controls.Add(Label206)
        GroupBoxRatchetCal.Controls.Add(TextBoxRatchet2)
        GroupBoxRatchetCal.Controls.Add(Label106)
        GroupBoxRatchetCal.Controls.Add(TextBoxRatchet1)
        GroupBoxRatchetCal.Controls.Add(LabelRAWRatchet)
        GroupBoxRatchetCal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBoxRatchetCal.Location = New System.Drawing.Point(846, 278)
        GroupBoxRatchetCal.Name = "GroupBoxRatchetCal"
        GroupBoxRatchetCal.Size = New System.Drawing.Size(200, 210)
        GroupBoxRatchetCal.TabIndex = 117
        GroupBoxRatchetCal.TabStop = False
        GroupBoxRatchetCal.Text = "Ratchet Calibration"
        '
        'Panel22
        '
        Panel22.Controls.Add(Label213)
        Panel22.Controls.Add(TextBoxRatchet6)
        Panel22.Location = New System.Drawing.Point(6, 158)
        Panel22.Margin = New System.Windows.Forms.Padding(2)
        Panel22.Name = "Panel22"
        Panel22.Size = New System.Drawing.Size(121, 23)
        Panel22.TabIndex = 19
        '
        'Label213
        '
        Label213.AutoSize = True
        Label213.Location = New System.Drawing.Point(0, 4)
        Label213.Name = "Label213"
        Label213.Size = New System.Drawing.Size(54, 15)
        Label213.TabIndex = 12
        Label213.Text = "Gear 6 ="
        '
        'TextBoxRatchet6
        '
        TextBoxRatchet6.Location = New System.Drawing.Point(59, 2)
        TextBoxRatchet6.Name = "TextBoxRatchet6"
        TextBoxRatchet6.Size = New System.Drawing.Size(51, 21)
        TextBoxRatchet6.TabIndex = 11
        TextBoxRatchet6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        TextBoxRatchet6.WordWrap = False
        '
        'Panel21
        '
        Panel21.Controls.Add(Label209)
        Panel21.Controls.Add(TextBoxRatchet5)
        Panel21.Location = New System.Drawing.Point(6, 137)
        Panel21.Margin = New System.Windows.Forms.Padding(2)
        Panel21.Name = "Panel21"
        Panel21.Size = New System.Drawing.Size(121, 24)
        Panel21.TabIndex = 18
        '
        'Label209
        '
        Label209.AutoSize = True
        Label209.Location = New System.Drawing.Point(0, 4)
        Label209.Name = "Label209"
        Label209.Size = New System.Drawing.Size(54, 15)
        Label209.TabIndex = 10
        Label209.Text = "Gear 5 ="
        '
        'TextBoxRatchet5
        '
        TextBoxRatchet5.Location = New System.Drawing.Point(59, 1)
        TextBoxRatchet5.Name = "TextBoxRatchet5"
        TextBoxRatchet5.Size = New System.Drawing.Size(51, 21)
        TextBoxRatchet5.TabIndex = 9
        TextBoxRatchet5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        TextBoxRatchet5.WordWrap = False
        '
        'Panel20
        '
        Panel20.Controls.Add(Label208)
        Panel20.Controls.Add(TextBoxRatchet4)
        Panel20.Location = New System.Drawing.Point(6, 115)
        Panel20.Margin = New System.Windows.Forms.Padding(2)
        Panel20.Name = "Panel20"
        Panel20.Size = New System.Drawing.Size(121, 24)
        Panel20.TabIndex = 17
        '
        'Label208
        '
        Label208.AutoSize = True
        Label208.Location = New System.Drawing.Point(0, 4)
        Label208.Name = "Label208"
        Label208.Size = New System.Drawing.Size(54, 15)
        Label208.TabIndex = 8
        Label208.Text = "Gear 4 ="
        '
        'TextBoxRatchet4
        '
        TextBoxRatchet4.Location = New System.Drawing.Point(59, 1)
        TextBoxRatchet4.Name = "TextBoxRatchet4"
        TextBoxRatchet4.Size = New System.Drawing.Size(51, 21)
        TextBoxRatchet4.TabIndex = 7
        TextBoxRatchet4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        TextBoxRatchet4.WordWrap = False
        '
        'LabelRatchet
        '
        LabelRatchet.AutoSize = True
        LabelRatchet.Location = New System.Drawing.Point(7, 15)
        LabelRatchet.Name = "LabelRatchet"
        LabelRatchet.Size = New System.Drawing.Size(81, 15)
        LabelRatchet.TabIndex = 2
        LabelRatchet.Text = "Ratchet = N/A"
        '
        'Label214
        '
        Label214.AutoSize = True
        Label214.Location = New System.Drawing.Point(6, 184)
        Label214.Name = "Label214"
        Label214.Size = New System.Drawing.Size(56, 15)
        Label214.TabIndex = 14
        Label214.Text = "Margin ="
        '
        'TextBoxRatchetMargin
        '
        TextBoxRatchetMargin.Location = New System.Drawing.Point(65, 182)
        TextBoxRatchetMargin.Name = "TextBoxRatchetMargin"
        TextBoxRatchetMargin.Size = New System.Drawing.Size(51, 21)
        TextBoxRatchetMargin.TabIndex = 13
        TextBoxRatchetMargin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        TextBoxRatchetMargin.WordWrap = False
        '
        'Label207
        '
        Label207.AutoSize = True
        Label207.Location = New System.Drawing.Point(6, 96)
        Label207.Name = "Label207"
        Label207.Size = New System.Drawing.Size(54, 15)
        Label207.TabIndex = 6
        Label207.Text = "Gear 3 ="
        '
        'TextBoxRatchet3
        '
        TextBoxRatchet3.Location = New System.Drawing.Point(65, 93)
        TextBoxRatchet3.Name = "TextBoxRatchet3"
        TextBoxRatchet3.Size = New System.Drawing.Size(51, 21)
        TextBoxRatchet3.TabIndex = 5
        TextBoxRatchet3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        TextBoxRatchet3.WordWrap = False
        '
        'Label206
        '
        Label206.AutoSize = True
        Label206.Location = New System.Drawing.Point(6, 74)
        Label206.Name = "Label206"
        Label206.Size = New System.Drawing.Size(54, 15)
        Label206.TabIndex = 4
        Label206.Text = "Gear 2 ="
        '
        'TextBoxRatchet2
        '
        TextBoxRatchet2.Location = New System.Drawing.Point(65, 72)
        TextBoxRatchet2.Name = "TextBoxRatchet2"
        TextBoxRatchet2.Size = New System.Drawing.Size(51, 21)
        TextBoxRatchet2.TabIndex = 3
        TextBoxRatchet2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        TextBoxRatchet2.WordWrap = False
        '
        'Label106
        '
        Label106.AutoSize = True
        Label106.Location = New System.Drawing.Point(6, 52)
        Label106.Name = "Label106"
        Label106.Size = New System.Drawing.Size(54, 15)
        Label106.TabIndex = 2
        Label106.Text = "Gear 1 ="
        '
        'TextBoxRatchet1
        '
        TextBoxRatchet1.Location = New System.Drawing.Point(65, 50)
        TextBoxRatchet1.Name = "TextBoxRatchet1"
        TextBoxRatchet1.Size = New System.Drawing.Size(51, 21)
        TextBoxRatchet1.TabIndex = 1
        TextBoxRatchet1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        TextBoxRatchet1.WordWrap = False
        '
        'LabelRAWRatchet
        '
        LabelRAWRatchet.AutoSize = True
        LabelRAWRatchet.Location = New System.Drawing.Point(7, 31)
        LabelRAWRatchet.Name = "LabelRAWRatchet"
        LabelRAWRatchet.Size = New System.Drawing.Size(89, 15)
        LabelRAWRatchet.TabIndex = 16
        LabelRAWRatchet.Text = "RAW Ratchet ="
        '
        'GroupBoxPPM
        '
        GroupBoxPPM.Controls.Add(Label37)
        GroupBoxPPM.Controls.Add(TBSmoothing2)
        GroupBoxPPM.Controls.Add(LabelVehicleSpeed)
        GroupBoxPPM.Controls.Add(TBMPH)
        GroupBoxPPM.Controls.Add(Label33)
        GroupBoxPPM.Controls.Add(ProgressBarMPH)
        GroupBoxPPM.Controls.Add(TextBoxPPM)
        GroupBoxPPM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBoxPPM.Location = New System.Drawing.Point(10, 120)
        GroupBoxPPM.Name = "GroupBoxPPM"
        GroupBoxPPM.Size = New System.Drawing.Size(200, 100)
        GroupBoxPPM.TabIndex = 17
        GroupBoxPPM.TabStop = False
        GroupBoxPPM.Text = "Vehicle Speed"
        '
        'Label37
        '
        Label37.AutoSize = True
        Label37.Location = New System.Drawing.Point(3, 73)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(77, 15)
        Label37.TabIndex = 121
        Label37.Text = "Smoothing ="
        '
        'TBSmoothing2
        '
        TBSmoothing2.Location = New System.Drawing.Point(80, 70)
        TBSmoothing2.Name = "TBSmoothing2"
        TBSmoothing2.Size = New System.Drawing.Size(21, 21)
        TBSmoothing2.TabIndex = 120
        TBSmoothing2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTip1.SetToolTip(TBSmoothing2, "Signal smoothing value range from 0-5 with 0 being no smoothing and 5 being the " &
                "most. Higher smoothing will lower update speed. Recommended value is 2.")
        TBSmoothing2.WordWrap = False
        '
        'LabelVehicleSpeed
        '
        LabelVehicleSpeed.AutoSize = True
        LabelVehicleSpeed.Location = New System.Drawing.Point(3, 43)
        LabelVehicleSpeed.Name = "LabelVehicleSpeed"
        LabelVehicleSpeed.Size = New System.Drawing.Size(127, 15)
        LabelVehicleSpeed.TabIndex = 117
        LabelVehicleSpeed.Text = "Vehicle Speed MPH ="
        '
        'TBMPH
        '
        TBMPH.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TBMPH.Location = New System.Drawing.Point(130, 40)
        TBMPH.Name = "TBMPH"
        TBMPH.ReadOnly = True
        TBMPH.Size = New System.Drawing.Size(60, 23)
        TBMPH.TabIndex = 116
        TBMPH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        TBMPH.WordWrap = False
        '
        'Label33
        '
        Label33.AutoSize = True
        Label33.Location = New System.Drawing.Point(104, 73)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(44, 15)
        Label33.TabIndex = 2
        Label33.Text = "PPM ="
        '
        'ProgressBarMPH
        '
        ProgressBarMPH.BackColor = System.Drawing.SystemColors.ControlLight
        ProgressBarMPH.ForeColor = System.Drawing.Color.Violet
        ProgressBarMPH.Location = New System.Drawing.Point(10, 20)
        ProgressBarMPH.Maximum = 250
        ProgressBarMPH.Name = "ProgressBarMPH"
        ProgressBarMPH.Size = New System.Drawing.Size(180, 10)
        ProgressBarMPH.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        ProgressBarMPH.TabIndex = 14
        '
        'TextBoxPPM
        '
        TextBoxPPM.Location = New System.Drawing.Point(149, 70)
        TextBoxPPM.Name = "TextBoxPPM"
        TextBoxPPM.Size = New System.Drawing.Size(41, 21)
        TextBoxPPM.TabIndex = 1
        TextBoxPPM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTip1.SetToolTip(TextBoxPPM, resources.GetString("TextBoxPPM.ToolTip"))
        TextBoxPPM.WordWrap = False
        '
        'GroupBoxUnit
        '
        GroupBoxUnit.Controls.Add(ComboBoxUnits)
        GroupBoxUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBoxUnit.Location = New System.Drawing.Point(430, 120)
        GroupBoxUnit.Name = "GroupBoxUnit"
        GroupBoxUnit.Size = New System.Drawing.Size(200, 100)
        GroupBoxUnit.TabIndex = 82
        GroupBoxUnit.TabStop = False
        GroupBoxUnit.Text = "Unit of Measure"
        '
        'ComboBoxUnits
        '
        ComboBoxUnits.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBoxUnits.FormattingEnabled = True
        ComboBoxUnits.Items.AddRange(New Object() {"Standard", "Metric"})
        ComboBoxUnits.Location = New System.Drawing.Point(47, 32)
        ComboBoxUnits.Margin = New System.Windows.Forms.Padding(2)
        ComboBoxUnits.Name = "ComboBoxUnits"
        ComboBoxUnits.Size = New System.Drawing.Size(98, 23)
        ComboBoxUnits.TabIndex = 17
        ToolTip1.SetToolTip(ComboBoxUnits, "Display standard MPH or metric KPH speed values, will be expanded for pressure a" &
                "nd temperature values soon.")
        '
        'GroupBoxPPR
        '
        GroupBoxPPR.Controls.Add(Label36)
        GroupBoxPPR.Controls.Add(TBSmoothing1)
        GroupBoxPPR.Controls.Add(Label34)
        GroupBoxPPR.Controls.Add(TBRPM)
        GroupBoxPPR.Controls.Add(Label23)
        GroupBoxPPR.Controls.Add(ProgressBarRPM)
        GroupBoxPPR.Controls.Add(TextBoxPPR)
        GroupBoxPPR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBoxPPR.Location = New System.Drawing.Point(10, 10)
        GroupBoxPPR.Name = "GroupBoxPPR"
        GroupBoxPPR.Size = New System.Drawing.Size(200, 100)
        GroupBoxPPR.TabIndex = 4
        GroupBoxPPR.TabStop = False
        GroupBoxPPR.Text = "Engine Speed"
        '
        'Label36
        '
        Label36.AutoSize = True
        Label36.Location = New System.Drawing.Point(3, 73)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(77, 15)
        Label36.TabIndex = 119
        Label36.Text = "Smoothing ="
        '
        'TBSmoothing1
        '
        TBSmoothing1.Location = New System.Drawing.Point(80, 70)
        TBSmoothing1.Name = "TBSmoothing1"
        TBSmoothing1.Size = New System.Drawing.Size(21, 21)
        TBSmoothing1.TabIndex = 118
        TBSmoothing1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ToolTip1.SetToolTip(TBSmoothing1, "Signal smoothing value range from 0-5 with 0 being no smoothing and 5 being the " &
                "most. Higher smoothing will lower update speed. Recommended value is 2.")
        TBSmoothing1.WordWrap = False
        '
        'Label34
        '
        Label34.AutoSize = True
        Label34.Location = New System.Drawing.Point(37, 43)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(87, 15)
        Label34.TabIndex = 117
        Label34.Text = "Engine RPM ="
        '
        'TBRPM
        '
        TBRPM.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TBRPM.Location = New System.Drawing.Point(130, 40)
        TBRPM.Name = "TBRPM"
        TBRPM.ReadOnly = True
        TBRPM.Size = New System.Drawing.Size(60, 23)
        TBRPM.TabIndex = 116
        TBRPM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        TBRPM.WordWrap = False
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.Location = New System.Drawing.Point(127, 73)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(42, 15)
        Label23.TabIndex = 2
        Label23.Text = "PPR ="
        '
    End Sub

End Class
