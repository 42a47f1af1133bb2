Imports TelroNia.frmMain.OBDII_CodeClass
Imports System.Math
Imports System.IO.Ports
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.Windows.Forms.DataVisualization.Charting


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart15()
        Me.GroupBoxSol4th.Controls.Add(Me.CheckBox4thC)
        Me.GroupBoxSol4th.Controls.Add(Me.CheckBox26)
        Me.GroupBoxSol4th.Controls.Add(Me.CheckBox27)
        Me.GroupBoxSol4th.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxSol4th.Location = New System.Drawing.Point(115, 6)
        Me.GroupBoxSol4th.Name = "GroupBoxSol4th"
        Me.GroupBoxSol4th.Size = New System.Drawing.Size(100, 155)
        Me.GroupBoxSol4th.TabIndex = 10
        Me.GroupBoxSol4th.TabStop = False
        Me.GroupBoxSol4th.Text = "Fourth Gear"
        '
        'PanelEFG4
        '
        Me.PanelEFG4.Controls.Add(Me.CheckBox4thH)
        Me.PanelEFG4.Controls.Add(Me.CheckBox4thF)
        Me.PanelEFG4.Controls.Add(Me.CheckBox4thE)
        Me.PanelEFG4.Controls.Add(Me.CheckBox4thG)
        Me.PanelEFG4.Location = New System.Drawing.Point(1, 83)
        Me.PanelEFG4.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelEFG4.Name = "PanelEFG4"
        Me.PanelEFG4.Size = New System.Drawing.Size(97, 70)
        Me.PanelEFG4.TabIndex = 19
        '
        'CheckBox4thH
        '
        Me.CheckBox4thH.AutoSize = True
        Me.CheckBox4thH.Location = New System.Drawing.Point(9, 51)
        Me.CheckBox4thH.Name = "CheckBox4thH"
        Me.CheckBox4thH.Size = New System.Drawing.Size(87, 19)
        Me.CheckBox4thH.TabIndex = 19
        Me.CheckBox4thH.Text = "Solenoid H"
        Me.CheckBox4thH.UseVisualStyleBackColor = True
        '
        'CheckBox4thF
        '
        Me.CheckBox4thF.AutoSize = True
        Me.CheckBox4thF.Location = New System.Drawing.Point(9, 17)
        Me.CheckBox4thF.Name = "CheckBox4thF"
        Me.CheckBox4thF.Size = New System.Drawing.Size(85, 19)
        Me.CheckBox4thF.TabIndex = 18
        Me.CheckBox4thF.Text = "Solenoid F"
        Me.CheckBox4thF.UseVisualStyleBackColor = True
        '
        'CheckBox4thE
        '
        Me.CheckBox4thE.AutoSize = True
        Me.CheckBox4thE.Location = New System.Drawing.Point(9, 0)
        Me.CheckBox4thE.Name = "CheckBox4thE"
        Me.CheckBox4thE.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox4thE.TabIndex = 17
        Me.CheckBox4thE.Text = "Solenoid E"
        Me.CheckBox4thE.UseVisualStyleBackColor = True
        '
        'CheckBox4thG
        '
        Me.CheckBox4thG.AutoSize = True
        Me.CheckBox4thG.Location = New System.Drawing.Point(9, 34)
        Me.CheckBox4thG.Name = "CheckBox4thG"
        Me.CheckBox4thG.Size = New System.Drawing.Size(87, 19)
        Me.CheckBox4thG.TabIndex = 16
        Me.CheckBox4thG.Text = "Solenoid G"
        Me.CheckBox4thG.UseVisualStyleBackColor = True
        '
        'CheckBox4thD
        '
        Me.CheckBox4thD.AutoSize = True
        Me.CheckBox4thD.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox4thD.Name = "CheckBox4thD"
        Me.CheckBox4thD.Size = New System.Drawing.Size(87, 19)
        Me.CheckBox4thD.TabIndex = 6
        Me.CheckBox4thD.Text = "Solenoid D"
        Me.CheckBox4thD.UseVisualStyleBackColor = True
        '
        'CheckBox4thC
        '
        Me.CheckBox4thC.AutoSize = True
        Me.CheckBox4thC.Location = New System.Drawing.Point(10, 49)
        Me.CheckBox4thC.Name = "CheckBox4thC"
        Me.CheckBox4thC.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox4thC.TabIndex = 5
        Me.CheckBox4thC.Text = "Solenoid C"
        Me.CheckBox4thC.UseVisualStyleBackColor = True
        '
        'CheckBox26
        '
        Me.CheckBox26.AutoSize = True
        Me.CheckBox26.Location = New System.Drawing.Point(10, 31)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox26.TabIndex = 4
        Me.CheckBox26.Text = "Solenoid B"
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'CheckBox27
        '
        Me.CheckBox27.AutoSize = True
        Me.CheckBox27.Location = New System.Drawing.Point(10, 14)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(85, 19)
        Me.CheckBox27.TabIndex = 3
        Me.CheckBox27.Text = "Solenoid A"
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPage6.Controls.Add(Me.GroupBoxDO4pwm)
        Me.TabPage6.Controls.Add(Me.GroupBoxDO3pwm)
        Me.TabPage6.Controls.Add(Me.GroupBoxSOLXpwm)
        Me.TabPage6.Controls.Add(Me.GroupBoxDO2pwm)
        Me.TabPage6.Controls.Add(Me.GroupBoxSolGPwm)
        Me.TabPage6.Controls.Add(Me.GroupBoxSolFPwm)
        Me.TabPage6.Controls.Add(Me.GroupBoxSolEPwm)
        Me.TabPage6.Controls.Add(Me.GroupBoxSolHPwm)
        Me.TabPage6.Controls.Add(Me.GroupBoxDO1pwm)
        Me.TabPage6.Controls.Add(Me.GroupBoxSolCPwm)
        Me.TabPage6.Controls.Add(Me.GroupBoxSolBPwm)
        Me.TabPage6.Controls.Add(Me.GroupBoxSolAPwm)
        Me.TabPage6.Controls.Add(Me.GroupBoxSolDPwm)
        Me.TabPage6.Location = New System.Drawing.Point(4, 34)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(1222, 579)
        Me.TabPage6.TabIndex = 1
        Me.TabPage6.Text = "PWM Config"
        '
        'GroupBoxDO4pwm
        '
        Me.GroupBoxDO4pwm.Controls.Add(Me.Label338)
        Me.GroupBoxDO4pwm.Controls.Add(Me.TbDO4Duty)
        Me.GroupBoxDO4pwm.Controls.Add(Me.Label341)
        Me.GroupBoxDO4pwm.Controls.Add(Me.Label343)
        Me.GroupBoxDO4pwm.Controls.Add(Me.TbDO4Freq)
        Me.GroupBoxDO4pwm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxDO4pwm.Location = New System.Drawing.Point(610, 337)
        Me.GroupBoxDO4pwm.Name = "GroupBoxDO4pwm"
        Me.GroupBoxDO4pwm.Size = New System.Drawing.Size(266, 100)
        Me.GroupBoxDO4pwm.TabIndex = 36
        Me.GroupBoxDO4pwm.TabStop = False
        Me.GroupBoxDO4pwm.Text = "DO-4 PWM Control"
        '
        'Label338
        '
        Me.Label338.AutoSize = True
        Me.Label338.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label338.Location = New System.Drawing.Point(26, 83)
        Me.Label338.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(188, 13)
        Me.Label338.TabIndex = 8
        Me.Label338.Text = "Use 100% duty cycle for on/off control"
        '
        'TbDO4Duty
        '
        Me.TbDO4Duty.Location = New System.Drawing.Point(183, 36)
        Me.TbDO4Duty.Name = "TbDO4Duty"
        Me.TbDO4Duty.Size = New System.Drawing.Size(60, 21)
        Me.TbDO4Duty.TabIndex = 5
        Me.TbDO4Duty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TbDO4Duty, "Set the on state PWM Duty Cycle. Use 100% for on/off control. ")
        Me.TbDO4Duty.WordWrap = False
        '
        'Label341
        '
        Me.Label341.AutoSize = True
        Me.Label341.Location = New System.Drawing.Point(26, 38)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(101, 15)
        Me.Label341.TabIndex = 4
        Me.Label341.Text = "DO-4 duty cycle ="
        '
        'Label343
        '
        Me.Label343.AutoSize = True
        Me.Label343.Location = New System.Drawing.Point(27, 17)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(105, 15)
        Me.Label343.TabIndex = 2
        Me.Label343.Text = "DO-4 frequency = "
        '
        'TbDO4Freq
        '
        Me.TbDO4Freq.Location = New System.Drawing.Point(183, 13)
        Me.TbDO4Freq.Name = "TbDO4Freq"
        Me.TbDO4Freq.Size = New System.Drawing.Size(60, 21)
        Me.TbDO4Freq.TabIndex = 1
        Me.TbDO4Freq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TbDO4Freq, "Set the on state PWM Frequency. Has no effect with duty of 0% or 100%. ")
        Me.TbDO4Freq.WordWrap = False
        '
        'GroupBoxDO3pwm
        '
        Me.GroupBoxDO3pwm.Controls.Add(Me.Label331)
        Me.GroupBoxDO3pwm.Controls.Add(Me.TbDO3Duty)
        Me.GroupBoxDO3pwm.Controls.Add(Me.Label333)
        Me.GroupBoxDO3pwm.Controls.Add(Me.Label336)
        Me.GroupBoxDO3pwm.Controls.Add(Me.TbDO3Freq)
        Me.GroupBoxDO3pwm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxDO3pwm.Location = New System.Drawing.Point(610, 231)
        Me.GroupBoxDO3pwm.Name = "GroupBoxDO3pwm"
        Me.GroupBoxDO3pwm.Size = New System.Drawing.Size(266, 100)
        Me.GroupBoxDO3pwm.TabIndex = 35
        Me.GroupBoxDO3pwm.TabStop = False
        Me.GroupBoxDO3pwm.Text = "DO-3 PWM Control"
        '
        'Label331
        '
        Me.Label331.AutoSize = True
        Me.Label331.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label331.Location = New System.Drawing.Point(26, 83)
        Me.Label331.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(188, 13)
        Me.Label331.TabIndex = 8
        Me.Label331.Text = "Use 100% duty cycle for on/off control"
        '
        'TbDO3Duty
        '
        Me.TbDO3Duty.Location = New System.Drawing.Point(183, 36)
        Me.TbDO3Duty.Name = "TbDO3Duty"
        Me.TbDO3Duty.Size = New System.Drawing.Size(60, 21)
        Me.TbDO3Duty.TabIndex = 5
        Me.TbDO3Duty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TbDO3Duty, "Set the on state PWM Duty Cycle. Use 100% for on/off control. ")
        Me.TbDO3Duty.WordWrap = False
        '
        'Label333
        '
        Me.Label333.AutoSize = True
        Me.Label333.Location = New System.Drawing.Point(26, 38)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(101, 15)
        Me.Label333.TabIndex = 4
        Me.Label333.Text = "DO-3 duty cycle ="
        '
        'Label336
        '
        Me.Label336.AutoSize = True
        Me.Label336.Location = New System.Drawing.Point(27, 17)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(105, 15)
        Me.Label336.TabIndex = 2
        Me.Label336.Text = "DO-3 frequency = "
        '
        'TbDO3Freq
        '
        Me.TbDO3Freq.Location = New System.Drawing.Point(183, 13)
        Me.TbDO3Freq.Name = "TbDO3Freq"
        Me.TbDO3Freq.Size = New System.Drawing.Size(60, 21)
        Me.TbDO3Freq.TabIndex = 1
        Me.TbDO3Freq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TbDO3Freq, "Set the on state PWM Frequency. Has no effect with duty of 0% or 100%. ")
        Me.TbDO3Freq.WordWrap = False
        '
        'GroupBoxSOLXpwm
        '
        Me.GroupBoxSOLXpwm.Controls.Add(Me.TextBox69)
        Me.GroupBoxSOLXpwm.Controls.Add(Me.Label326)
        Me.GroupBoxSOLXpwm.Controls.Add(Me.Label327)
        Me.GroupBoxSOLXpwm.Controls.Add(Me.TextBox70)
        Me.GroupBoxSOLXpwm.Controls.Add(Me.Label328)
        Me.GroupBoxSOLXpwm.Controls.Add(Me.TextBox71)
        Me.GroupBoxSOLXpwm.Controls.Add(Me.Label468)
        Me.GroupBoxSOLXpwm.Controls.Add(Me.Label469)
        Me.GroupBoxSOLXpwm.Controls.Add(Me.TextBox73)
        Me.GroupBoxSOLXpwm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxSOLXpwm.Location = New System.Drawing.Point(899, 12)
        Me.GroupBoxSOLXpwm.Name = "GroupBoxSOLXpwm"
        Me.GroupBoxSOLXpwm.Size = New System.Drawing.Size(266, 100)
        Me.GroupBoxSOLXpwm.TabIndex = 34
        Me.GroupBoxSOLXpwm.TabStop = False
        Me.GroupBoxSOLXpwm.Text = "SOL X PWM Control"
        '
        'TextBox69
        '
        Me.TextBox69.Location = New System.Drawing.Point(60, 60)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(60, 21)
        Me.TextBox69.TabIndex = 10
        Me.TextBox69.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox69.WordWrap = False
        '
        'Label326
        '
        Me.Label326.AutoSize = True
        Me.Label326.Location = New System.Drawing.Point(135, 63)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(42, 15)
        Me.Label326.TabIndex = 9
        Me.Label326.Text = "Freq ="
        '
        'Label327
        '
        Me.Label327.AutoSize = True
        Me.Label327.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label327.Location = New System.Drawing.Point(26, 84)
        Me.Label327.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(188, 13)
        Me.Label327.TabIndex = 8
        Me.Label327.Text = "Use 100% duty cycle for on/off control"
        '
        'TextBox70
        '
        Me.TextBox70.Location = New System.Drawing.Point(183, 59)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(60, 21)
        Me.TextBox70.TabIndex = 7
        Me.TextBox70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox70.WordWrap = False
        '
        'Label328
        '
        Me.Label328.AutoSize = True
        Me.Label328.Location = New System.Drawing.Point(4, 63)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(50, 15)
        Me.Label328.TabIndex = 6
        Me.Label328.Text = "Dither ="
        '
        'TextBox71
        '
        Me.TextBox71.Location = New System.Drawing.Point(183, 36)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(60, 21)
        Me.TextBox71.TabIndex = 5
        Me.TextBox71.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox71.WordWrap = False
        '
        'Label468
        '
        Me.Label468.AutoSize = True
        Me.Label468.Location = New System.Drawing.Point(26, 38)
        Me.Label468.Name = "Label468"
        Me.Label468.Size = New System.Drawing.Size(132, 15)
        Me.Label468.TabIndex = 4
        Me.Label468.Text = "Solenoid X duty cycle ="
        '
        'Label469
        '
        Me.Label469.AutoSize = True
        Me.Label469.Location = New System.Drawing.Point(27, 17)
        Me.Label469.Name = "Label469"
        Me.Label469.Size = New System.Drawing.Size(136, 15)
        Me.Label469.TabIndex = 2
        Me.Label469.Text = "Solenoid X frequency = "
        '
        'TextBox73
        '
        Me.TextBox73.Location = New System.Drawing.Point(183, 13)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(60, 21)
        Me.TextBox73.TabIndex = 1
        Me.TextBox73.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox73.WordWrap = False
        '
        'GroupBoxDO2pwm
        '
        Me.GroupBoxDO2pwm.Controls.Add(Me.Label354)
        Me.GroupBoxDO2pwm.Controls.Add(Me.TbDO2Duty)
        Me.GroupBoxDO2pwm.Controls.Add(Me.Label356)
        Me.GroupBoxDO2pwm.Controls.Add(Me.Label357)
        Me.GroupBoxDO2pwm.Controls.Add(Me.TbDO2Freq)
        Me.GroupBoxDO2pwm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxDO2pwm.Location = New System.Drawing.Point(610, 120)
        Me.GroupBoxDO2pwm.Name = "GroupBoxDO2pwm"
        Me.GroupBoxDO2pwm.Size = New System.Drawing.Size(266, 100)
        Me.GroupBoxDO2pwm.TabIndex = 33
        Me.GroupBoxDO2pwm.TabStop = False
        Me.GroupBoxDO2pwm.Text = "DO-2 PWM Control"
        '
        'Label354
        '
        Me.Label354.AutoSize = True
        Me.Label354.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label354.Location = New System.Drawing.Point(26, 83)
        Me.Label354.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(188, 13)
        Me.Label354.TabIndex = 8
        Me.Label354.Text = "Use 100% duty cycle for on/off control"
        '
        'TbDO2Duty
        '
        Me.TbDO2Duty.Location = New System.Drawing.Point(183, 36)
        Me.TbDO2Duty.Name = "TbDO2Duty"
        Me.TbDO2Duty.Size = New System.Drawing.Size(60, 21)
        Me.TbDO2Duty.TabIndex = 5
        Me.TbDO2Duty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TbDO2Duty, "Set the on state PWM Duty Cycle. Use 100% for on/off control. ")
        Me.TbDO2Duty.WordWrap = False
        '
        'Label356
        '
        Me.Label356.AutoSize = True
        Me.Label356.Location = New System.Drawing.Point(26, 38)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(101, 15)
        Me.Label356.TabIndex = 4
        Me.Label356.Text = "DO-2 duty cycle ="
        '
        'Label357
        '
        Me.Label357.AutoSize = True
        Me.Label357.Location = New System.Drawing.Point(27, 17)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(105, 15)
        Me.Label357.TabIndex = 2
        Me.Label357.Text = "DO-2 frequency = "
        '
        'TbDO2Freq
        '
        Me.TbDO2Freq.Location = New System.Drawing.Point(183, 13)
        Me.TbDO2Freq.Name = "TbDO2Freq"
        Me.TbDO2Freq.Size = New System.Drawing.Size(60, 21)
        Me.TbDO2Freq.TabIndex = 1
        Me.TbDO2Freq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TbDO2Freq, "Set the on state PWM Frequency. Has no effect with duty of 0% or 100%. ")
        Me.TbDO2Freq.WordWrap = False
        '
        'GroupBoxSolGPwm
        '
        Me.GroupBoxSolGPwm.Controls.Add(Me.Label332)
        Me.GroupBoxSolGPwm.Controls.Add(Me.TbSolGDuty)
        Me.GroupBoxSolGPwm.Controls.Add(Me.Label334)
        Me.GroupBoxSolGPwm.Controls.Add(Me.Label335)
        Me.GroupBoxSolGPwm.Controls.Add(Me.TbSolGFreq)
        Me.GroupBoxSolGPwm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxSolGPwm.Location = New System.Drawing.Point(338, 231)
        Me.GroupBoxSolGPwm.Name = "GroupBoxSolGPwm"
        Me.GroupBoxSolGPwm.Size = New System.Drawing.Size(266, 100)
        Me.GroupBoxSolGPwm.TabIndex = 32
        Me.GroupBoxSolGPwm.TabStop = False
        Me.GroupBoxSolGPwm.Text = "SOL G PWM Control"
        '
        'Label332
        '
        Me.Label332.AutoSize = True
        Me.Label332.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label332.Location = New System.Drawing.Point(26, 84)
        Me.Label332.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(188, 13)
        Me.Label332.TabIndex = 8
        Me.Label332.Text = "Use 100% duty cycle for on/off control"
        '
        'TbSolGDuty
        '
        Me.TbSolGDuty.Location = New System.Drawing.Point(183, 36)
        Me.TbSolGDuty.Name = "TbSolGDuty"
        Me.TbSolGDuty.Size = New System.Drawing.Size(60, 21)
        Me.TbSolGDuty.TabIndex = 5
        Me.TbSolGDuty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TbSolGDuty, "Set the on state PWM Duty Cycle. Use 100% for on/off control. ")
        Me.TbSolGDuty.WordWrap = False
        '
        'Label334
        '
        Me.Label334.AutoSize = True
        Me.Label334.Location = New System.Drawing.Point(26, 38)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(133, 15)
        Me.Label334.TabIndex = 4
        Me.Label334.Text = "Solenoid G duty cycle ="
        '
        'Label335
        '
        Me.Label335.AutoSize = True
        Me.Label335.Location = New System.Drawing.Point(27, 17)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(137, 15)
        Me.Label335.TabIndex = 2
        Me.Label335.Text = "Solenoid G frequency = "
        '
        'TbSolGFreq
        '
        Me.TbSolGFreq.Location = New System.Drawing.Point(183, 13)
        Me.TbSolGFreq.Name = "TbSolGFreq"
        Me.TbSolGFreq.Size = New System.Drawing.Size(60, 21)
        Me.TbSolGFreq.TabIndex = 1
        Me.TbSolGFreq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TbSolGFreq, "Set the on state PWM Frequency. Has no effect with duty of 0% or 100%. ")
        Me.TbSolGFreq.WordWrap = False
        '
        'GroupBoxSolFPwm
        '
        Me.GroupBoxSolFPwm.Controls.Add(Me.Label337)
        Me.GroupBoxSolFPwm.Controls.Add(Me.TbSolFDuty)
        Me.GroupBoxSolFPwm.Controls.Add(Me.Label339)
        Me.GroupBoxSolFPwm.Controls.Add(Me.Label340)
        Me.GroupBoxSolFPwm.Controls.Add(Me.TbSolFFreq)
        Me.GroupBoxSolFPwm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxSolFPwm.Location = New System.Drawing.Point(338, 120)
        Me.GroupBoxSolFPwm.Name = "GroupBoxSolFPwm"
        Me.GroupBoxSolFPwm.Size = New System.Drawing.Size(266, 100)
        Me.GroupBoxSolFPwm.TabIndex = 31
        Me.GroupBoxSolFPwm.TabStop = False
        Me.GroupBoxSolFPwm.Text = "SOL F PWM Control"
        '
        'Label337
        '
        Me.Label337.AutoSize = True
        Me.Label337.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label337.Location = New System.Drawing.Point(26, 84)
        Me.Label337.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(188, 13)
        Me.Label337.TabIndex = 8
        Me.Label337.Text = "Use 100% duty cycle for on/off control"
        '
        'TbSolFDuty
        '
        Me.TbSolFDuty.Location = New System.Drawing.Point(183, 36)
        Me.TbSolFDuty.Name = "TbSolFDuty"
        Me.TbSolFDuty.Size = New System.Drawing.Size(60, 21)
        Me.TbSolFDuty.TabIndex = 5
        Me.TbSolFDuty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TbSolFDuty, "Set the on state PWM Duty Cycle. Use 100% for on/off control. ")
        Me.TbSolFDuty.WordWrap = False
        '
        'Label339
        '
        Me.Label339.AutoSize = True
        Me.Label339.Location = New System.Drawing.Point(26, 38)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(131, 15)
        Me.Label339.TabIndex = 4
        Me.Label339.Text = "Solenoid F duty cycle ="
        '
        'Label340
        '
        Me.Label340.AutoSize = True
        Me.Label340.Location = New System.Drawing.Point(27, 17)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(135, 15)
        Me.Label340.TabIndex = 2
        Me.Label340.Text = "Solenoid F frequency = "
        '
        'TbSolFFreq
        '
        Me.TbSolFFreq.Location = New System.Drawing.Point(183, 13)
        Me.TbSolFFreq.Name = "TbSolFFreq"
        Me.TbSolFFreq.Size = New System.Drawing.Size(60, 21)
        Me.TbSolFFreq.TabIndex = 1
        Me.TbSolFFreq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TbSolFFreq, "Set the on state PWM Frequency. Has no effect with duty of 0% or 100%. ")
        Me.TbSolFFreq.WordWrap = False
        '
        'GroupBoxSolEPwm
        '
        Me.GroupBoxSolEPwm.Controls.Add(Me.Label342)
        Me.GroupBoxSolEPwm.Controls.Add(Me.TbSolEDuty)
        Me.GroupBoxSolEPwm.Controls.Add(Me.Label344)
        Me.GroupBoxSolEPwm.Controls.Add(Me.Label345)
        Me.GroupBoxSolEPwm.Controls.Add(Me.TbSolEFreq)
        Me.GroupBoxSolEPwm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxSolEPwm.Location = New System.Drawing.Point(338, 12)
        Me.GroupBoxSolEPwm.Name = "GroupBoxSolEPwm"
        Me.GroupBoxSolEPwm.Size = New System.Drawing.Size(266, 100)
        Me.GroupBoxSolEPwm.TabIndex = 30
        Me.GroupBoxSolEPwm.TabStop = False
        Me.GroupBoxSolEPwm.Text = "SOL E PWM Control"
        '
        'Label342
        '
        Me.Label342.AutoSize = True
        Me.Label342.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label342.Location = New System.Drawing.Point(26, 84)
        Me.Label342.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(188, 13)
        Me.Label342.TabIndex = 8
        Me.Label342.Text = "Use 100% duty cycle for on/off control"
        '
        'TbSolEDuty
        '
        Me.TbSolEDuty.Location = New System.Drawing.Point(183, 36)
        Me.TbSolEDuty.Name = "TbSolEDuty"
        Me.TbSolEDuty.Size = New System.Drawing.Size(60, 21)
        Me.TbSolEDuty.TabIndex = 5
        Me.TbSolEDuty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TbSolEDuty, "Set the on state PWM Duty Cycle. Use 100% for on/off control. ")
        Me.TbSolEDuty.WordWrap = False
        '
        'Label344
        '
        Me.Label344.AutoSize = True
        Me.Label344.Location = New System.Drawing.Point(26, 38)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(132, 15)
        Me.Label344.TabIndex = 4
        Me.Label344.Text = "Solenoid E duty cycle ="
        '
        'Label345
        '
        Me.Label345.AutoSize = True
        Me.Label345.Location = New System.Drawing.Point(27, 17)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(136, 15)
        Me.Label345.TabIndex = 2
        Me.Label345.Text = "Solenoid E frequency = "
        '
        'TbSolEFreq
        '
        Me.TbSolEFreq.Location = New System.Drawing.Point(183, 13)
        Me.TbSolEFreq.Name = "TbSolEFreq"
        Me.TbSolEFreq.Size = New System.Drawing.Size(60, 21)
        Me.TbSolEFreq.TabIndex = 1
        Me.TbSolEFreq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TbSolEFreq, "Set the on state PWM Frequency. Has no effect with duty of 0% or 100%. ")
        Me.TbSolEFreq.WordWrap = False
        '
        'GroupBoxSolHPwm
        '
        Me.GroupBoxSolHPwm.Controls.Add(Me.Label347)
        Me.GroupBoxSolHPwm.Controls.Add(Me.TbSolHDuty)
        Me.GroupBoxSolHPwm.Controls.Add(Me.Label349)
        Me.GroupBoxSolHPwm.Controls.Add(Me.Label350)
        Me.GroupBoxSolHPwm.Controls.Add(Me.TbSolHFreq)
        Me.GroupBoxSolHPwm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxSolHPwm.Location = New System.Drawing.Point(338, 337)
        Me.GroupBoxSolHPwm.Name = "GroupBoxSolHPwm"
        Me.GroupBoxSolHPwm.Size = New System.Drawing.Size(266, 100)
        Me.GroupBoxSolHPwm.TabIndex = 29
        Me.GroupBoxSolHPwm.TabStop = False
        Me.GroupBoxSolHPwm.Text = "SOL H PWM Control"
        '
        'Label347
        '
        Me.Label347.AutoSize = True
        Me.Label347.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label347.Location = New System.Drawing.Point(26, 84)
        Me.Label347.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(188, 13)
        Me.Label347.TabIndex = 8
        Me.Label347.Text = "Use 100% duty cycle for on/off control"
        '
        'TbSolHDuty
        '
        Me.TbSolHDuty.Location = New System.Drawing.Point(183, 36)
        Me.TbSolHDuty.Name = "TbSolHDuty"
        Me.TbSolHDuty.Size = New System.Drawing.Size(60, 21)
        Me.TbSolHDuty.TabIndex = 5
        Me.TbSolHDuty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TbSolHDuty, "Set the on state PWM Duty Cycle. Use 100% for on/off control. ")
        Me.TbSolHDuty.WordWrap = False
        '
        'Label349
        '
        Me.Label349.AutoSize = True
        Me.Label349.Location = New System.Drawing.Point(26, 38)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(133, 15)
        Me.Label349.TabIndex = 4
        Me.Label349.Text = "Solenoid H duty cycle ="
        '
        'Label350
        '
        Me.Label350.AutoSize = True
        Me.Label350.Location = New System.Drawing.Point(27, 17)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(137, 15)
        Me.Label350.TabIndex = 2
        Me.Label350.Text = "Solenoid H frequency = "
        '
        'TbSolHFreq
        '
        Me.TbSolHFreq.Location = New System.Drawing.Point(183, 13)
        Me.TbSolHFreq.Name = "TbSolHFreq"
        Me.TbSolHFreq.Size = New System.Drawing.Size(60, 21)
        Me.TbSolHFreq.TabIndex = 1
        Me.TbSolHFreq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TbSolHFreq, "Set the on state PWM Frequency. Has no effect with duty of 0% or 100%. ")
        Me.TbSolHFreq.WordWrap = False
        '
        'GroupBoxDO1pwm
        '
        Me.GroupBoxDO1pwm.Controls.Add(Me.Label318)
        Me.GroupBoxDO1pwm.Controls.Add(Me.TbDO1Duty)
        Me.GroupBoxDO1pwm.Controls.Add(Me.Label239)
        Me.GroupBoxDO1pwm.Controls.Add(Me.Label240)
        Me.GroupBoxDO1pwm.Controls.Add(Me.TbDO1Freq)
        Me.GroupBoxDO1pwm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxDO1pwm.Location = New System.Drawing.Point(610, 12)
        Me.GroupBoxDO1pwm.Name = "GroupBoxDO1pwm"
        Me.GroupBoxDO1pwm.Size = New System.Drawing.Size(266, 100)
        Me.GroupBoxDO1pwm.TabIndex = 28
        Me.GroupBoxDO1pwm.TabStop = False
        Me.GroupBoxDO1pwm.Text = "DO-1 PWM Control"
        '
        'Label318
        '
        Me.Label318.AutoSize = True
        Me.Label318.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label318.Location = New System.Drawing.Point(25, 80)
        Me.Label318.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(188, 13)
        Me.Label318.TabIndex = 10
        Me.Label318.Text = "Use 100% duty cycle for on/off control"
        '
        'TbDO1Duty
        '
        Me.TbDO1Duty.Location = New System.Drawing.Point(183, 36)
        Me.TbDO1Duty.Name = "TbDO1Duty"
        Me.TbDO1Duty.Size = New System.Drawing.Size(60, 21)
        Me.TbDO1Duty.TabIndex = 5
        Me.TbDO1Duty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TbDO1Duty, "Set the on state PWM Duty Cycle. Use 100% for on/off control. ")
        Me.TbDO1Duty.WordWrap = False
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.Location = New System.Drawing.Point(26, 38)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(101, 15)
        Me.Label239.TabIndex = 4
        Me.Label239.Text = "DO-1 duty cycle ="
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.Location = New System.Drawing.Point(27, 17)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(105, 15)
        Me.Label240.TabIndex = 2
        Me.Label240.Text = "DO-1 frequency = "
        '
        'TbDO1Freq
        '
        Me.TbDO1Freq.Location = New System.Drawing.Point(183, 13)
        Me.TbDO1Freq.Name = "TbDO1Freq"
        Me.TbDO1Freq.Size = New System.Drawing.Size(60, 21)
        Me.TbDO1Freq.TabIndex = 1
        Me.TbDO1Freq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TbDO1Freq, "Set the on state PWM Frequency. Has no effect with duty of 0% or 100%. ")
        Me.TbDO1Freq.WordWrap = False
        '
        'GroupBoxSolCPwm
        '
        Me.GroupBoxSolCPwm.Controls.Add(Me.Label305)
        Me.GroupBoxSolCPwm.Controls.Add(Me.TbSolCDuty)
        Me.GroupBoxSolCPwm.Controls.Add(Me.Label329)
        Me.GroupBoxSolCPwm.Controls.Add(Me.Label330)
        Me.GroupBoxSolCPwm.Controls.Add(Me.TbSolCFreq)
        Me.GroupBoxSolCPwm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxSolCPwm.Location = New System.Drawing.Point(15, 231)
        Me.GroupBoxSolCPwm.Name = "GroupBoxSolCPwm"
        Me.GroupBoxSolCPwm.Size = New System.Drawing.Size(266, 100)
        Me.GroupBoxSolCPwm.TabIndex = 27
        Me.GroupBoxSolCPwm.TabStop = False
        Me.GroupBoxSolCPwm.Text = "SOL C PWM Control"
        '
        'Label305
        '
        Me.Label305.AutoSize = True
        Me.Label305.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label305.Location = New System.Drawing.Point(25, 80)
        Me.Label305.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(188, 13)
        Me.Label305.TabIndex = 10
        Me.Label305.Text = "Use 100% duty cycle for on/off control"
        '
        'TbSolCDuty
        '
        Me.TbSolCDuty.Location = New System.Drawing.Point(183, 36)
        Me.TbSolCDuty.Name = "TbSolCDuty"
        Me.TbSolCDuty.Size = New System.Drawing.Size(60, 21)
        Me.TbSolCDuty.TabIndex = 5
        Me.TbSolCDuty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TbSolCDuty, "Set the on state PWM Duty Cycle. Use 100% for on/off control. ")
        Me.TbSolCDuty.WordWrap = False
        '
        'Label329
        '
        Me.Label329.AutoSize = True
        Me.Label329.Location = New System.Drawing.Point(26, 38)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(132, 15)
        Me.Label329.TabIndex = 4
        Me.Label329.Text = "Solenoid C duty cycle ="
        '
        'Label330
        '
        Me.Label330.AutoSize = True
        Me.Label330.Location = New System.Drawing.Point(27, 17)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(136, 15)
        Me.Label330.TabIndex = 2
        Me.Label330.Text = "Solenoid C frequency = "
        '
        'TbSolCFreq
        '
        Me.TbSolCFreq.Location = New System.Drawing.Point(183, 13)
        Me.TbSolCFreq.Name = "TbSolCFreq"
        Me.TbSolCFreq.Size = New System.Drawing.Size(60, 21)
        Me.TbSolCFreq.TabIndex = 1
        Me.TbSolCFreq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TbSolCFreq, "Set the on state PWM Frequency. Has no effect with duty of 0% or 100%. ")
        Me.TbSolCFreq.WordWrap = False
        '
        'GroupBoxSolBPwm
        '
        Me.GroupBoxSolBPwm.Controls.Add(Me.Label276)
        Me.GroupBoxSolBPwm.Controls.Add(Me.TbSolBDuty)
        Me.GroupBoxSolBPwm.Controls.Add(Me.Label324)
        Me.GroupBoxSolBPwm.Controls.Add(Me.Label325)
        Me.GroupBoxSolBPwm.Controls.Add(Me.TbSolBFreq)
        Me.GroupBoxSolBPwm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxSolBPwm.Location = New System.Drawing.Point(15, 120)
        Me.GroupBoxSolBPwm.Name = "GroupBoxSolBPwm"
        Me.GroupBoxSolBPwm.Size = New System.Drawing.Size(266, 100)
        Me.GroupBoxSolBPwm.TabIndex = 26
        Me.GroupBoxSolBPwm.TabStop = False
        Me.GroupBoxSolBPwm.Text = "SOL B PWM Control"
        '
        'Label276
        '
        Me.Label276.AutoSize = True
        Me.Label276.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label276.Location = New System.Drawing.Point(25, 80)
        Me.Label276.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(188, 13)
        Me.Label276.TabIndex = 10
        Me.Label276.Text = "Use 100% duty cycle for on/off control"
        '
        'TbSolBDuty
        '
        Me.TbSolBDuty.Location = New System.Drawing.Point(183, 36)
        Me.TbSolBDuty.Name = "TbSolBDuty"
        Me.TbSolBDuty.Size = New System.Drawing.Size(60, 21)
        Me.TbSolBDuty.TabIndex = 5
        Me.TbSolBDuty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TbSolBDuty, "Set the on state PWM Duty Cycle. Use 100% for on/off control. ")
        Me.TbSolBDuty.WordWrap = False
        '
        'Label324
        '
        Me.Label324.AutoSize = True
        Me.Label324.Location = New System.Drawing.Point(26, 38)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(132, 15)
        Me.Label324.TabIndex = 4
        Me.Label324.Text = "Solenoid B duty cycle ="
        '
        'Label325
        '
        Me.Label325.AutoSize = True
        Me.Label325.Location = New System.Drawing.Point(27, 17)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(136, 15)
        Me.Label325.TabIndex = 2
        Me.Label325.Text = "Solenoid B frequency = "
        '
        'TbSolBFreq
        '
        Me.TbSolBFreq.Location = New System.Drawing.Point(183, 13)
        Me.TbSolBFreq.Name = "TbSolBFreq"
        Me.TbSolBFreq.Size = New System.Drawing.Size(60, 21)
        Me.TbSolBFreq.TabIndex = 1
        Me.TbSolBFreq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TbSolBFreq, "Set the on state PWM Frequency. Has no effect with duty of 0% or 100%. ")
        Me.TbSolBFreq.WordWrap = False
        '
        'GroupBoxSolAPwm
        '
        Me.GroupBoxSolAPwm.Controls.Add(Me.Label229)
        Me.GroupBoxSolAPwm.Controls.Add(Me.TbSolADuty)
        Me.GroupBoxSolAPwm.Controls.Add(Me.Label319)
        Me.GroupBoxSolAPwm.Controls.Add(Me.Label320)
        Me.GroupBoxSolAPwm.Controls.Add(Me.TbSolAFreq)
        Me.GroupBoxSolAPwm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxSolAPwm.Location = New System.Drawing.Point(15, 12)
        Me.GroupBoxSolAPwm.Name = "GroupBoxSolAPwm"
        Me.GroupBoxSolAPwm.Size = New System.Drawing.Size(266, 100)
        Me.GroupBoxSolAPwm.TabIndex = 25
        Me.GroupBoxSolAPwm.TabStop = False
        Me.GroupBoxSolAPwm.Text = "SOL A PWM Control"
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label229.Location = New System.Drawing.Point(25, 80)
        Me.Label229.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(188, 13)
        Me.Label229.TabIndex = 9
        Me.Label229.Text = "Use 100% duty cycle for on/off control"
        '
        'TbSolADuty
        '
        Me.TbSolADuty.Location = New System.Drawing.Point(183, 36)
        Me.TbSolADuty.Name = "TbSolADuty"
        Me.TbSolADuty.Size = New System.Drawing.Size(60, 21)
        Me.TbSolADuty.TabIndex = 5
        Me.TbSolADuty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TbSolADuty, "Set the on state PWM Duty Cycle. Use 100% for on/off control. ")
        Me.TbSolADuty.WordWrap = False
        '
        'Label319
        '
        Me.Label319.AutoSize = True
        Me.Label319.Location = New System.Drawing.Point(26, 38)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(131, 15)
        Me.Label319.TabIndex = 4
        Me.Label319.Text = "Solenoid A duty cycle ="
        '
        'Label320
        '
        Me.Label320.AutoSize = True
        Me.Label320.Location = New System.Drawing.Point(27, 17)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(135, 15)
        Me.Label320.TabIndex = 2
        Me.Label320.Text = "Solenoid A frequency = "
        '
        'TbSolAFreq
        '
        Me.TbSolAFreq.Location = New System.Drawing.Point(183, 13)
        Me.TbSolAFreq.Name = "TbSolAFreq"
        Me.TbSolAFreq.Size = New System.Drawing.Size(60, 21)
        Me.TbSolAFreq.TabIndex = 1
        Me.TbSolAFreq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TbSolAFreq, "Set the on state PWM Frequency. Has no effect with duty of 0% or 100%. ")
        Me.TbSolAFreq.WordWrap = False
        '
        'GroupBoxSolDPwm
        '
        Me.GroupBoxSolDPwm.Controls.Add(Me.Label317)
        Me.GroupBoxSolDPwm.Controls.Add(Me.TbSolDDuty)
        Me.GroupBoxSolDPwm.Controls.Add(Me.Label278)
        Me.GroupBoxSolDPwm.Controls.Add(Me.Label279)
        Me.GroupBoxSolDPwm.Controls.Add(Me.TbSolDFreq)
        Me.GroupBoxSolDPwm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxSolDPwm.Location = New System.Drawing.Point(15, 337)
        Me.GroupBoxSolDPwm.Name = "GroupBoxSolDPwm"
        Me.GroupBoxSolDPwm.Size = New System.Drawing.Size(266, 100)
        Me.GroupBoxSolDPwm.TabIndex = 24
        Me.GroupBoxSolDPwm.TabStop = False
        Me.GroupBoxSolDPwm.Text = "SOL D PWM Control"
        '
        'Label317
        '
        Me.Label317.AutoSize = True
        Me.Label317.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label317.Location = New System.Drawing.Point(25, 80)
        Me.Label317.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(188, 13)
        Me.Label317.TabIndex = 10
        Me.Label317.Text = "Use 100% duty cycle for on/off control"
        '
        'TbSolDDuty
        '
        Me.TbSolDDuty.Location = New System.Drawing.Point(183, 36)
        Me.TbSolDDuty.Name = "TbSolDDuty"
        Me.TbSolDDuty.Size = New System.Drawing.Size(60, 21)
        Me.TbSolDDuty.TabIndex = 5
        Me.TbSolDDuty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TbSolDDuty, "Set the on state PWM Duty Cycle. Use 100% for on/off control. ")
        Me.TbSolDDuty.WordWrap = False
        '
        'Label278
        '
        Me.Label278.AutoSize = True
        Me.Label278.Location = New System.Drawing.Point(26, 38)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(133, 15)
        Me.Label278.TabIndex = 4
        Me.Label278.Text = "Solenoid D duty cycle ="
        '
        'Label279
        '
        Me.Label279.AutoSize = True
        Me.Label279.Location = New System.Drawing.Point(27, 17)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(137, 15)
        Me.Label279.TabIndex = 2
        Me.Label279.Text = "Solenoid D frequency = "
        '
        'TbSolDFreq
        '
        Me.TbSolDFreq.Location = New System.Drawing.Point(183, 13)
        Me.TbSolDFreq.Name = "TbSolDFreq"
        Me.TbSolDFreq.Size = New System.Drawing.Size(60, 21)
        Me.TbSolDFreq.TabIndex = 1
        Me.TbSolDFreq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TbSolDFreq, "Set the on state PWM Frequency. Has no effect with duty of 0% or 100%. ")
        Me.TbSolDFreq.WordWrap = False
        '
        'TabPageShiftE
        '
        Me.TabPageShiftE.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPageShiftE.Controls.Add(Me.PB56)
        Me.TabPageShiftE.Controls.Add(Me.PB45)
        Me.TabPageShiftE.Controls.Add(Me.PB34)
        Me.TabPageShiftE.Controls.Add(Me.PB23)
        Me.TabPageShiftE.Controls.Add(Me.PB12)
        Me.TabPageShiftE.Controls.Add(Me.PB65)
        Me.TabPageShiftE.Controls.Add(Me.PB54)
        Me.TabPageShiftE.Controls.Add(Me.PB43)
        Me.TabPageShiftE.Controls.Add(Me.PB32)
        Me.TabPageShiftE.Controls.Add(Me.PB21)
        Me.TabPageShiftE.Controls.Add(Me.Label358)
        Me.TabPageShiftE.Controls.Add(Me.Label306)
        Me.TabPageShiftE.Controls.Add(Me.TBShiftMapE18)
        Me.TabPageShiftE.Controls.Add(Me.TBShiftMapE14)
        Me.TabPageShiftE.Controls.Add(Me.TBShiftMapE17)
        Me.TabPageShiftE.Controls.Add(Me.TBShiftMapE10)
        Me.TabPageShiftE.Controls.Add(Me.TBShiftMapE19)
        Me.TabPageShiftE.Controls.Add(Me.TBShiftMapE16)
        Me.TabPageShiftE.Controls.Add(Me.TBShiftMapE13)
        Me.TabPageShiftE.Controls.Add(Me.Label89)
        Me.TabPageShiftE.Controls.Add(Me.TBShiftMapE15)
        Me.TabPageShiftE.Controls.Add(Me.TBShiftMapE12)
        Me.TabPageShiftE.Controls.Add(Me.TBShiftMapE9)
        Me.TabPageShiftE.Controls.Add(Me.Label85)
        Me.TabPageShiftE.Controls.Add(Me.TextBoxAdaptive3)
        Me.TabPageShiftE.Controls.Add(Me.TBShiftMapE11)
        Me.TabPageShiftE.Controls.Add(Me.TBShiftMapE8)
        Me.TabPageShiftE.Controls.Add(Me.TBShiftMapED18)
        Me.TabPageShiftE.Controls.Add(Me.Label44)
        Me.TabPageShiftE.Controls.Add(Me.TBShiftMapED14)
        Me.TabPageShiftE.Controls.Add(Me.TBShiftMapED17)
        Me.TabPageShiftE.Controls.Add(Me.TBShiftMapED19)
        Me.TabPageShiftE.Controls.Add(Me.TBShiftMapED15)
        Me.TabPageShiftE.Controls.Add(Me.TBShiftMapED16)
        Me.TabPageShiftE.Controls.Add(Me.Label87)
        Me.TabPageShiftE.Controls.Add(Me.TBShiftMapED11)
        Me.TabPageShiftE.Controls.Add(Me.TBShiftMapED13)
        Me.TabPageShiftE.Controls.Add(Me.TBShiftMapED12)
        Me.TabPageShiftE.Controls.Add(Me.Label83)
        Me.TabPageShiftE.Controls.Add(Me.TextBoxTPS3)
        Me.TabPageShiftE.Controls.Add(Me.TBShiftMapED8)
        Me.TabPageShiftE.Controls.Add(Me.TBShiftMapED10)
        Me.TabPageShiftE.Controls.Add(Me.Label77)
        Me.TabPageShiftE.Controls.Add(Me.TextBoxRPM3)
        Me.TabPageShiftE.Controls.Add(Me.TBShiftMapED9)
        Me.TabPageShiftE.Controls.Add(Me.TextBoxMPH3)
        Me.TabPageShiftE.Controls.Add(Me.TextBoxGear3)
        Me.TabPageShiftE.Controls.Add(Me.Label46)
        Me.TabPageShiftE.Controls.Add(Me.TBShiftMapE6)
        Me.TabPageShiftE.Controls.Add(Me.TBShiftMapE2)
        Me.TabPageShiftE.Controls.Add(Me.Label45)
        Me.TabPageShiftE.Controls.Add(Me.TBShiftMapE5)
        Me.TabPageShiftE.Controls.Add(Me.TBShiftMapE1)
        Me.TabPageShiftE.Controls.Add(Me.TBShiftMapED6)
        Me.TabPageShiftE.Controls.Add(Me.Label79)
        Me.TabPageShiftE.Controls.Add(Me.TBShiftMapED2)
        Me.TabPageShiftE.Controls.Add(Me.Label92)
        Me.TabPageShiftE.Controls.Add(Me.TBShiftMapED5)
        Me.TabPageShiftE.Controls.Add(Me.TBShiftMapED1)
        Me.TabPageShiftE.Controls.Add(Me.Panel4)
        Me.TabPageShiftE.Controls.Add(Me.GroupBox46)
        Me.TabPageShiftE.Controls.Add(Me.TBShiftMapED7)
        Me.TabPageShiftE.Controls.Add(Me.TBShiftMapED3)
        Me.TabPageShiftE.Controls.Add(Me.Label78)
        Me.TabPageShiftE.Controls.Add(Me.TBShiftMapED4)
        Me.TabPageShiftE.Controls.Add(Me.TBShiftMapED0)
        Me.TabPageShiftE.Controls.Add(Me.Label76)
        Me.TabPageShiftE.Controls.Add(Me.Label75)
        Me.TabPageShiftE.Controls.Add(Me.Label74)
        Me.TabPageShiftE.Controls.Add(Me.Label71)
        Me.TabPageShiftE.Controls.Add(Me.Label32)
        Me.TabPageShiftE.Controls.Add(Me.TBShiftMapE7)
        Me.TabPageShiftE.Controls.Add(Me.TBShiftMapE3)
        Me.TabPageShiftE.Controls.Add(Me.TBShiftMapE4)
        Me.TabPageShiftE.Controls.Add(Me.TBShiftMapE0)
        Me.TabPageShiftE.Controls.Add(Me.Label39)
        Me.TabPageShiftE.Controls.Add(Me.Label38)
        Me.TabPageShiftE.Controls.Add(Me.ShiftMap2)
        Me.TabPageShiftE.Controls.Add(Me.Label88)
        Me.TabPageShiftE.Controls.Add(Me.Label93)
        Me.TabPageShiftE.Controls.Add(Me.Label94)
        Me.TabPageShiftE.Controls.Add(Me.Label95)
        Me.TabPageShiftE.Controls.Add(Me.LabelAdaptive3)
        Me.TabPageShiftE.Location = New System.Drawing.Point(4, 34)
        Me.TabPageShiftE.Name = "TabPageShiftE"
        Me.TabPageShiftE.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageShiftE.Size = New System.Drawing.Size(1236, 623)
        Me.TabPageShiftE.TabIndex = 8
        Me.TabPageShiftE.Text = "Shift Map E"
        '
        'PB56
        '
        Me.PB56.BackColor = System.Drawing.Color.DimGray
        Me.PB56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB56.Location = New System.Drawing.Point(495, 447)
        Me.PB56.Name = "PB56"
        Me.PB56.Size = New System.Drawing.Size(38, 22)
        Me.PB56.TabIndex = 212
        Me.PB56.TabStop = False
        '
        'PB45
        '
        Me.PB45.BackColor = System.Drawing.Color.DimGray
        Me.PB45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB45.Location = New System.Drawing.Point(495, 424)
        Me.PB45.Name = "PB45"
        Me.PB45.Size = New System.Drawing.Size(38, 22)
        Me.PB45.TabIndex = 211
        Me.PB45.TabStop = False
        '
        'PB34
        '
        Me.PB34.BackColor = System.Drawing.Color.DimGray
        Me.PB34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB34.Location = New System.Drawing.Point(495, 401)
        Me.PB34.Name = "PB34"
        Me.PB34.Size = New System.Drawing.Size(38, 22)
        Me.PB34.TabIndex = 210
        Me.PB34.TabStop = False
        '
        'PB23
        '
        Me.PB23.BackColor = System.Drawing.Color.DimGray
        Me.PB23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB23.Location = New System.Drawing.Point(495, 378)
        Me.PB23.Name = "PB23"
        Me.PB23.Size = New System.Drawing.Size(38, 22)
        Me.PB23.TabIndex = 209
        Me.PB23.TabStop = False
        '
        'PB12
        '
        Me.PB12.BackColor = System.Drawing.Color.DimGray
        Me.PB12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB12.Location = New System.Drawing.Point(495, 355)
        Me.PB12.Name = "PB12"
        Me.PB12.Size = New System.Drawing.Size(38, 22)
        Me.PB12.TabIndex = 208
        Me.PB12.TabStop = False
        '
        'PB65
        '
        Me.PB65.BackColor = System.Drawing.Color.DimGray
        Me.PB65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB65.Location = New System.Drawing.Point(83, 447)
        Me.PB65.Name = "PB65"
        Me.PB65.Size = New System.Drawing.Size(38, 22)
        Me.PB65.TabIndex = 207
        Me.PB65.TabStop = False
        '
        'PB54
        '
        Me.PB54.BackColor = System.Drawing.Color.DimGray
        Me.PB54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB54.Location = New System.Drawing.Point(83, 424)
        Me.PB54.Name = "PB54"
        Me.PB54.Size = New System.Drawing.Size(38, 22)
        Me.PB54.TabIndex = 206
        Me.PB54.TabStop = False
        '
        'PB43
        '
        Me.PB43.BackColor = System.Drawing.Color.DimGray
        Me.PB43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB43.Location = New System.Drawing.Point(83, 401)
        Me.PB43.Name = "PB43"
        Me.PB43.Size = New System.Drawing.Size(38, 22)
        Me.PB43.TabIndex = 205
        Me.PB43.TabStop = False
        '
        'PB32
        '
        Me.PB32.BackColor = System.Drawing.Color.DimGray
        Me.PB32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB32.Location = New System.Drawing.Point(83, 378)
        Me.PB32.Name = "PB32"
        Me.PB32.Size = New System.Drawing.Size(38, 22)
        Me.PB32.TabIndex = 204
        Me.PB32.TabStop = False
        '
        'PB21
        '
        Me.PB21.BackColor = System.Drawing.Color.DimGray
        Me.PB21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB21.Location = New System.Drawing.Point(83, 355)
        Me.PB21.Name = "PB21"
        Me.PB21.Size = New System.Drawing.Size(38, 22)
        Me.PB21.TabIndex = 203
        Me.PB21.TabStop = False
        '
        'Label358
        '
        Me.Label358.AutoSize = True
        Me.Label358.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label358.Location = New System.Drawing.Point(360, 301)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(237, 17)
        Me.Label358.TabIndex = 202
        Me.Label358.Text = "V  e  h  i  c  l  e      S  p  e  e  d"
        '
        'Label306
        '
        Me.Label306.AutoSize = True
        Me.Label306.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label306.Location = New System.Drawing.Point(16, 8)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(22, 289)
        Me.Label306.TabIndex = 201
        Me.Label306.Text = "T" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "h" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "r" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "o" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "t" &
            "t" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "l" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "e " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "P" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "o" &
            "s" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "i" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "t" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "i" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "o" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "n"
        Me.Label306.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TBShiftMapE18
        '
        Me.TBShiftMapE18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapE18.Location = New System.Drawing.Point(699, 446)
        Me.TBShiftMapE18.MaxLength = 3
        Me.TBShiftMapE18.Name = "TBShiftMapE18"
        Me.TBShiftMapE18.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapE18.TabIndex = 138
        Me.TBShiftMapE18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapE14
        '
        Me.TBShiftMapE14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapE14.Location = New System.Drawing.Point(699, 423)
        Me.TBShiftMapE14.MaxLength = 3
        Me.TBShiftMapE14.Name = "TBShiftMapE14"
        Me.TBShiftMapE14.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapE14.TabIndex = 134
        Me.TBShiftMapE14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapE17
        '
        Me.TBShiftMapE17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapE17.Location = New System.Drawing.Point(649, 446)
        Me.TBShiftMapE17.MaxLength = 3
        Me.TBShiftMapE17.Name = "TBShiftMapE17"
        Me.TBShiftMapE17.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapE17.TabIndex = 137
        Me.TBShiftMapE17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapE10
        '
        Me.TBShiftMapE10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapE10.Location = New System.Drawing.Point(699, 400)
        Me.TBShiftMapE10.MaxLength = 3
        Me.TBShiftMapE10.Name = "TBShiftMapE10"
        Me.TBShiftMapE10.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapE10.TabIndex = 130
        Me.TBShiftMapE10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapE19
        '
        Me.TBShiftMapE19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapE19.Location = New System.Drawing.Point(749, 446)
        Me.TBShiftMapE19.MaxLength = 3
        Me.TBShiftMapE19.Name = "TBShiftMapE19"
        Me.TBShiftMapE19.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapE19.TabIndex = 139
        Me.TBShiftMapE19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapE16
        '
        Me.TBShiftMapE16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapE16.Location = New System.Drawing.Point(599, 446)
        Me.TBShiftMapE16.MaxLength = 3
        Me.TBShiftMapE16.Name = "TBShiftMapE16"
        Me.TBShiftMapE16.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapE16.TabIndex = 136
        Me.TBShiftMapE16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapE13
        '
        Me.TBShiftMapE13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapE13.Location = New System.Drawing.Point(649, 423)
        Me.TBShiftMapE13.MaxLength = 3
    End Sub

End Class
