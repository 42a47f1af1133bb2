Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        '
        'Win2MaxMPH
        '
        Me.Win2MaxMPH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Win2MaxMPH.WordWrap = False
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(190, 41)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(81, 13)
        Me.Label119.TabIndex = 23
        Me.Label119.Text = "Maximum Value"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(114, 41)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(78, 13)
        Me.Label120.TabIndex = 22
        Me.Label120.Text = "Minimum Value"
        '
        'Win2MaxRPM
        '
        Me.Win2MaxRPM.Location = New System.Drawing.Point(202, 57)
        Me.Win2MaxRPM.Name = "Win2MaxRPM"
        Me.Win2MaxRPM.Size = New System.Drawing.Size(60, 21)
        Me.Win2MaxRPM.TabIndex = 21
        Me.Win2MaxRPM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Win2MaxRPM.WordWrap = False
        '
        'Win2MinMPH
        '
        Me.Win2MinMPH.Location = New System.Drawing.Point(125, 86)
        Me.Win2MinMPH.Name = "Win2MinMPH"
        Me.Win2MinMPH.Size = New System.Drawing.Size(60, 21)
        Me.Win2MinMPH.TabIndex = 20
        Me.Win2MinMPH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Win2MinMPH.WordWrap = False
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(5, 115)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(109, 15)
        Me.Label121.TabIndex = 19
        Me.Label121.Text = "Throttle Position %"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(5, 62)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(116, 15)
        Me.Label122.TabIndex = 17
        Me.Label122.Text = "Engine Speed RPM"
        '
        'Win2MinRPM
        '
        Me.Win2MinRPM.Location = New System.Drawing.Point(125, 59)
        Me.Win2MinRPM.Name = "Win2MinRPM"
        Me.Win2MinRPM.Size = New System.Drawing.Size(60, 21)
        Me.Win2MinRPM.TabIndex = 16
        Me.Win2MinRPM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Win2MinRPM.WordWrap = False
        '
        'CheckBoxWin2Enable
        '
        Me.CheckBoxWin2Enable.AutoSize = True
        Me.CheckBoxWin2Enable.Location = New System.Drawing.Point(6, 19)
        Me.CheckBoxWin2Enable.Name = "CheckBoxWin2Enable"
        Me.CheckBoxWin2Enable.Size = New System.Drawing.Size(182, 19)
        Me.CheckBoxWin2Enable.TabIndex = 3
        Me.CheckBoxWin2Enable.Text = "Enable Windowed #2 Output"
        Me.CheckBoxWin2Enable.UseVisualStyleBackColor = True
        '
        'Window2LEDon
        '
        Me.Window2LEDon.Image = CType(resources.GetObject("Window2LEDon.Image"), System.Drawing.Image)
        Me.Window2LEDon.Location = New System.Drawing.Point(14, 336)
        Me.Window2LEDon.Name = "Window2LEDon"
        Me.Window2LEDon.Size = New System.Drawing.Size(31, 29)
        Me.Window2LEDon.TabIndex = 76
        Me.Window2LEDon.TabStop = False
        '
        'Window2LED
        '
        Me.Window2LED.Image = CType(resources.GetObject("Window2LED.Image"), System.Drawing.Image)
        Me.Window2LED.Location = New System.Drawing.Point(14, 336)
        Me.Window2LED.Name = "Window2LED"
        Me.Window2LED.Size = New System.Drawing.Size(31, 29)
        Me.Window2LED.TabIndex = 75
        Me.Window2LED.TabStop = False
        '
        'GroupBoxWin1
        '
        Me.GroupBoxWin1.Controls.Add(Me.Label212)
        Me.GroupBoxWin1.Controls.Add(Me.Label63)
        Me.GroupBoxWin1.Controls.Add(Me.Win1MaxBrake)
        Me.GroupBoxWin1.Controls.Add(Me.Win1MinBrake)
        Me.GroupBoxWin1.Controls.Add(Me.CheckBoxWin1Sixth)
        Me.GroupBoxWin1.Controls.Add(Me.CheckBoxWin1fifth)
        Me.GroupBoxWin1.Controls.Add(Me.CheckBoxWin1fourth)
        Me.GroupBoxWin1.Controls.Add(Me.CheckBoxWin1third)
        Me.GroupBoxWin1.Controls.Add(Me.CheckBoxWin1second)
        Me.GroupBoxWin1.Controls.Add(Me.CheckBoxWin1first)
        Me.GroupBoxWin1.Controls.Add(Me.Label116)
        Me.GroupBoxWin1.Controls.Add(Me.Label115)
        Me.GroupBoxWin1.Controls.Add(Me.Win1MaxAI2)
        Me.GroupBoxWin1.Controls.Add(Me.Win1MinAI2)
        Me.GroupBoxWin1.Controls.Add(Me.Win1MaxTPS)
        Me.GroupBoxWin1.Controls.Add(Me.Win1MinTPS)
        Me.GroupBoxWin1.Controls.Add(Me.Win1MaxMPH)
        Me.GroupBoxWin1.Controls.Add(Me.Label114)
        Me.GroupBoxWin1.Controls.Add(Me.Label113)
        Me.GroupBoxWin1.Controls.Add(Me.Win1MaxRPM)
        Me.GroupBoxWin1.Controls.Add(Me.Win1MinMPH)
        Me.GroupBoxWin1.Controls.Add(Me.Label96)
        Me.GroupBoxWin1.Controls.Add(Me.CheckBoxWin1Enable)
        Me.GroupBoxWin1.Controls.Add(Me.Label97)
        Me.GroupBoxWin1.Controls.Add(Me.Win1MinRPM)
        Me.GroupBoxWin1.Controls.Add(Me.Window1LEDon)
        Me.GroupBoxWin1.Controls.Add(Me.Window1LED)
        Me.GroupBoxWin1.Location = New System.Drawing.Point(10, 15)
        Me.GroupBoxWin1.Name = "GroupBoxWin1"
        Me.GroupBoxWin1.Size = New System.Drawing.Size(270, 397)
        Me.GroupBoxWin1.TabIndex = 6
        Me.GroupBoxWin1.TabStop = False
        Me.GroupBoxWin1.Text = "Windowed #1 Output Configuration"
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.Location = New System.Drawing.Point(50, 344)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(116, 15)
        Me.Label212.TabIndex = 80
        Me.Label212.Text = "Windowed #1 Active"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(6, 171)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(112, 15)
        Me.Label63.TabIndex = 28
        Me.Label63.Text = "Brake Switch Value"
        '
        'Win1MaxBrake
        '
        Me.Win1MaxBrake.Location = New System.Drawing.Point(202, 167)
        Me.Win1MaxBrake.Name = "Win1MaxBrake"
        Me.Win1MaxBrake.Size = New System.Drawing.Size(60, 21)
        Me.Win1MaxBrake.TabIndex = 27
        Me.Win1MaxBrake.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Win1MaxBrake.WordWrap = False
        '
        'Win1MinBrake
        '
        Me.Win1MinBrake.Location = New System.Drawing.Point(124, 167)
        Me.Win1MinBrake.Name = "Win1MinBrake"
        Me.Win1MinBrake.Size = New System.Drawing.Size(60, 21)
        Me.Win1MinBrake.TabIndex = 26
        Me.Win1MinBrake.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Win1MinBrake.WordWrap = False
        '
        'CheckBoxWin1Sixth
        '
        Me.CheckBoxWin1Sixth.AutoSize = True
        Me.CheckBoxWin1Sixth.Location = New System.Drawing.Point(137, 293)
        Me.CheckBoxWin1Sixth.Name = "CheckBoxWin1Sixth"
        Me.CheckBoxWin1Sixth.Size = New System.Drawing.Size(83, 19)
        Me.CheckBoxWin1Sixth.TabIndex = 23
        Me.CheckBoxWin1Sixth.Text = "Sixth Gear"
        Me.CheckBoxWin1Sixth.UseVisualStyleBackColor = True
        '
        'CheckBoxWin1fifth
        '
        Me.CheckBoxWin1fifth.AutoSize = True
        Me.CheckBoxWin1fifth.Location = New System.Drawing.Point(137, 268)
        Me.CheckBoxWin1fifth.Name = "CheckBoxWin1fifth"
        Me.CheckBoxWin1fifth.Size = New System.Drawing.Size(79, 19)
        Me.CheckBoxWin1fifth.TabIndex = 22
        Me.CheckBoxWin1fifth.Text = "Fifth Gear"
        Me.CheckBoxWin1fifth.UseVisualStyleBackColor = True
        '
        'CheckBoxWin1fourth
        '
        Me.CheckBoxWin1fourth.AutoSize = True
        Me.CheckBoxWin1fourth.Location = New System.Drawing.Point(10, 293)
        Me.CheckBoxWin1fourth.Name = "CheckBoxWin1fourth"
        Me.CheckBoxWin1fourth.Size = New System.Drawing.Size(91, 19)
        Me.CheckBoxWin1fourth.TabIndex = 21
        Me.CheckBoxWin1fourth.Text = "Fourth Gear"
        Me.CheckBoxWin1fourth.UseVisualStyleBackColor = True
        '
        'CheckBoxWin1third
        '
        Me.CheckBoxWin1third.AutoSize = True
        Me.CheckBoxWin1third.Location = New System.Drawing.Point(10, 268)
        Me.CheckBoxWin1third.Name = "CheckBoxWin1third"
        Me.CheckBoxWin1third.Size = New System.Drawing.Size(84, 19)
        Me.CheckBoxWin1third.TabIndex = 20
        Me.CheckBoxWin1third.Text = "Third Gear"
        Me.CheckBoxWin1third.UseVisualStyleBackColor = True
        '
        'CheckBoxWin1second
        '
        Me.CheckBoxWin1second.AutoSize = True
        Me.CheckBoxWin1second.Location = New System.Drawing.Point(10, 243)
        Me.CheckBoxWin1second.Name = "CheckBoxWin1second"
        Me.CheckBoxWin1second.Size = New System.Drawing.Size(98, 19)
        Me.CheckBoxWin1second.TabIndex = 19
        Me.CheckBoxWin1second.Text = "Second Gear"
        Me.CheckBoxWin1second.UseVisualStyleBackColor = True
        '
        'CheckBoxWin1first
        '
        Me.CheckBoxWin1first.AutoSize = True
        Me.CheckBoxWin1first.Location = New System.Drawing.Point(10, 218)
        Me.CheckBoxWin1first.Name = "CheckBoxWin1first"
        Me.CheckBoxWin1first.Size = New System.Drawing.Size(79, 19)
        Me.CheckBoxWin1first.TabIndex = 18
        Me.CheckBoxWin1first.Text = "First Gear"
        Me.CheckBoxWin1first.UseVisualStyleBackColor = True
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(5, 143)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(88, 15)
        Me.Label116.TabIndex = 15
        Me.Label116.Text = "AI2 RAW Value"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(5, 89)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(117, 15)
        Me.Label115.TabIndex = 14
        Me.Label115.Text = "Vehicle Speed MPH"
        '
        'Win1MaxAI2
        '
        Me.Win1MaxAI2.Location = New System.Drawing.Point(202, 140)
        Me.Win1MaxAI2.Name = "Win1MaxAI2"
        Me.Win1MaxAI2.Size = New System.Drawing.Size(60, 21)
        Me.Win1MaxAI2.TabIndex = 13
        Me.Win1MaxAI2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Win1MaxAI2.WordWrap = False
        '
        'Win1MinAI2
        '
        Me.Win1MinAI2.Location = New System.Drawing.Point(124, 140)
        Me.Win1MinAI2.Name = "Win1MinAI2"
        Me.Win1MinAI2.Size = New System.Drawing.Size(60, 21)
        Me.Win1MinAI2.TabIndex = 12
        Me.Win1MinAI2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Win1MinAI2.WordWrap = False
        '
        'Win1MaxTPS
        '
        Me.Win1MaxTPS.Location = New System.Drawing.Point(202, 113)
        Me.Win1MaxTPS.Name = "Win1MaxTPS"
        Me.Win1MaxTPS.Size = New System.Drawing.Size(60, 21)
        Me.Win1MaxTPS.TabIndex = 11
        Me.Win1MaxTPS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Win1MaxTPS.WordWrap = False
        '
        'Win1MinTPS
        '
        Me.Win1MinTPS.Location = New System.Drawing.Point(124, 113)
        Me.Win1MinTPS.Name = "Win1MinTPS"
        Me.Win1MinTPS.Size = New System.Drawing.Size(60, 21)
        Me.Win1MinTPS.TabIndex = 10
        Me.Win1MinTPS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Win1MinTPS.WordWrap = False
        '
        'Win1MaxMPH
        '
        Me.Win1MaxMPH.Location = New System.Drawing.Point(202, 86)
        Me.Win1MaxMPH.Name = "Win1MaxMPH"
        Me.Win1MaxMPH.Size = New System.Drawing.Size(60, 21)
        Me.Win1MaxMPH.TabIndex = 9
        Me.Win1MaxMPH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Win1MaxMPH.WordWrap = False
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(190, 41)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(81, 13)
        Me.Label114.TabIndex = 8
        Me.Label114.Text = "Maximum Value"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(114, 41)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(78, 13)
        Me.Label113.TabIndex = 7
        Me.Label113.Text = "Minimum Value"
        '
        'Win1MaxRPM
        '
        Me.Win1MaxRPM.Location = New System.Drawing.Point(202, 57)
        Me.Win1MaxRPM.Name = "Win1MaxRPM"
        Me.Win1MaxRPM.Size = New System.Drawing.Size(60, 21)
        Me.Win1MaxRPM.TabIndex = 6
        Me.Win1MaxRPM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Win1MaxRPM.WordWrap = False
        '
        'Win1MinMPH
        '
        Me.Win1MinMPH.Location = New System.Drawing.Point(124, 86)
        Me.Win1MinMPH.Name = "Win1MinMPH"
        Me.Win1MinMPH.Size = New System.Drawing.Size(60, 21)
        Me.Win1MinMPH.TabIndex = 5
        Me.Win1MinMPH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Win1MinMPH.WordWrap = False
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(5, 115)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(109, 15)
        Me.Label96.TabIndex = 4
        Me.Label96.Text = "Throttle Position %"
        '
        'CheckBoxWin1Enable
        '
        Me.CheckBoxWin1Enable.AutoSize = True
        Me.CheckBoxWin1Enable.Location = New System.Drawing.Point(10, 19)
        Me.CheckBoxWin1Enable.Name = "CheckBoxWin1Enable"
        Me.CheckBoxWin1Enable.Size = New System.Drawing.Size(182, 19)
        Me.CheckBoxWin1Enable.TabIndex = 3
        Me.CheckBoxWin1Enable.Text = "Enable Windowed #1 Output"
        Me.CheckBoxWin1Enable.UseVisualStyleBackColor = True
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(5, 62)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(116, 15)
        Me.Label97.TabIndex = 2
        Me.Label97.Text = "Engine Speed RPM"
        '
        'Win1MinRPM
        '
        Me.Win1MinRPM.Location = New System.Drawing.Point(124, 59)
        Me.Win1MinRPM.Name = "Win1MinRPM"
        Me.Win1MinRPM.Size = New System.Drawing.Size(60, 21)
        Me.Win1MinRPM.TabIndex = 1
        Me.Win1MinRPM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Win1MinRPM.WordWrap = False
        '
        'Window1LEDon
        '
        Me.Window1LEDon.Image = CType(resources.GetObject("Window1LEDon.Image"), System.Drawing.Image)
        Me.Window1LEDon.Location = New System.Drawing.Point(14, 336)
        Me.Window1LEDon.Name = "Window1LEDon"
        Me.Window1LEDon.Size = New System.Drawing.Size(31, 29)
        Me.Window1LEDon.TabIndex = 79
        Me.Window1LEDon.TabStop = False
        '
        'Window1LED
        '
        Me.Window1LED.Image = CType(resources.GetObject("Window1LED.Image"), System.Drawing.Image)
        Me.Window1LED.Location = New System.Drawing.Point(14, 336)
        Me.Window1LED.Name = "Window1LED"
        Me.Window1LED.Size = New System.Drawing.Size(31, 29)
        Me.Window1LED.TabIndex = 78
        Me.Window1LED.TabStop = False
        '
        'TabPageInput
        '
        Me.TabPageInput.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPageInput.Controls.Add(Me.GroupBoxDIxConfig2)
        Me.TabPageInput.Controls.Add(Me.GroupBoxDIxConfig3)
        Me.TabPageInput.Controls.Add(Me.GroupBoxDIxConfig1)
        Me.TabPageInput.Controls.Add(Me.GroupBoxDIx)
        Me.TabPageInput.Controls.Add(Me.GroupBoxAIx)
        Me.TabPageInput.Controls.Add(Me.GBFreqInput)
        Me.TabPageInput.Location = New System.Drawing.Point(4, 34)
        Me.TabPageInput.Name = "TabPageInput"
        Me.TabPageInput.Size = New System.Drawing.Size(1236, 623)
        Me.TabPageInput.TabIndex = 10
        Me.TabPageInput.Text = "Inputs"
        '
        'GroupBoxDIxConfig2
        '
        Me.GroupBoxDIxConfig2.Controls.Add(Me.GroupBox80)
        Me.GroupBoxDIxConfig2.Controls.Add(Me.GroupBox81)
        Me.GroupBoxDIxConfig2.Controls.Add(Me.GroupBox82)
        Me.GroupBoxDIxConfig2.Controls.Add(Me.GroupBox83)
        Me.GroupBoxDIxConfig2.Controls.Add(Me.GroupBox84)
        Me.GroupBoxDIxConfig2.Controls.Add(Me.GroupBox78)
        Me.GroupBoxDIxConfig2.Controls.Add(Me.GroupBox85)
        Me.GroupBoxDIxConfig2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxDIxConfig2.Location = New System.Drawing.Point(700, 10)
        Me.GroupBoxDIxConfig2.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxDIxConfig2.Name = "GroupBoxDIxConfig2"
        Me.GroupBoxDIxConfig2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxDIxConfig2.Size = New System.Drawing.Size(220, 585)
        Me.GroupBoxDIxConfig2.TabIndex = 91
        Me.GroupBoxDIxConfig2.TabStop = False
        Me.GroupBoxDIxConfig2.Text = "DIgital Input Config"
        '
        'GroupBox80
        '
        Me.GroupBox80.Controls.Add(Me.RBfnLowHigh)
        Me.GroupBox80.Controls.Add(Me.CBfnLowSw)
        Me.GroupBox80.Controls.Add(Me.RBfnLowLow)
        Me.GroupBox80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox80.Location = New System.Drawing.Point(10, 500)
        Me.GroupBox80.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox80.Name = "GroupBox80"
        Me.GroupBox80.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox80.Size = New System.Drawing.Size(200, 75)
        Me.GroupBox80.TabIndex = 20
        Me.GroupBox80.TabStop = False
        Me.GroupBox80.Text = "LOW Switch"
        '
        'RBfnLowHigh
        '
        Me.RBfnLowHigh.AutoSize = True
        Me.RBfnLowHigh.Location = New System.Drawing.Point(110, 50)
        Me.RBfnLowHigh.Name = "RBfnLowHigh"
        Me.RBfnLowHigh.Size = New System.Drawing.Size(83, 19)
        Me.RBfnLowHigh.TabIndex = 91
        Me.RBfnLowHigh.Text = "Active high"
        Me.RBfnLowHigh.UseVisualStyleBackColor = True
        '
        'CBfnLowSw
        '
        Me.CBfnLowSw.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBfnLowSw.FormattingEnabled = True
        Me.CBfnLowSw.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CBfnLowSw.Location = New System.Drawing.Point(10, 20)
        Me.CBfnLowSw.Margin = New System.Windows.Forms.Padding(2)
        Me.CBfnLowSw.Name = "CBfnLowSw"
        Me.CBfnLowSw.Size = New System.Drawing.Size(180, 23)
        Me.CBfnLowSw.TabIndex = 6
        '
        'RBfnLowLow
        '
        Me.RBfnLowLow.AutoSize = True
        Me.RBfnLowLow.Checked = True
        Me.RBfnLowLow.Location = New System.Drawing.Point(5, 50)
        Me.RBfnLowLow.Name = "RBfnLowLow"
        Me.RBfnLowLow.Size = New System.Drawing.Size(78, 19)
        Me.RBfnLowLow.TabIndex = 90
        Me.RBfnLowLow.TabStop = True
        Me.RBfnLowLow.Text = "Active low"
        Me.RBfnLowLow.UseVisualStyleBackColor = True
        '
        'GroupBox81
        '
        Me.GroupBox81.Controls.Add(Me.RBfn2ndHigh)
        Me.GroupBox81.Controls.Add(Me.CBfn2ndSw)
        Me.GroupBox81.Controls.Add(Me.RBfn2ndLow)
        Me.GroupBox81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox81.Location = New System.Drawing.Point(10, 420)
        Me.GroupBox81.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox81.Name = "GroupBox81"
        Me.GroupBox81.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox81.Size = New System.Drawing.Size(200, 75)
        Me.GroupBox81.TabIndex = 19
        Me.GroupBox81.TabStop = False
        Me.GroupBox81.Text = "2ND Switch"
        '
        'RBfn2ndHigh
        '
        Me.RBfn2ndHigh.AutoSize = True
        Me.RBfn2ndHigh.Location = New System.Drawing.Point(110, 50)
        Me.RBfn2ndHigh.Name = "RBfn2ndHigh"
        Me.RBfn2ndHigh.Size = New System.Drawing.Size(83, 19)
        Me.RBfn2ndHigh.TabIndex = 91
        Me.RBfn2ndHigh.Text = "Active high"
        Me.RBfn2ndHigh.UseVisualStyleBackColor = True
        '
        'CBfn2ndSw
        '
        Me.CBfn2ndSw.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBfn2ndSw.FormattingEnabled = True
        Me.CBfn2ndSw.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CBfn2ndSw.Location = New System.Drawing.Point(10, 20)
        Me.CBfn2ndSw.Margin = New System.Windows.Forms.Padding(2)
        Me.CBfn2ndSw.Name = "CBfn2ndSw"
        Me.CBfn2ndSw.Size = New System.Drawing.Size(180, 23)
        Me.CBfn2ndSw.TabIndex = 6
        '
        'RBfn2ndLow
        '
        Me.RBfn2ndLow.AutoSize = True
        Me.RBfn2ndLow.Checked = True
        Me.RBfn2ndLow.Location = New System.Drawing.Point(5, 50)
        Me.RBfn2ndLow.Name = "RBfn2ndLow"
        Me.RBfn2ndLow.Size = New System.Drawing.Size(78, 19)
        Me.RBfn2ndLow.TabIndex = 90
        Me.RBfn2ndLow.TabStop = True
        Me.RBfn2ndLow.Text = "Active low"
        Me.RBfn2ndLow.UseVisualStyleBackColor = True
        '
        'GroupBox82
        '
        Me.GroupBox82.Controls.Add(Me.RBfn3rdHigh)
        Me.GroupBox82.Controls.Add(Me.CBfn3rdSw)
        Me.GroupBox82.Controls.Add(Me.RBfn3rdLow)
        Me.GroupBox82.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox82.Location = New System.Drawing.Point(10, 340)
        Me.GroupBox82.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox82.Name = "GroupBox82"
        Me.GroupBox82.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox82.Size = New System.Drawing.Size(200, 75)
        Me.GroupBox82.TabIndex = 18
        Me.GroupBox82.TabStop = False
        Me.GroupBox82.Text = "3RD Switch"
        '
        'RBfn3rdHigh
        '
        Me.RBfn3rdHigh.AutoSize = True
        Me.RBfn3rdHigh.Location = New System.Drawing.Point(110, 50)
        Me.RBfn3rdHigh.Name = "RBfn3rdHigh"
        Me.RBfn3rdHigh.Size = New System.Drawing.Size(83, 19)
        Me.RBfn3rdHigh.TabIndex = 91
        Me.RBfn3rdHigh.Text = "Active high"
        Me.RBfn3rdHigh.UseVisualStyleBackColor = True
        '
        'CBfn3rdSw
        '
        Me.CBfn3rdSw.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBfn3rdSw.FormattingEnabled = True
        Me.CBfn3rdSw.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CBfn3rdSw.Location = New System.Drawing.Point(10, 20)
        Me.CBfn3rdSw.Margin = New System.Windows.Forms.Padding(2)
        Me.CBfn3rdSw.Name = "CBfn3rdSw"
        Me.CBfn3rdSw.Size = New System.Drawing.Size(180, 23)
        Me.CBfn3rdSw.TabIndex = 6
        '
        'RBfn3rdLow
        '
        Me.RBfn3rdLow.AutoSize = True
        Me.RBfn3rdLow.Checked = True
        Me.RBfn3rdLow.Location = New System.Drawing.Point(5, 50)
        Me.RBfn3rdLow.Name = "RBfn3rdLow"
        Me.RBfn3rdLow.Size = New System.Drawing.Size(78, 19)
        Me.RBfn3rdLow.TabIndex = 90
        Me.RBfn3rdLow.TabStop = True
        Me.RBfn3rdLow.Text = "Active low"
        Me.RBfn3rdLow.UseVisualStyleBackColor = True
        '
        'GroupBox83
        '
        Me.GroupBox83.Controls.Add(Me.RBfnDriveHigh)
        Me.GroupBox83.Controls.Add(Me.CBfnDriveSw)
        Me.GroupBox83.Controls.Add(Me.RBfnDriveLow)
        Me.GroupBox83.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox83.Location = New System.Drawing.Point(10, 260)
        Me.GroupBox83.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox83.Name = "GroupBox83"
        Me.GroupBox83.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox83.Size = New System.Drawing.Size(200, 75)
        Me.GroupBox83.TabIndex = 17
        Me.GroupBox83.TabStop = False
        Me.GroupBox83.Text = "Drive Switch"
        '
        'RBfnDriveHigh
        '
        Me.RBfnDriveHigh.AutoSize = True
        Me.RBfnDriveHigh.Location = New System.Drawing.Point(110, 50)
        Me.RBfnDriveHigh.Name = "RBfnDriveHigh"
        Me.RBfnDriveHigh.Size = New System.Drawing.Size(83, 19)
        Me.RBfnDriveHigh.TabIndex = 91
        Me.RBfnDriveHigh.Text = "Active high"
        Me.RBfnDriveHigh.UseVisualStyleBackColor = True
        '
        'CBfnDriveSw
        '
        Me.CBfnDriveSw.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBfnDriveSw.FormattingEnabled = True
        Me.CBfnDriveSw.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CBfnDriveSw.Location = New System.Drawing.Point(10, 20)
        Me.CBfnDriveSw.Margin = New System.Windows.Forms.Padding(2)
        Me.CBfnDriveSw.Name = "CBfnDriveSw"
        Me.CBfnDriveSw.Size = New System.Drawing.Size(180, 23)
        Me.CBfnDriveSw.TabIndex = 6
        '
        'RBfnDriveLow
        '
        Me.RBfnDriveLow.AutoSize = True
        Me.RBfnDriveLow.Checked = True
        Me.RBfnDriveLow.Location = New System.Drawing.Point(5, 50)
        Me.RBfnDriveLow.Name = "RBfnDriveLow"
        Me.RBfnDriveLow.Size = New System.Drawing.Size(78, 19)
        Me.RBfnDriveLow.TabIndex = 90
        Me.RBfnDriveLow.TabStop = True
        Me.RBfnDriveLow.Text = "Active low"
        Me.RBfnDriveLow.UseVisualStyleBackColor = True
        '
        'GroupBox84
        '
        Me.GroupBox84.Controls.Add(Me.RBfnNeutralHigh)
        Me.GroupBox84.Controls.Add(Me.CBfnNeutralSw)
        Me.GroupBox84.Controls.Add(Me.RBfnNeutralLow)
        Me.GroupBox84.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox84.Location = New System.Drawing.Point(10, 180)
        Me.GroupBox84.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox84.Name = "GroupBox84"
        Me.GroupBox84.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox84.Size = New System.Drawing.Size(200, 75)
        Me.GroupBox84.TabIndex = 16
        Me.GroupBox84.TabStop = False
        Me.GroupBox84.Text = "Neutral Switch"
        '
        'RBfnNeutralHigh
        '
        Me.RBfnNeutralHigh.AutoSize = True
        Me.RBfnNeutralHigh.Location = New System.Drawing.Point(110, 50)
        Me.RBfnNeutralHigh.Name = "RBfnNeutralHigh"
        Me.RBfnNeutralHigh.Size = New System.Drawing.Size(83, 19)
        Me.RBfnNeutralHigh.TabIndex = 91
        Me.RBfnNeutralHigh.Text = "Active high"
        Me.RBfnNeutralHigh.UseVisualStyleBackColor = True
        '
        'CBfnNeutralSw
        '
        Me.CBfnNeutralSw.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBfnNeutralSw.FormattingEnabled = True
        Me.CBfnNeutralSw.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CBfnNeutralSw.Location = New System.Drawing.Point(10, 20)
        Me.CBfnNeutralSw.Margin = New System.Windows.Forms.Padding(2)
        Me.CBfnNeutralSw.Name = "CBfnNeutralSw"
        Me.CBfnNeutralSw.Size = New System.Drawing.Size(180, 23)
        Me.CBfnNeutralSw.TabIndex = 6
        '
        'RBfnNeutralLow
        '
        Me.RBfnNeutralLow.AutoSize = True
        Me.RBfnNeutralLow.Checked = True
        Me.RBfnNeutralLow.Location = New System.Drawing.Point(5, 50)
        Me.RBfnNeutralLow.Name = "RBfnNeutralLow"
        Me.RBfnNeutralLow.Size = New System.Drawing.Size(78, 19)
        Me.RBfnNeutralLow.TabIndex = 90
        Me.RBfnNeutralLow.TabStop = True
        Me.RBfnNeutralLow.Text = "Active low"
        Me.RBfnNeutralLow.UseVisualStyleBackColor = True
        '
        'GroupBox78
        '
        Me.GroupBox78.Controls.Add(Me.RBfnReverseHigh)
        Me.GroupBox78.Controls.Add(Me.CBfnReverseSw)
        Me.GroupBox78.Controls.Add(Me.RBfnReverseLow)
        Me.GroupBox78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox78.Location = New System.Drawing.Point(10, 100)
        Me.GroupBox78.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox78.Name = "GroupBox78"
        Me.GroupBox78.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox78.Size = New System.Drawing.Size(200, 75)
        Me.GroupBox78.TabIndex = 15
        Me.GroupBox78.TabStop = False
        Me.GroupBox78.Text = "Reverse Switch"
        '
        'RBfnReverseHigh
        '
        Me.RBfnReverseHigh.AutoSize = True
        Me.RBfnReverseHigh.Location = New System.Drawing.Point(110, 50)
        Me.RBfnReverseHigh.Name = "RBfnReverseHigh"
        Me.RBfnReverseHigh.Size = New System.Drawing.Size(83, 19)
        Me.RBfnReverseHigh.TabIndex = 91
        Me.RBfnReverseHigh.Text = "Active high"
        Me.RBfnReverseHigh.UseVisualStyleBackColor = True
        '
        'CBfnReverseSw
        '
        Me.CBfnReverseSw.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBfnReverseSw.FormattingEnabled = True
        Me.CBfnReverseSw.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CBfnReverseSw.Location = New System.Drawing.Point(10, 20)
        Me.CBfnReverseSw.Margin = New System.Windows.Forms.Padding(2)
        Me.CBfnReverseSw.Name = "CBfnReverseSw"
        Me.CBfnReverseSw.Size = New System.Drawing.Size(180, 23)
        Me.CBfnReverseSw.TabIndex = 6
        '
        'RBfnReverseLow
        '
        Me.RBfnReverseLow.AutoSize = True
        Me.RBfnReverseLow.Checked = True
        Me.RBfnReverseLow.Location = New System.Drawing.Point(5, 50)
        Me.RBfnReverseLow.Name = "RBfnReverseLow"
        Me.RBfnReverseLow.Size = New System.Drawing.Size(78, 19)
        Me.RBfnReverseLow.TabIndex = 90
        Me.RBfnReverseLow.TabStop = True
        Me.RBfnReverseLow.Text = "Active low"
        Me.RBfnReverseLow.UseVisualStyleBackColor = True
        '
        'GroupBox85
        '
        Me.GroupBox85.Controls.Add(Me.RBfnParkHigh)
        Me.GroupBox85.Controls.Add(Me.CBfnParkSw)
        Me.GroupBox85.Controls.Add(Me.RBfnParkLow)
        Me.GroupBox85.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox85.Location = New System.Drawing.Point(10, 20)
        Me.GroupBox85.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox85.Name = "GroupBox85"
        Me.GroupBox85.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox85.Size = New System.Drawing.Size(200, 75)
        Me.GroupBox85.TabIndex = 15
        Me.GroupBox85.TabStop = False
        Me.GroupBox85.Text = "Park Switch"
        '
        'RBfnParkHigh
        '
        Me.RBfnParkHigh.AutoSize = True
        Me.RBfnParkHigh.Location = New System.Drawing.Point(110, 50)
        Me.RBfnParkHigh.Name = "RBfnParkHigh"
        Me.RBfnParkHigh.Size = New System.Drawing.Size(83, 19)
        Me.RBfnParkHigh.TabIndex = 91
        Me.RBfnParkHigh.Text = "Active high"
        Me.RBfnParkHigh.UseVisualStyleBackColor = True
        '
        'CBfnParkSw
        '
        Me.CBfnParkSw.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBfnParkSw.FormattingEnabled = True
        Me.CBfnParkSw.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CBfnParkSw.Location = New System.Drawing.Point(10, 20)
        Me.CBfnParkSw.Margin = New System.Windows.Forms.Padding(2)
        Me.CBfnParkSw.Name = "CBfnParkSw"
        Me.CBfnParkSw.Size = New System.Drawing.Size(180, 23)
        Me.CBfnParkSw.TabIndex = 6
        '
        'RBfnParkLow
        '
        Me.RBfnParkLow.AutoSize = True
        Me.RBfnParkLow.Checked = True
        Me.RBfnParkLow.Location = New System.Drawing.Point(5, 50)
        Me.RBfnParkLow.Name = "RBfnParkLow"
        Me.RBfnParkLow.Size = New System.Drawing.Size(78, 19)
        Me.RBfnParkLow.TabIndex = 90
        Me.RBfnParkLow.TabStop = True
        Me.RBfnParkLow.Text = "Active low"
        Me.RBfnParkLow.UseVisualStyleBackColor = True
        '
        'GroupBoxDIxConfig3
        '
        Me.GroupBoxDIxConfig3.Controls.Add(Me.GroupBox86)
        Me.GroupBoxDIxConfig3.Controls.Add(Me.GroupBox29)
        Me.GroupBoxDIxConfig3.Controls.Add(Me.GroupBox89)
        Me.GroupBoxDIxConfig3.Controls.Add(Me.GroupBox30)
        Me.GroupBoxDIxConfig3.Controls.Add(Me.GroupBox88)
        Me.GroupBoxDIxConfig3.Controls.Add(Me.GroupBox73)
        Me.GroupBoxDIxConfig3.Controls.Add(Me.GroupBoxAI4)
        Me.GroupBoxDIxConfig3.Controls.Add(Me.GroupBox87)
        Me.GroupBoxDIxConfig3.Controls.Add(Me.GroupBox74)
        Me.GroupBoxDIxConfig3.Controls.Add(Me.GroupBoxAI3)
        Me.GroupBoxDIxConfig3.Controls.Add(Me.GroupBox79)
        Me.GroupBoxDIxConfig3.Controls.Add(Me.GroupBoxAI1)
        Me.GroupBoxDIxConfig3.Controls.Add(Me.GroupBoxAI2)
        Me.GroupBoxDIxConfig3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxDIxConfig3.Location = New System.Drawing.Point(927, 10)
        Me.GroupBoxDIxConfig3.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxDIxConfig3.Name = "GroupBoxDIxConfig3"
        Me.GroupBoxDIxConfig3.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxDIxConfig3.Size = New System.Drawing.Size(220, 585)
        Me.GroupBoxDIxConfig3.TabIndex = 90
        Me.GroupBoxDIxConfig3.TabStop = False
        Me.GroupBoxDIxConfig3.Text = "DIgital Input Config"
        '
        'GroupBox86
        '
        Me.GroupBox86.Controls.Add(Me.RadioButton9)
        Me.GroupBox86.Controls.Add(Me.ComboBox1)
        Me.GroupBox86.Controls.Add(Me.RadioButton10)
        Me.GroupBox86.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox86.Location = New System.Drawing.Point(10, 100)
        Me.GroupBox86.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox86.Name = "GroupBox86"
        Me.GroupBox86.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox86.Size = New System.Drawing.Size(200, 75)
        Me.GroupBox86.TabIndex = 21
        Me.GroupBox86.TabStop = False
        Me.GroupBox86.Text = "MISC Switch"
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Location = New System.Drawing.Point(110, 50)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(83, 19)
        Me.RadioButton9.TabIndex = 91
        Me.RadioButton9.Text = "Active high"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ComboBox1.Location = New System.Drawing.Point(10, 20)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(180, 23)
        Me.ComboBox1.TabIndex = 6
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Checked = True
        Me.RadioButton10.Location = New System.Drawing.Point(5, 50)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(78, 19)
        Me.RadioButton10.TabIndex = 90
        Me.RadioButton10.TabStop = True
        Me.RadioButton10.Text = "Active low"
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.RBfnWinterHigh)
        Me.GroupBox29.Controls.Add(Me.CBfnWinterSw)
        Me.GroupBox29.Controls.Add(Me.RBfnWinterLow)
        Me.GroupBox29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox29.Location = New System.Drawing.Point(10, 20)
        Me.GroupBox29.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox29.Size = New System.Drawing.Size(200, 75)
        Me.GroupBox29.TabIndex = 20
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "Winter / Summer Switch"
        '
        'RBfnWinterHigh
        '
        Me.RBfnWinterHigh.AutoSize = True
        Me.RBfnWinterHigh.Location = New System.Drawing.Point(110, 50)
        Me.RBfnWinterHigh.Name = "RBfnWinterHigh"
        Me.RBfnWinterHigh.Size = New System.Drawing.Size(83, 19)
        Me.RBfnWinterHigh.TabIndex = 91
        Me.RBfnWinterHigh.Text = "Active high"
        Me.RBfnWinterHigh.UseVisualStyleBackColor = True
        '
        'CBfnWinterSw
        '
        Me.CBfnWinterSw.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBfnWinterSw.FormattingEnabled = True
        Me.CBfnWinterSw.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CBfnWinterSw.Location = New System.Drawing.Point(10, 20)
        Me.CBfnWinterSw.Margin = New System.Windows.Forms.Padding(2)
        Me.CBfnWinterSw.Name = "CBfnWinterSw"
        Me.CBfnWinterSw.Size = New System.Drawing.Size(180, 23)
        Me.CBfnWinterSw.TabIndex = 6
        '
        'RBfnWinterLow
        '
        Me.RBfnWinterLow.AutoSize = True
        Me.RBfnWinterLow.Checked = True
        Me.RBfnWinterLow.Location = New System.Drawing.Point(5, 50)
        Me.RBfnWinterLow.Name = "RBfnWinterLow"
        Me.RBfnWinterLow.Size = New System.Drawing.Size(78, 19)
        Me.RBfnWinterLow.TabIndex = 90
        Me.RBfnWinterLow.TabStop = True
        Me.RBfnWinterLow.Text = "Active low"
        Me.RBfnWinterLow.UseVisualStyleBackColor = True
        '
        'GroupBox89
        '
        Me.GroupBox89.Controls.Add(Me.RadioButton21)
        Me.GroupBox89.Controls.Add(Me.ComboBox28)
        Me.GroupBox89.Controls.Add(Me.RadioButton22)
        Me.GroupBox89.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox89.Location = New System.Drawing.Point(10, 340)
        Me.GroupBox89.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox89.Name = "GroupBox89"
        Me.GroupBox89.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox89.Size = New System.Drawing.Size(200, 75)
        Me.GroupBox89.TabIndex = 19
        Me.GroupBox89.TabStop = False
        Me.GroupBox89.Text = "Generic #3 Switch"
        '
        'RadioButton21
        '
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.Location = New System.Drawing.Point(110, 50)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(83, 19)
        Me.RadioButton21.TabIndex = 91
        Me.RadioButton21.Text = "Active high"
        Me.RadioButton21.UseVisualStyleBackColor = True
        '
        'ComboBox28
        '
        Me.ComboBox28.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox28.FormattingEnabled = True
        Me.ComboBox28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ComboBox28.Location = New System.Drawing.Point(10, 20)
        Me.ComboBox28.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox28.Name = "ComboBox28"
        Me.ComboBox28.Size = New System.Drawing.Size(180, 23)
        Me.ComboBox28.TabIndex = 6
        '
        'RadioButton22
        '
        Me.RadioButton22.AutoSize = True
        Me.RadioButton22.Checked = True
        Me.RadioButton22.Location = New System.Drawing.Point(5, 50)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(78, 19)
        Me.RadioButton22.TabIndex = 90
        Me.RadioButton22.TabStop = True
        Me.RadioButton22.Text = "Active low"
        Me.RadioButton22.UseVisualStyleBackColor = True
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.RadioButton11)
        Me.GroupBox30.Controls.Add(Me.ComboBox11)
        Me.GroupBox30.Controls.Add(Me.RadioButton12)
        Me.GroupBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox30.Location = New System.Drawing.Point(10, 340)
        Me.GroupBox30.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox30.Size = New System.Drawing.Size(200, 75)
        Me.GroupBox30.TabIndex = 19
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "Generic #3 Switch"
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Location = New System.Drawing.Point(110, 50)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(83, 19)
        Me.RadioButton11.TabIndex = 91
        Me.RadioButton11.Text = "Active high"
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'ComboBox11
        '
        Me.ComboBox11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ComboBox11.Location = New System.Drawing.Point(10, 20)
        Me.ComboBox11.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(180, 23)
        Me.ComboBox11.TabIndex = 6
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Checked = True
        Me.RadioButton12.Location = New System.Drawing.Point(5, 50)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(78, 19)
        Me.RadioButton12.TabIndex = 90
        Me.RadioButton12.TabStop = True
        Me.RadioButton12.Text = "Active low"
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'GroupBox88
        '
        Me.GroupBox88.Controls.Add(Me.RadioButton19)
        Me.GroupBox88.Controls.Add(Me.ComboBox27)
        Me.GroupBox88.Controls.Add(Me.RadioButton20)
        Me.GroupBox88.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox88.Location = New System.Drawing.Point(10, 260)
        Me.GroupBox88.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox88.Name = "GroupBox88"
        Me.GroupBox88.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox88.Size = New System.Drawing.Size(200, 75)
        Me.GroupBox88.TabIndex = 18
        Me.GroupBox88.TabStop = False
        Me.GroupBox88.Text = "Generic #2 Switch"
        '
        'RadioButton19
        '
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.Location = New System.Drawing.Point(110, 50)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(83, 19)
        Me.RadioButton19.TabIndex = 91
        Me.RadioButton19.Text = "Active high"
        Me.RadioButton19.UseVisualStyleBackColor = True
        '
        'ComboBox27
        '
        Me.ComboBox27.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox27.FormattingEnabled = True
        Me.ComboBox27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ComboBox27.Location = New System.Drawing.Point(10, 20)
        Me.ComboBox27.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox27.Name = "ComboBox27"
        Me.ComboBox27.Size = New System.Drawing.Size(180, 23)
        Me.ComboBox27.TabIndex = 6
        '
        'RadioButton20
        '
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.Checked = True
        Me.RadioButton20.Location = New System.Drawing.Point(5, 50)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(78, 19)
        Me.RadioButton20.TabIndex = 90
        Me.RadioButton20.TabStop = True
        Me.RadioButton20.Text = "Active low"
        Me.RadioButton20.UseVisualStyleBackColor = True
        '
        'GroupBox73
        '
        Me.GroupBox73.Controls.Add(Me.RadioButton13)
        Me.GroupBox73.Controls.Add(Me.ComboBox12)
        Me.GroupBox73.Controls.Add(Me.RadioButton14)
        Me.GroupBox73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox73.Location = New System.Drawing.Point(10, 260)
        Me.GroupBox73.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox73.Name = "GroupBox73"
        Me.GroupBox73.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox73.Size = New System.Drawing.Size(200, 75)
        Me.GroupBox73.TabIndex = 18
        Me.GroupBox73.TabStop = False
        Me.GroupBox73.Text = "Generic #2 Switch"
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Location = New System.Drawing.Point(110, 50)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(83, 19)
        Me.RadioButton13.TabIndex = 91
        Me.RadioButton13.Text = "Active high"
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'ComboBox12
        '
        Me.ComboBox12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ComboBox12.Location = New System.Drawing.Point(10, 20)
        Me.ComboBox12.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(180, 23)
        Me.ComboBox12.TabIndex = 6
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Checked = True
        Me.RadioButton14.Location = New System.Drawing.Point(5, 50)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(78, 19)
        Me.RadioButton14.TabIndex = 90
        Me.RadioButton14.TabStop = True
        Me.RadioButton14.Text = "Active low"
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'GroupBoxAI4
        '
        Me.GroupBoxAI4.Controls.Add(Me.ComboBoxAI4)
        Me.GroupBoxAI4.Location = New System.Drawing.Point(53, 554)
        Me.GroupBoxAI4.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxAI4.Name = "GroupBoxAI4"
        Me.GroupBoxAI4.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxAI4.Size = New System.Drawing.Size(134, 42)
        Me.GroupBoxAI4.TabIndex = 13
        Me.GroupBoxAI4.TabStop = False
        Me.GroupBoxAI4.Text = "Analog Input 4"
        '
        'ComboBoxAI4
        '
        Me.ComboBoxAI4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxAI4.FormattingEnabled = True
        Me.ComboBoxAI4.Location = New System.Drawing.Point(3, 17)
        Me.ComboBoxAI4.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxAI4.Name = "ComboBoxAI4"
        Me.ComboBoxAI4.Size = New System.Drawing.Size(128, 23)
        Me.ComboBoxAI4.TabIndex = 6
        '
        'GroupBox87
        '
        Me.GroupBox87.Controls.Add(Me.RadioButton17)
        Me.GroupBox87.Controls.Add(Me.ComboBox15)
        Me.GroupBox87.Controls.Add(Me.RadioButton18)
        Me.GroupBox87.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox87.Location = New System.Drawing.Point(10, 180)
        Me.GroupBox87.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox87.Name = "GroupBox87"
        Me.GroupBox87.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox87.Size = New System.Drawing.Size(200, 75)
        Me.GroupBox87.TabIndex = 17
        Me.GroupBox87.TabStop = False
        Me.GroupBox87.Text = "Generic #1 Switch"
        '
        'RadioButton17
        '
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.Location = New System.Drawing.Point(110, 50)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(83, 19)
        Me.RadioButton17.TabIndex = 91
        Me.RadioButton17.Text = "Active high"
        Me.RadioButton17.UseVisualStyleBackColor = True
        '
        'ComboBox15
        '
        Me.ComboBox15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ComboBox15.Location = New System.Drawing.Point(10, 20)
        Me.ComboBox15.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(180, 23)
        Me.ComboBox15.TabIndex = 6
        '
        'RadioButton18
        '
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.Checked = True
        Me.RadioButton18.Location = New System.Drawing.Point(5, 50)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(78, 19)
        Me.RadioButton18.TabIndex = 90
        Me.RadioButton18.TabStop = True
        Me.RadioButton18.Text = "Active low"
        Me.RadioButton18.UseVisualStyleBackColor = True
        '
        'GroupBox74
        '
        Me.GroupBox74.Controls.Add(Me.RadioButton15)
        Me.GroupBox74.Controls.Add(Me.ComboBox13)
        Me.GroupBox74.Controls.Add(Me.RadioButton16)
        Me.GroupBox74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox74.Location = New System.Drawing.Point(10, 180)
        Me.GroupBox74.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox74.Name = "GroupBox74"
        Me.GroupBox74.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox74.Size = New System.Drawing.Size(200, 75)
        Me.GroupBox74.TabIndex = 17
        Me.GroupBox74.TabStop = False
        Me.GroupBox74.Text = "Generic #1 Switch"
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.Location = New System.Drawing.Point(110, 50)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(83, 19)
        Me.RadioButton15.TabIndex = 91
        Me.RadioButton15.Text = "Active high"
        Me.RadioButton15.UseVisualStyleBackColor = True
        '
        'ComboBox13
        '
        Me.ComboBox13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ComboBox13.Location = New System.Drawing.Point(10, 20)
        Me.ComboBox13.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(180, 23)
        Me.ComboBox13.TabIndex = 6
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.Checked = True
        Me.RadioButton16.Location = New System.Drawing.Point(5, 50)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(78, 19)
        Me.RadioButton16.TabIndex = 90
        Me.RadioButton16.TabStop = True
        Me.RadioButton16.Text = "Active low"
        Me.RadioButton16.UseVisualStyleBackColor = True
        '
        'GroupBoxAI3
        '
        Me.GroupBoxAI3.Controls.Add(Me.ComboBoxAI3)
        Me.GroupBoxAI3.Location = New System.Drawing.Point(53, 510)
        Me.GroupBoxAI3.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxAI3.Name = "GroupBoxAI3"
        Me.GroupBoxAI3.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxAI3.Size = New System.Drawing.Size(134, 42)
        Me.GroupBoxAI3.TabIndex = 12
        Me.GroupBoxAI3.TabStop = False
        Me.GroupBoxAI3.Text = "Analog Input 3"
        '
        'ComboBoxAI3
        '
        Me.ComboBoxAI3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxAI3.FormattingEnabled = True
        Me.ComboBoxAI3.Location = New System.Drawing.Point(3, 17)
        Me.ComboBoxAI3.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxAI3.Name = "ComboBoxAI3"
        Me.ComboBoxAI3.Size = New System.Drawing.Size(128, 23)
        Me.ComboBoxAI3.TabIndex = 6
        '
        'GroupBox79
        '
        Me.GroupBox79.Controls.Add(Me.ComboBox14)
        Me.GroupBox79.Location = New System.Drawing.Point(53, 421)
        Me.GroupBox79.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox79.Name = "GroupBox79"
        Me.GroupBox79.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox79.Size = New System.Drawing.Size(134, 43)
        Me.GroupBox79.TabIndex = 10
        Me.GroupBox79.TabStop = False
        Me.GroupBox79.Text = "Analog Input 1"
        '
        'ComboBox14
        '
        Me.ComboBox14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ComboBox14.Location = New System.Drawing.Point(3, 17)
        Me.ComboBox14.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(128, 23)
        Me.ComboBox14.TabIndex = 6
        '
        'GroupBoxAI1
        '
        Me.GroupBoxAI1.Controls.Add(Me.ComboBoxAI1)
        Me.GroupBoxAI1.Location = New System.Drawing.Point(53, 421)
        Me.GroupBoxAI1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxAI1.Name = "GroupBoxAI1"
        Me.GroupBoxAI1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxAI1.Size = New System.Drawing.Size(134, 43)
        Me.GroupBoxAI1.TabIndex = 10
        Me.GroupBoxAI1.TabStop = False
        Me.GroupBoxAI1.Text = "Analog Input 1"
        '
        'ComboBoxAI1
        '
        Me.ComboBoxAI1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxAI1.FormattingEnabled = True
        Me.ComboBoxAI1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ComboBoxAI1.Location = New System.Drawing.Point(3, 17)
        Me.ComboBoxAI1.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxAI1.Name = "ComboBoxAI1"
        Me.ComboBoxAI1.Size = New System.Drawing.Size(128, 23)
        Me.ComboBoxAI1.TabIndex = 6
        '
        'GroupBoxAI2
        '
        Me.GroupBoxAI2.Controls.Add(Me.ComboBoxAI2)
        Me.GroupBoxAI2.Location = New System.Drawing.Point(53, 466)
        Me.GroupBoxAI2.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxAI2.Name = "GroupBoxAI2"
        Me.GroupBoxAI2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxAI2.Size = New System.Drawing.Size(134, 42)
        Me.GroupBoxAI2.TabIndex = 11
        Me.GroupBoxAI2.TabStop = False
        Me.GroupBoxAI2.Text = "Analog Input 2"
        '
        'ComboBoxAI2
        '
        Me.ComboBoxAI2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxAI2.FormattingEnabled = True
        Me.ComboBoxAI2.Location = New System.Drawing.Point(3, 17)
        Me.ComboBoxAI2.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxAI2.Name = "ComboBoxAI2"
        Me.ComboBoxAI2.Size = New System.Drawing.Size(128, 23)
        Me.ComboBoxAI2.TabIndex = 6
        '
        'GroupBoxDIxConfig1
        '
        Me.GroupBoxDIxConfig1.Controls.Add(Me.GroupBox27)
        Me.GroupBoxDIxConfig1.Controls.Add(Me.GroupBox72)
        Me.GroupBoxDIxConfig1.Controls.Add(Me.GroupBox71)
        Me.GroupBoxDIxConfig1.Controls.Add(Me.GroupBox70)
        Me.GroupBoxDIxConfig1.Controls.Add(Me.GroupBox77)
        Me.GroupBoxDIxConfig1.Controls.Add(Me.GroupBox59)
        Me.GroupBoxDIxConfig1.Controls.Add(Me.GroupBox31)
        Me.GroupBoxDIxConfig1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxDIxConfig1.Location = New System.Drawing.Point(470, 10)
        Me.GroupBoxDIxConfig1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxDIxConfig1.Name = "GroupBoxDIxConfig1"
        Me.GroupBoxDIxConfig1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxDIxConfig1.Size = New System.Drawing.Size(220, 585)
        Me.GroupBoxDIxConfig1.TabIndex = 89
        Me.GroupBoxDIxConfig1.TabStop = False
        Me.GroupBoxDIxConfig1.Text = "DIgital Input Config"
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.RBfnOverdriveHigh)
        Me.GroupBox27.Controls.Add(Me.CBfnOverdriveSw)
        Me.GroupBox27.Controls.Add(Me.RBfnOverdriveLow)
        Me.GroupBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox27.Location = New System.Drawing.Point(10, 420)
        Me.GroupBox27.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox27.Size = New System.Drawing.Size(200, 75)
        Me.GroupBox27.TabIndex = 20
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "Overdrive Off Switch"
        '
        'RBfnOverdriveHigh
        '
        Me.RBfnOverdriveHigh.AutoSize = True
        Me.RBfnOverdriveHigh.Location = New System.Drawing.Point(110, 50)
        Me.RBfnOverdriveHigh.Name = "RBfnOverdriveHigh"
        Me.RBfnOverdriveHigh.Size = New System.Drawing.Size(83, 19)
        Me.RBfnOverdriveHigh.TabIndex = 91
        Me.RBfnOverdriveHigh.Text = "Active high"
        Me.RBfnOverdriveHigh.UseVisualStyleBackColor = True
        '
        'CBfnOverdriveSw
        '
        Me.CBfnOverdriveSw.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBfnOverdriveSw.FormattingEnabled = True
        Me.CBfnOverdriveSw.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CBfnOverdriveSw.Location = New System.Drawing.Point(10, 20)
        Me.CBfnOverdriveSw.Margin = New System.Windows.Forms.Padding(2)
        Me.CBfnOverdriveSw.Name = "CBfnOverdriveSw"
        Me.CBfnOverdriveSw.Size = New System.Drawing.Size(180, 23)
        Me.CBfnOverdriveSw.TabIndex = 6
        '
        'RBfnOverdriveLow
        '
        Me.RBfnOverdriveLow.AutoSize = True
        Me.RBfnOverdriveLow.Checked = True
        Me.RBfnOverdriveLow.Location = New System.Drawing.Point(5, 50)
        Me.RBfnOverdriveLow.Name = "RBfnOverdriveLow"
        Me.RBfnOverdriveLow.Size = New System.Drawing.Size(78, 19)
        Me.RBfnOverdriveLow.TabIndex = 90
        Me.RBfnOverdriveLow.TabStop = True
        Me.RBfnOverdriveLow.Text = "Active low"
        Me.RBfnOverdriveLow.UseVisualStyleBackColor = True
        '
        'GroupBox72
        '
        Me.GroupBox72.Controls.Add(Me.RBfnMapHigh)
        Me.GroupBox72.Controls.Add(Me.CBfnMapSw)
        Me.GroupBox72.Controls.Add(Me.RBfnMapLow)
        Me.GroupBox72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox72.Location = New System.Drawing.Point(10, 340)
    End Sub
End Class
