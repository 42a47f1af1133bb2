Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Me.CheckBoxInvertSolA.Name = "CheckBoxInvertSolA"
        Me.CheckBoxInvertSolA.Size = New System.Drawing.Size(93, 19)
        Me.CheckBoxInvertSolA.TabIndex = 3
        Me.CheckBoxInvertSolA.Text = "Invert SOL-A"
        Me.ToolTip1.SetToolTip(Me.CheckBoxInvertSolA, "Invert Solenoid A output when used as a general purpose output function")
        Me.CheckBoxInvertSolA.UseVisualStyleBackColor = True
        '
        'GbSolMinCurrent
        '
        Me.GbSolMinCurrent.Controls.Add(Me.LabelSolHMinCurrent)
        Me.GbSolMinCurrent.Controls.Add(Me.TbSolHMinCurrent)
        Me.GbSolMinCurrent.Controls.Add(Me.LabelSolGMinCurrent)
        Me.GbSolMinCurrent.Controls.Add(Me.TbSolGMinCurrent)
        Me.GbSolMinCurrent.Controls.Add(Me.LabelSolFMinCurrent)
        Me.GbSolMinCurrent.Controls.Add(Me.TbSolFMinCurrent)
        Me.GbSolMinCurrent.Controls.Add(Me.LabelSolEMinCurrent)
        Me.GbSolMinCurrent.Controls.Add(Me.TbSolEMinCurrent)
        Me.GbSolMinCurrent.Controls.Add(Me.LabelSolDMinCurrent)
        Me.GbSolMinCurrent.Controls.Add(Me.TbSolDMinCurrent)
        Me.GbSolMinCurrent.Controls.Add(Me.Label255)
        Me.GbSolMinCurrent.Controls.Add(Me.LabelSolCMinCurrent)
        Me.GbSolMinCurrent.Controls.Add(Me.TbSolCMinCurrent)
        Me.GbSolMinCurrent.Controls.Add(Me.LabelSolBMinCurrent)
        Me.GbSolMinCurrent.Controls.Add(Me.TbSolBMinCurrent)
        Me.GbSolMinCurrent.Controls.Add(Me.LabelSolAMinCurrent)
        Me.GbSolMinCurrent.Controls.Add(Me.TbSolAMinCurrent)
        Me.GbSolMinCurrent.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GbSolMinCurrent.Location = New System.Drawing.Point(647, 7)
        Me.GbSolMinCurrent.Name = "GbSolMinCurrent"
        Me.GbSolMinCurrent.Size = New System.Drawing.Size(150, 400)
        Me.GbSolMinCurrent.TabIndex = 118
        Me.GbSolMinCurrent.TabStop = False
        Me.GbSolMinCurrent.Text = "SOLx min Current"
        '
        'LabelSolHMinCurrent
        '
        Me.LabelSolHMinCurrent.AutoSize = True
        Me.LabelSolHMinCurrent.Location = New System.Drawing.Point(4, 256)
        Me.LabelSolHMinCurrent.Name = "LabelSolHMinCurrent"
        Me.LabelSolHMinCurrent.Size = New System.Drawing.Size(78, 15)
        Me.LabelSolHMinCurrent.TabIndex = 16
        Me.LabelSolHMinCurrent.Text = "Solenoid H ="
        '
        'TbSolHMinCurrent
        '
        Me.TbSolHMinCurrent.Location = New System.Drawing.Point(86, 254)
        Me.TbSolHMinCurrent.Name = "TbSolHMinCurrent"
        Me.TbSolHMinCurrent.Size = New System.Drawing.Size(51, 21)
        Me.TbSolHMinCurrent.TabIndex = 15
        Me.TbSolHMinCurrent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TbSolHMinCurrent, "Minimum current value for open circuit detection validation when solenoid is comm" & _
        "anded on." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A value of 0mA will disable open circuit detection. Maximum value is " & _
        "255mA. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TbSolHMinCurrent.WordWrap = False
        '
        'LabelSolGMinCurrent
        '
        Me.LabelSolGMinCurrent.AutoSize = True
        Me.LabelSolGMinCurrent.Location = New System.Drawing.Point(4, 234)
        Me.LabelSolGMinCurrent.Name = "LabelSolGMinCurrent"
        Me.LabelSolGMinCurrent.Size = New System.Drawing.Size(78, 15)
        Me.LabelSolGMinCurrent.TabIndex = 14
        Me.LabelSolGMinCurrent.Text = "Solenoid G ="
        '
        'TbSolGMinCurrent
        '
        Me.TbSolGMinCurrent.Location = New System.Drawing.Point(86, 232)
        Me.TbSolGMinCurrent.Name = "TbSolGMinCurrent"
        Me.TbSolGMinCurrent.Size = New System.Drawing.Size(51, 21)
        Me.TbSolGMinCurrent.TabIndex = 13
        Me.TbSolGMinCurrent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TbSolGMinCurrent, "Minimum current value for open circuit detection validation when solenoid is comm" & _
        "anded on." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A value of 0mA will disable open circuit detection. Maximum value is " & _
        "255mA. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TbSolGMinCurrent.WordWrap = False
        '
        'LabelSolFMinCurrent
        '
        Me.LabelSolFMinCurrent.AutoSize = True
        Me.LabelSolFMinCurrent.Location = New System.Drawing.Point(4, 213)
        Me.LabelSolFMinCurrent.Name = "LabelSolFMinCurrent"
        Me.LabelSolFMinCurrent.Size = New System.Drawing.Size(76, 15)
        Me.LabelSolFMinCurrent.TabIndex = 12
        Me.LabelSolFMinCurrent.Text = "Solenoid F ="
        '
        'TbSolFMinCurrent
        '
        Me.TbSolFMinCurrent.Location = New System.Drawing.Point(86, 210)
        Me.TbSolFMinCurrent.Name = "TbSolFMinCurrent"
        Me.TbSolFMinCurrent.Size = New System.Drawing.Size(51, 21)
        Me.TbSolFMinCurrent.TabIndex = 11
        Me.TbSolFMinCurrent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TbSolFMinCurrent, "Minimum current value for open circuit detection validation when solenoid is comm" & _
        "anded on." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A value of 0mA will disable open circuit detection. Maximum value is " & _
        "255mA. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TbSolFMinCurrent.WordWrap = False
        '
        'LabelSolEMinCurrent
        '
        Me.LabelSolEMinCurrent.AutoSize = True
        Me.LabelSolEMinCurrent.Location = New System.Drawing.Point(4, 190)
        Me.LabelSolEMinCurrent.Name = "LabelSolEMinCurrent"
        Me.LabelSolEMinCurrent.Size = New System.Drawing.Size(77, 15)
        Me.LabelSolEMinCurrent.TabIndex = 10
        Me.LabelSolEMinCurrent.Text = "Solenoid E ="
        '
        'TbSolEMinCurrent
        '
        Me.TbSolEMinCurrent.Location = New System.Drawing.Point(86, 188)
        Me.TbSolEMinCurrent.Name = "TbSolEMinCurrent"
        Me.TbSolEMinCurrent.Size = New System.Drawing.Size(51, 21)
        Me.TbSolEMinCurrent.TabIndex = 9
        Me.TbSolEMinCurrent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TbSolEMinCurrent, "Minimum current value for open circuit detection validation when solenoid is comm" & _
        "anded on." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A value of 0mA will disable open circuit detection. Maximum value is " & _
        "255mA. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TbSolEMinCurrent.WordWrap = False
        '
        'LabelSolDMinCurrent
        '
        Me.LabelSolDMinCurrent.AutoSize = True
        Me.LabelSolDMinCurrent.Location = New System.Drawing.Point(4, 168)
        Me.LabelSolDMinCurrent.Name = "LabelSolDMinCurrent"
        Me.LabelSolDMinCurrent.Size = New System.Drawing.Size(78, 15)
        Me.LabelSolDMinCurrent.TabIndex = 8
        Me.LabelSolDMinCurrent.Text = "Solenoid D ="
        '
        'TbSolDMinCurrent
        '
        Me.TbSolDMinCurrent.Location = New System.Drawing.Point(86, 166)
        Me.TbSolDMinCurrent.Name = "TbSolDMinCurrent"
        Me.TbSolDMinCurrent.Size = New System.Drawing.Size(51, 21)
        Me.TbSolDMinCurrent.TabIndex = 7
        Me.TbSolDMinCurrent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TbSolDMinCurrent, "Minimum current value for open circuit detection validation when solenoid is comm" & _
        "anded on." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A value of 0mA will disable open circuit detection. Maximum value is " & _
        "255mA. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TbSolDMinCurrent.WordWrap = False
        '
        'Label255
        '
        Me.Label255.AutoSize = True
        Me.Label255.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label255.Location = New System.Drawing.Point(5, 27)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(138, 39)
        Me.Label255.TabIndex = 2
        Me.Label255.Text = "Open circuit detected when" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "solenoid on and current is" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "below min current value."
        '
        'LabelSolCMinCurrent
        '
        Me.LabelSolCMinCurrent.AutoSize = True
        Me.LabelSolCMinCurrent.Location = New System.Drawing.Point(4, 147)
        Me.LabelSolCMinCurrent.Name = "LabelSolCMinCurrent"
        Me.LabelSolCMinCurrent.Size = New System.Drawing.Size(77, 15)
        Me.LabelSolCMinCurrent.TabIndex = 6
        Me.LabelSolCMinCurrent.Text = "Solenoid C ="
        '
        'TbSolCMinCurrent
        '
        Me.TbSolCMinCurrent.Location = New System.Drawing.Point(86, 144)
        Me.TbSolCMinCurrent.Name = "TbSolCMinCurrent"
        Me.TbSolCMinCurrent.Size = New System.Drawing.Size(51, 21)
        Me.TbSolCMinCurrent.TabIndex = 5
        Me.TbSolCMinCurrent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TbSolCMinCurrent, "Minimum current value for open circuit detection validation when solenoid is comm" & _
        "anded on." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A value of 0mA will disable open circuit detection. Maximum value is " & _
        "255mA. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TbSolCMinCurrent.WordWrap = False
        '
        'LabelSolBMinCurrent
        '
        Me.LabelSolBMinCurrent.AutoSize = True
        Me.LabelSolBMinCurrent.Location = New System.Drawing.Point(4, 124)
        Me.LabelSolBMinCurrent.Name = "LabelSolBMinCurrent"
        Me.LabelSolBMinCurrent.Size = New System.Drawing.Size(77, 15)
        Me.LabelSolBMinCurrent.TabIndex = 4
        Me.LabelSolBMinCurrent.Text = "Solenoid B ="
        '
        'TbSolBMinCurrent
        '
        Me.TbSolBMinCurrent.Location = New System.Drawing.Point(86, 122)
        Me.TbSolBMinCurrent.Name = "TbSolBMinCurrent"
        Me.TbSolBMinCurrent.Size = New System.Drawing.Size(51, 21)
        Me.TbSolBMinCurrent.TabIndex = 3
        Me.TbSolBMinCurrent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TbSolBMinCurrent, "Minimum current value for open circuit detection validation when solenoid is comm" & _
        "anded on." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A value of 0mA will disable open circuit detection. Maximum value is " & _
        "255mA. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TbSolBMinCurrent.WordWrap = False
        '
        'LabelSolAMinCurrent
        '
        Me.LabelSolAMinCurrent.AutoSize = True
        Me.LabelSolAMinCurrent.Location = New System.Drawing.Point(4, 102)
        Me.LabelSolAMinCurrent.Name = "LabelSolAMinCurrent"
        Me.LabelSolAMinCurrent.Size = New System.Drawing.Size(76, 15)
        Me.LabelSolAMinCurrent.TabIndex = 2
        Me.LabelSolAMinCurrent.Text = "Solenoid A ="
        '
        'TbSolAMinCurrent
        '
        Me.TbSolAMinCurrent.Location = New System.Drawing.Point(86, 100)
        Me.TbSolAMinCurrent.Name = "TbSolAMinCurrent"
        Me.TbSolAMinCurrent.Size = New System.Drawing.Size(51, 21)
        Me.TbSolAMinCurrent.TabIndex = 1
        Me.TbSolAMinCurrent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TbSolAMinCurrent, "Minimum current value for open circuit detection validation when solenoid is comm" & _
        "anded on." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A value of 0mA will disable open circuit detection. Maximum value is " & _
        "255mA. ")
        Me.TbSolAMinCurrent.WordWrap = False
        '
        'GroupBoxSolNeutral
        '
        Me.GroupBoxSolNeutral.Controls.Add(Me.PanelEFGneutral)
        Me.GroupBoxSolNeutral.Controls.Add(Me.CheckBoxNeutralD)
        Me.GroupBoxSolNeutral.Controls.Add(Me.CheckBoxNeutralC)
        Me.GroupBoxSolNeutral.Controls.Add(Me.CheckBox141)
        Me.GroupBoxSolNeutral.Controls.Add(Me.CheckBox142)
        Me.GroupBoxSolNeutral.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxSolNeutral.Location = New System.Drawing.Point(224, 326)
        Me.GroupBoxSolNeutral.Name = "GroupBoxSolNeutral"
        Me.GroupBoxSolNeutral.Size = New System.Drawing.Size(100, 155)
        Me.GroupBoxSolNeutral.TabIndex = 28
        Me.GroupBoxSolNeutral.TabStop = False
        Me.GroupBoxSolNeutral.Text = "Neutral Gear"
        '
        'PanelEFGneutral
        '
        Me.PanelEFGneutral.Controls.Add(Me.CheckBoxNeutralH)
        Me.PanelEFGneutral.Controls.Add(Me.CheckBoxNeutralF)
        Me.PanelEFGneutral.Controls.Add(Me.CheckBoxNeutralE)
        Me.PanelEFGneutral.Controls.Add(Me.CheckBoxNeutralG)
        Me.PanelEFGneutral.Location = New System.Drawing.Point(1, 83)
        Me.PanelEFGneutral.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelEFGneutral.Name = "PanelEFGneutral"
        Me.PanelEFGneutral.Size = New System.Drawing.Size(97, 70)
        Me.PanelEFGneutral.TabIndex = 19
        '
        'CheckBoxNeutralH
        '
        Me.CheckBoxNeutralH.AutoSize = True
        Me.CheckBoxNeutralH.Location = New System.Drawing.Point(9, 51)
        Me.CheckBoxNeutralH.Name = "CheckBoxNeutralH"
        Me.CheckBoxNeutralH.Size = New System.Drawing.Size(87, 19)
        Me.CheckBoxNeutralH.TabIndex = 19
        Me.CheckBoxNeutralH.Text = "Solenoid H"
        Me.CheckBoxNeutralH.UseVisualStyleBackColor = True
        '
        'CheckBoxNeutralF
        '
        Me.CheckBoxNeutralF.AutoSize = True
        Me.CheckBoxNeutralF.Location = New System.Drawing.Point(9, 17)
        Me.CheckBoxNeutralF.Name = "CheckBoxNeutralF"
        Me.CheckBoxNeutralF.Size = New System.Drawing.Size(85, 19)
        Me.CheckBoxNeutralF.TabIndex = 18
        Me.CheckBoxNeutralF.Text = "Solenoid F"
        Me.CheckBoxNeutralF.UseVisualStyleBackColor = True
        '
        'CheckBoxNeutralE
        '
        Me.CheckBoxNeutralE.AutoSize = True
        Me.CheckBoxNeutralE.Location = New System.Drawing.Point(9, 0)
        Me.CheckBoxNeutralE.Name = "CheckBoxNeutralE"
        Me.CheckBoxNeutralE.Size = New System.Drawing.Size(86, 19)
        Me.CheckBoxNeutralE.TabIndex = 17
        Me.CheckBoxNeutralE.Text = "Solenoid E"
        Me.CheckBoxNeutralE.UseVisualStyleBackColor = True
        '
        'CheckBoxNeutralG
        '
        Me.CheckBoxNeutralG.AutoSize = True
        Me.CheckBoxNeutralG.Location = New System.Drawing.Point(9, 34)
        Me.CheckBoxNeutralG.Name = "CheckBoxNeutralG"
        Me.CheckBoxNeutralG.Size = New System.Drawing.Size(87, 19)
        Me.CheckBoxNeutralG.TabIndex = 16
        Me.CheckBoxNeutralG.Text = "Solenoid G"
        Me.CheckBoxNeutralG.UseVisualStyleBackColor = True
        '
        'CheckBoxNeutralD
        '
        Me.CheckBoxNeutralD.AutoSize = True
        Me.CheckBoxNeutralD.Location = New System.Drawing.Point(10, 66)
        Me.CheckBoxNeutralD.Name = "CheckBoxNeutralD"
        Me.CheckBoxNeutralD.Size = New System.Drawing.Size(87, 19)
        Me.CheckBoxNeutralD.TabIndex = 6
        Me.CheckBoxNeutralD.Text = "Solenoid D"
        Me.CheckBoxNeutralD.UseVisualStyleBackColor = True
        '
        'CheckBoxNeutralC
        '
        Me.CheckBoxNeutralC.AutoSize = True
        Me.CheckBoxNeutralC.Location = New System.Drawing.Point(10, 49)
        Me.CheckBoxNeutralC.Name = "CheckBoxNeutralC"
        Me.CheckBoxNeutralC.Size = New System.Drawing.Size(86, 19)
        Me.CheckBoxNeutralC.TabIndex = 5
        Me.CheckBoxNeutralC.Text = "Solenoid C"
        Me.CheckBoxNeutralC.UseVisualStyleBackColor = True
        '
        'CheckBox141
        '
        Me.CheckBox141.AutoSize = True
        Me.CheckBox141.Location = New System.Drawing.Point(10, 31)
        Me.CheckBox141.Name = "CheckBox141"
        Me.CheckBox141.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox141.TabIndex = 4
        Me.CheckBox141.Text = "Solenoid B"
        Me.CheckBox141.UseVisualStyleBackColor = True
        '
        'CheckBox142
        '
        Me.CheckBox142.AutoSize = True
        Me.CheckBox142.Location = New System.Drawing.Point(10, 14)
        Me.CheckBox142.Name = "CheckBox142"
        Me.CheckBox142.Size = New System.Drawing.Size(85, 19)
        Me.CheckBox142.TabIndex = 3
        Me.CheckBox142.Text = "Solenoid A"
        Me.CheckBox142.UseVisualStyleBackColor = True
        '
        'GroupBoxSolPark
        '
        Me.GroupBoxSolPark.Controls.Add(Me.PanelEFGpark)
        Me.GroupBoxSolPark.Controls.Add(Me.CheckBoxParkD)
        Me.GroupBoxSolPark.Controls.Add(Me.CheckBoxParkC)
        Me.GroupBoxSolPark.Controls.Add(Me.CheckBox134)
        Me.GroupBoxSolPark.Controls.Add(Me.CheckBox135)
        Me.GroupBoxSolPark.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxSolPark.Location = New System.Drawing.Point(224, 166)
        Me.GroupBoxSolPark.Name = "GroupBoxSolPark"
        Me.GroupBoxSolPark.Size = New System.Drawing.Size(100, 155)
        Me.GroupBoxSolPark.TabIndex = 27
        Me.GroupBoxSolPark.TabStop = False
        Me.GroupBoxSolPark.Text = "Park Gear"
        '
        'PanelEFGpark
        '
        Me.PanelEFGpark.Controls.Add(Me.CheckBoxParkH)
        Me.PanelEFGpark.Controls.Add(Me.CheckBoxParkF)
        Me.PanelEFGpark.Controls.Add(Me.CheckBoxParkE)
        Me.PanelEFGpark.Controls.Add(Me.CheckBoxParkG)
        Me.PanelEFGpark.Location = New System.Drawing.Point(1, 83)
        Me.PanelEFGpark.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelEFGpark.Name = "PanelEFGpark"
        Me.PanelEFGpark.Size = New System.Drawing.Size(97, 70)
        Me.PanelEFGpark.TabIndex = 19
        '
        'CheckBoxParkH
        '
        Me.CheckBoxParkH.AutoSize = True
        Me.CheckBoxParkH.Location = New System.Drawing.Point(9, 51)
        Me.CheckBoxParkH.Name = "CheckBoxParkH"
        Me.CheckBoxParkH.Size = New System.Drawing.Size(87, 19)
        Me.CheckBoxParkH.TabIndex = 19
        Me.CheckBoxParkH.Text = "Solenoid H"
        Me.CheckBoxParkH.UseVisualStyleBackColor = True
        '
        'CheckBoxParkF
        '
        Me.CheckBoxParkF.AutoSize = True
        Me.CheckBoxParkF.Location = New System.Drawing.Point(9, 17)
        Me.CheckBoxParkF.Name = "CheckBoxParkF"
        Me.CheckBoxParkF.Size = New System.Drawing.Size(85, 19)
        Me.CheckBoxParkF.TabIndex = 18
        Me.CheckBoxParkF.Text = "Solenoid F"
        Me.CheckBoxParkF.UseVisualStyleBackColor = True
        '
        'CheckBoxParkE
        '
        Me.CheckBoxParkE.AutoSize = True
        Me.CheckBoxParkE.Location = New System.Drawing.Point(9, 0)
        Me.CheckBoxParkE.Name = "CheckBoxParkE"
        Me.CheckBoxParkE.Size = New System.Drawing.Size(86, 19)
        Me.CheckBoxParkE.TabIndex = 17
        Me.CheckBoxParkE.Text = "Solenoid E"
        Me.CheckBoxParkE.UseVisualStyleBackColor = True
        '
        'CheckBoxParkG
        '
        Me.CheckBoxParkG.AutoSize = True
        Me.CheckBoxParkG.Location = New System.Drawing.Point(9, 34)
        Me.CheckBoxParkG.Name = "CheckBoxParkG"
        Me.CheckBoxParkG.Size = New System.Drawing.Size(87, 19)
        Me.CheckBoxParkG.TabIndex = 16
        Me.CheckBoxParkG.Text = "Solenoid G"
        Me.CheckBoxParkG.UseVisualStyleBackColor = True
        '
        'CheckBoxParkD
        '
        Me.CheckBoxParkD.AutoSize = True
        Me.CheckBoxParkD.Location = New System.Drawing.Point(10, 66)
        Me.CheckBoxParkD.Name = "CheckBoxParkD"
        Me.CheckBoxParkD.Size = New System.Drawing.Size(87, 19)
        Me.CheckBoxParkD.TabIndex = 6
        Me.CheckBoxParkD.Text = "Solenoid D"
        Me.CheckBoxParkD.UseVisualStyleBackColor = True
        '
        'CheckBoxParkC
        '
        Me.CheckBoxParkC.AutoSize = True
        Me.CheckBoxParkC.Location = New System.Drawing.Point(10, 49)
        Me.CheckBoxParkC.Name = "CheckBoxParkC"
        Me.CheckBoxParkC.Size = New System.Drawing.Size(86, 19)
        Me.CheckBoxParkC.TabIndex = 5
        Me.CheckBoxParkC.Text = "Solenoid C"
        Me.CheckBoxParkC.UseVisualStyleBackColor = True
        '
        'CheckBox134
        '
        Me.CheckBox134.AutoSize = True
        Me.CheckBox134.Location = New System.Drawing.Point(10, 31)
        Me.CheckBox134.Name = "CheckBox134"
        Me.CheckBox134.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox134.TabIndex = 4
        Me.CheckBox134.Text = "Solenoid B"
        Me.CheckBox134.UseVisualStyleBackColor = True
        '
        'CheckBox135
        '
        Me.CheckBox135.AutoSize = True
        Me.CheckBox135.Location = New System.Drawing.Point(10, 14)
        Me.CheckBox135.Name = "CheckBox135"
        Me.CheckBox135.Size = New System.Drawing.Size(85, 19)
        Me.CheckBox135.TabIndex = 3
        Me.CheckBox135.Text = "Solenoid A"
        Me.CheckBox135.UseVisualStyleBackColor = True
        '
        'GroupBoxDOx
        '
        Me.GroupBoxDOx.Controls.Add(Me.GroupBoxDO4)
        Me.GroupBoxDOx.Controls.Add(Me.GroupBoxDO3)
        Me.GroupBoxDOx.Controls.Add(Me.GroupBoxDO2)
        Me.GroupBoxDOx.Controls.Add(Me.GroupBoxDO1)
        Me.GroupBoxDOx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxDOx.Location = New System.Drawing.Point(490, 7)
        Me.GroupBoxDOx.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxDOx.Name = "GroupBoxDOx"
        Me.GroupBoxDOx.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxDOx.Size = New System.Drawing.Size(150, 400)
        Me.GroupBoxDOx.TabIndex = 26
        Me.GroupBoxDOx.TabStop = False
        Me.GroupBoxDOx.Text = "DOx Config"
        '
        'GroupBoxDO4
        '
        Me.GroupBoxDO4.Controls.Add(Me.ComboBoxDO4)
        Me.GroupBoxDO4.Location = New System.Drawing.Point(7, 148)
        Me.GroupBoxDO4.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxDO4.Name = "GroupBoxDO4"
        Me.GroupBoxDO4.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxDO4.Size = New System.Drawing.Size(134, 42)
        Me.GroupBoxDO4.TabIndex = 13
        Me.GroupBoxDO4.TabStop = False
        Me.GroupBoxDO4.Text = "DO4 Type"
        '
        'ComboBoxDO4
        '
        Me.ComboBoxDO4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDO4.FormattingEnabled = True
        Me.ComboBoxDO4.Location = New System.Drawing.Point(3, 17)
        Me.ComboBoxDO4.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxDO4.Name = "ComboBoxDO4"
        Me.ComboBoxDO4.Size = New System.Drawing.Size(128, 23)
        Me.ComboBoxDO4.TabIndex = 6
        '
        'GroupBoxDO3
        '
        Me.GroupBoxDO3.Controls.Add(Me.ComboBoxDO3)
        Me.GroupBoxDO3.Location = New System.Drawing.Point(7, 104)
        Me.GroupBoxDO3.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxDO3.Name = "GroupBoxDO3"
        Me.GroupBoxDO3.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxDO3.Size = New System.Drawing.Size(134, 42)
        Me.GroupBoxDO3.TabIndex = 12
        Me.GroupBoxDO3.TabStop = False
        Me.GroupBoxDO3.Text = "DO3 Type"
        '
        'ComboBoxDO3
        '
        Me.ComboBoxDO3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDO3.FormattingEnabled = True
        Me.ComboBoxDO3.Location = New System.Drawing.Point(3, 17)
        Me.ComboBoxDO3.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxDO3.Name = "ComboBoxDO3"
        Me.ComboBoxDO3.Size = New System.Drawing.Size(128, 23)
        Me.ComboBoxDO3.TabIndex = 6
        '
        'GroupBoxDO2
        '
        Me.GroupBoxDO2.Controls.Add(Me.ComboBoxDO2)
        Me.GroupBoxDO2.Location = New System.Drawing.Point(7, 60)
        Me.GroupBoxDO2.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxDO2.Name = "GroupBoxDO2"
        Me.GroupBoxDO2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxDO2.Size = New System.Drawing.Size(134, 42)
        Me.GroupBoxDO2.TabIndex = 11
        Me.GroupBoxDO2.TabStop = False
        Me.GroupBoxDO2.Text = "DO2 Type"
        '
        'ComboBoxDO2
        '
        Me.ComboBoxDO2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDO2.FormattingEnabled = True
        Me.ComboBoxDO2.Location = New System.Drawing.Point(3, 17)
        Me.ComboBoxDO2.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxDO2.Name = "ComboBoxDO2"
        Me.ComboBoxDO2.Size = New System.Drawing.Size(128, 23)
        Me.ComboBoxDO2.TabIndex = 6
        '
        'GroupBoxDO1
        '
        Me.GroupBoxDO1.Controls.Add(Me.ComboBoxDO1)
        Me.GroupBoxDO1.Location = New System.Drawing.Point(7, 15)
        Me.GroupBoxDO1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxDO1.Name = "GroupBoxDO1"
        Me.GroupBoxDO1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxDO1.Size = New System.Drawing.Size(134, 43)
        Me.GroupBoxDO1.TabIndex = 10
        Me.GroupBoxDO1.TabStop = False
        Me.GroupBoxDO1.Text = "DO1 Type"
        '
        'ComboBoxDO1
        '
        Me.ComboBoxDO1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDO1.FormattingEnabled = True
        Me.ComboBoxDO1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ComboBoxDO1.Location = New System.Drawing.Point(3, 17)
        Me.ComboBoxDO1.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxDO1.Name = "ComboBoxDO1"
        Me.ComboBoxDO1.Size = New System.Drawing.Size(128, 23)
        Me.ComboBoxDO1.TabIndex = 6
        '
        'GroupBoxSOLx
        '
        Me.GroupBoxSOLx.Controls.Add(Me.GroupBoxSolH)
        Me.GroupBoxSOLx.Controls.Add(Me.GroupBoxSolG)
        Me.GroupBoxSOLx.Controls.Add(Me.GroupBoxSolF)
        Me.GroupBoxSOLx.Controls.Add(Me.GroupBoxSolE)
        Me.GroupBoxSOLx.Controls.Add(Me.GroupBoxSolD)
        Me.GroupBoxSOLx.Controls.Add(Me.GroupBoxSolC)
        Me.GroupBoxSOLx.Controls.Add(Me.GroupBoxSolB)
        Me.GroupBoxSOLx.Controls.Add(Me.GroupBoxSolA)
        Me.GroupBoxSOLx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxSOLx.Location = New System.Drawing.Point(333, 7)
        Me.GroupBoxSOLx.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxSOLx.Name = "GroupBoxSOLx"
        Me.GroupBoxSOLx.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxSOLx.Size = New System.Drawing.Size(150, 400)
        Me.GroupBoxSOLx.TabIndex = 24
        Me.GroupBoxSOLx.TabStop = False
        Me.GroupBoxSOLx.Text = "SOLx Config"
        '
        'GroupBoxSolH
        '
        Me.GroupBoxSolH.Controls.Add(Me.ComboBoxSolHConfig)
        Me.GroupBoxSolH.Location = New System.Drawing.Point(7, 327)
        Me.GroupBoxSolH.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxSolH.Name = "GroupBoxSolH"
        Me.GroupBoxSolH.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxSolH.Size = New System.Drawing.Size(134, 42)
        Me.GroupBoxSolH.TabIndex = 17
        Me.GroupBoxSolH.TabStop = False
        Me.GroupBoxSolH.Text = "Solenoid H"
        '
        'ComboBoxSolHConfig
        '
        Me.ComboBoxSolHConfig.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSolHConfig.FormattingEnabled = True
        Me.ComboBoxSolHConfig.Location = New System.Drawing.Point(3, 17)
        Me.ComboBoxSolHConfig.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxSolHConfig.Name = "ComboBoxSolHConfig"
        Me.ComboBoxSolHConfig.Size = New System.Drawing.Size(128, 23)
        Me.ComboBoxSolHConfig.TabIndex = 6
        '
        'GroupBoxSolG
        '
        Me.GroupBoxSolG.Controls.Add(Me.ComboBoxSolGConfig)
        Me.GroupBoxSolG.Location = New System.Drawing.Point(7, 280)
        Me.GroupBoxSolG.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxSolG.Name = "GroupBoxSolG"
        Me.GroupBoxSolG.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxSolG.Size = New System.Drawing.Size(134, 42)
        Me.GroupBoxSolG.TabIndex = 16
        Me.GroupBoxSolG.TabStop = False
        Me.GroupBoxSolG.Text = "Solenoid G"
        '
        'ComboBoxSolGConfig
        '
        Me.ComboBoxSolGConfig.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSolGConfig.FormattingEnabled = True
        Me.ComboBoxSolGConfig.Location = New System.Drawing.Point(3, 17)
        Me.ComboBoxSolGConfig.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxSolGConfig.Name = "ComboBoxSolGConfig"
        Me.ComboBoxSolGConfig.Size = New System.Drawing.Size(128, 23)
        Me.ComboBoxSolGConfig.TabIndex = 6
        '
        'GroupBoxSolF
        '
        Me.GroupBoxSolF.Controls.Add(Me.ComboBoxSolFConfig)
        Me.GroupBoxSolF.Location = New System.Drawing.Point(7, 236)
        Me.GroupBoxSolF.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxSolF.Name = "GroupBoxSolF"
        Me.GroupBoxSolF.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxSolF.Size = New System.Drawing.Size(134, 42)
        Me.GroupBoxSolF.TabIndex = 15
        Me.GroupBoxSolF.TabStop = False
        Me.GroupBoxSolF.Text = "Solenoid F"
        '
        'ComboBoxSolFConfig
        '
        Me.ComboBoxSolFConfig.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSolFConfig.FormattingEnabled = True
        Me.ComboBoxSolFConfig.Location = New System.Drawing.Point(3, 17)
        Me.ComboBoxSolFConfig.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxSolFConfig.Name = "ComboBoxSolFConfig"
        Me.ComboBoxSolFConfig.Size = New System.Drawing.Size(128, 23)
        Me.ComboBoxSolFConfig.TabIndex = 6
        '
        'GroupBoxSolE
        '
        Me.GroupBoxSolE.Controls.Add(Me.ComboBoxSolEConfig)
        Me.GroupBoxSolE.Location = New System.Drawing.Point(7, 193)
        Me.GroupBoxSolE.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxSolE.Name = "GroupBoxSolE"
        Me.GroupBoxSolE.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxSolE.Size = New System.Drawing.Size(134, 42)
        Me.GroupBoxSolE.TabIndex = 14
        Me.GroupBoxSolE.TabStop = False
        Me.GroupBoxSolE.Text = "Solenoid E"
        '
        'ComboBoxSolEConfig
        '
        Me.ComboBoxSolEConfig.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSolEConfig.FormattingEnabled = True
        Me.ComboBoxSolEConfig.Location = New System.Drawing.Point(3, 17)
        Me.ComboBoxSolEConfig.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxSolEConfig.Name = "ComboBoxSolEConfig"
        Me.ComboBoxSolEConfig.Size = New System.Drawing.Size(128, 23)
        Me.ComboBoxSolEConfig.TabIndex = 6
        '
        'GroupBoxSolD
        '
        Me.GroupBoxSolD.Controls.Add(Me.ComboBoxSolDConfig)
        Me.GroupBoxSolD.Location = New System.Drawing.Point(7, 148)
        Me.GroupBoxSolD.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxSolD.Name = "GroupBoxSolD"
        Me.GroupBoxSolD.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxSolD.Size = New System.Drawing.Size(134, 42)
        Me.GroupBoxSolD.TabIndex = 13
        Me.GroupBoxSolD.TabStop = False
        Me.GroupBoxSolD.Text = "Solenoid D"
        '
        'ComboBoxSolDConfig
        '
        Me.ComboBoxSolDConfig.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSolDConfig.FormattingEnabled = True
        Me.ComboBoxSolDConfig.Location = New System.Drawing.Point(3, 17)
        Me.ComboBoxSolDConfig.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxSolDConfig.Name = "ComboBoxSolDConfig"
        Me.ComboBoxSolDConfig.Size = New System.Drawing.Size(128, 23)
        Me.ComboBoxSolDConfig.TabIndex = 6
        '
        'GroupBoxSolC
        '
        Me.GroupBoxSolC.Controls.Add(Me.ComboBoxSolCConfig)
        Me.GroupBoxSolC.Location = New System.Drawing.Point(7, 104)
        Me.GroupBoxSolC.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxSolC.Name = "GroupBoxSolC"
        Me.GroupBoxSolC.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxSolC.Size = New System.Drawing.Size(134, 42)
        Me.GroupBoxSolC.TabIndex = 12
        Me.GroupBoxSolC.TabStop = False
        Me.GroupBoxSolC.Text = "Solenoid C"
        '
        'ComboBoxSolCConfig
        '
        Me.ComboBoxSolCConfig.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSolCConfig.FormattingEnabled = True
        Me.ComboBoxSolCConfig.Location = New System.Drawing.Point(3, 17)
        Me.ComboBoxSolCConfig.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxSolCConfig.Name = "ComboBoxSolCConfig"
        Me.ComboBoxSolCConfig.Size = New System.Drawing.Size(128, 23)
        Me.ComboBoxSolCConfig.TabIndex = 6
        '
        'GroupBoxSolB
        '
        Me.GroupBoxSolB.Controls.Add(Me.ComboBoxSolBConfig)
        Me.GroupBoxSolB.Location = New System.Drawing.Point(7, 60)
        Me.GroupBoxSolB.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxSolB.Name = "GroupBoxSolB"
        Me.GroupBoxSolB.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxSolB.Size = New System.Drawing.Size(134, 42)
        Me.GroupBoxSolB.TabIndex = 11
        Me.GroupBoxSolB.TabStop = False
        Me.GroupBoxSolB.Text = "Solenoid B"
        '
        'ComboBoxSolBConfig
        '
        Me.ComboBoxSolBConfig.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSolBConfig.FormattingEnabled = True
        Me.ComboBoxSolBConfig.Location = New System.Drawing.Point(3, 17)
        Me.ComboBoxSolBConfig.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxSolBConfig.Name = "ComboBoxSolBConfig"
        Me.ComboBoxSolBConfig.Size = New System.Drawing.Size(128, 23)
        Me.ComboBoxSolBConfig.TabIndex = 6
        '
        'GroupBoxSolA
        '
        Me.GroupBoxSolA.Controls.Add(Me.ComboBoxSolAConfig)
        Me.GroupBoxSolA.Location = New System.Drawing.Point(7, 15)
        Me.GroupBoxSolA.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxSolA.Name = "GroupBoxSolA"
        Me.GroupBoxSolA.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxSolA.Size = New System.Drawing.Size(134, 43)
        Me.GroupBoxSolA.TabIndex = 10
        Me.GroupBoxSolA.TabStop = False
        Me.GroupBoxSolA.Text = "Solenoid A"
        '
        'ComboBoxSolAConfig
        '
        Me.ComboBoxSolAConfig.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSolAConfig.FormattingEnabled = True
        Me.ComboBoxSolAConfig.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ComboBoxSolAConfig.Location = New System.Drawing.Point(3, 17)
        Me.ComboBoxSolAConfig.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxSolAConfig.Name = "ComboBoxSolAConfig"
        Me.ComboBoxSolAConfig.Size = New System.Drawing.Size(128, 23)
        Me.ComboBoxSolAConfig.TabIndex = 6
        '
        'GroupBoxSol1st
        '
        Me.GroupBoxSol1st.Controls.Add(Me.PanelEFG1)
        Me.GroupBoxSol1st.Controls.Add(Me.CheckBox1stD)
        Me.GroupBoxSol1st.Controls.Add(Me.CheckBox1stC)
        Me.GroupBoxSol1st.Controls.Add(Me.CheckBox18)
        Me.GroupBoxSol1st.Controls.Add(Me.CheckBox15)
        Me.GroupBoxSol1st.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxSol1st.Location = New System.Drawing.Point(6, 6)
        Me.GroupBoxSol1st.Name = "GroupBoxSol1st"
        Me.GroupBoxSol1st.Size = New System.Drawing.Size(100, 155)
        Me.GroupBoxSol1st.TabIndex = 4
        Me.GroupBoxSol1st.TabStop = False
        Me.GroupBoxSol1st.Text = "First Gear"
        '
        'PanelEFG1
        '
        Me.PanelEFG1.Controls.Add(Me.CheckBox1stH)
        Me.PanelEFG1.Controls.Add(Me.CheckBox1stF)
        Me.PanelEFG1.Controls.Add(Me.CheckBox1stE)
        Me.PanelEFG1.Controls.Add(Me.CheckBox1stG)
        Me.PanelEFG1.Location = New System.Drawing.Point(1, 83)
        Me.PanelEFG1.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelEFG1.Name = "PanelEFG1"
        Me.PanelEFG1.Size = New System.Drawing.Size(97, 70)
        Me.PanelEFG1.TabIndex = 10
        '
        'CheckBox1stH
        '
        Me.CheckBox1stH.AutoSize = True
        Me.CheckBox1stH.Location = New System.Drawing.Point(9, 51)
        Me.CheckBox1stH.Name = "CheckBox1stH"
        Me.CheckBox1stH.Size = New System.Drawing.Size(87, 19)
        Me.CheckBox1stH.TabIndex = 10
        Me.CheckBox1stH.Text = "Solenoid H"
        Me.CheckBox1stH.UseVisualStyleBackColor = True
        '
        'CheckBox1stF
        '
        Me.CheckBox1stF.AutoSize = True
        Me.CheckBox1stF.Location = New System.Drawing.Point(9, 17)
        Me.CheckBox1stF.Name = "CheckBox1stF"
        Me.CheckBox1stF.Size = New System.Drawing.Size(85, 19)
        Me.CheckBox1stF.TabIndex = 9
        Me.CheckBox1stF.Text = "Solenoid F"
        Me.CheckBox1stF.UseVisualStyleBackColor = True
        '
        'CheckBox1stE
        '
        Me.CheckBox1stE.AutoSize = True
        Me.CheckBox1stE.Location = New System.Drawing.Point(9, 0)
        Me.CheckBox1stE.Name = "CheckBox1stE"
        Me.CheckBox1stE.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox1stE.TabIndex = 8
        Me.CheckBox1stE.Text = "Solenoid E"
        Me.CheckBox1stE.UseVisualStyleBackColor = True
        '
        'CheckBox1stG
        '
        Me.CheckBox1stG.AutoSize = True
        Me.CheckBox1stG.Location = New System.Drawing.Point(9, 34)
        Me.CheckBox1stG.Name = "CheckBox1stG"
        Me.CheckBox1stG.Size = New System.Drawing.Size(87, 19)
        Me.CheckBox1stG.TabIndex = 7
        Me.CheckBox1stG.Text = "Solenoid G"
        Me.CheckBox1stG.UseVisualStyleBackColor = True
        '
        'CheckBox1stD
        '
        Me.CheckBox1stD.AutoSize = True
        Me.CheckBox1stD.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox1stD.Name = "CheckBox1stD"
        Me.CheckBox1stD.Size = New System.Drawing.Size(87, 19)
        Me.CheckBox1stD.TabIndex = 6
        Me.CheckBox1stD.Text = "Solenoid D"
        Me.CheckBox1stD.UseVisualStyleBackColor = True
        '
        'CheckBox1stC
        '
        Me.CheckBox1stC.AutoSize = True
        Me.CheckBox1stC.Location = New System.Drawing.Point(10, 49)
        Me.CheckBox1stC.Name = "CheckBox1stC"
        Me.CheckBox1stC.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox1stC.TabIndex = 5
        Me.CheckBox1stC.Text = "Solenoid C"
        Me.CheckBox1stC.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Location = New System.Drawing.Point(10, 31)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox18.TabIndex = 4
        Me.CheckBox18.Text = "Solenoid B"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Location = New System.Drawing.Point(10, 14)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(85, 19)
        Me.CheckBox15.TabIndex = 3
        Me.CheckBox15.Text = "Solenoid A"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'GroupBoxSolReverse
        '
        Me.GroupBoxSolReverse.Controls.Add(Me.PanelEFGreverse)
        Me.GroupBoxSolReverse.Controls.Add(Me.CheckBoxRevD)
        Me.GroupBoxSolReverse.Controls.Add(Me.CheckBoxRevC)
        Me.GroupBoxSolReverse.Controls.Add(Me.CheckBox60)
        Me.GroupBoxSolReverse.Controls.Add(Me.CheckBox61)
        Me.GroupBoxSolReverse.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxSolReverse.Location = New System.Drawing.Point(224, 7)
        Me.GroupBoxSolReverse.Name = "GroupBoxSolReverse"
        Me.GroupBoxSolReverse.Size = New System.Drawing.Size(100, 155)
        Me.GroupBoxSolReverse.TabIndex = 17
        Me.GroupBoxSolReverse.TabStop = False
        Me.GroupBoxSolReverse.Text = "Reverse Gear"
        '
        'PanelEFGreverse
        '
        Me.PanelEFGreverse.Controls.Add(Me.CheckBoxRevH)
        Me.PanelEFGreverse.Controls.Add(Me.CheckBoxRevF)
        Me.PanelEFGreverse.Controls.Add(Me.CheckBoxRevE)
        Me.PanelEFGreverse.Controls.Add(Me.CheckBoxRevG)
        Me.PanelEFGreverse.Location = New System.Drawing.Point(1, 83)
        Me.PanelEFGreverse.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelEFGreverse.Name = "PanelEFGreverse"
        Me.PanelEFGreverse.Size = New System.Drawing.Size(97, 70)
        Me.PanelEFGreverse.TabIndex = 19
        '
        'CheckBoxRevH
        '
        Me.CheckBoxRevH.AutoSize = True
        Me.CheckBoxRevH.Location = New System.Drawing.Point(9, 51)
        Me.CheckBoxRevH.Name = "CheckBoxRevH"
        Me.CheckBoxRevH.Size = New System.Drawing.Size(87, 19)
        Me.CheckBoxRevH.TabIndex = 19
        Me.CheckBoxRevH.Text = "Solenoid H"
        Me.CheckBoxRevH.UseVisualStyleBackColor = True
        '
        'CheckBoxRevF
        '
        Me.CheckBoxRevF.AutoSize = True
        Me.CheckBoxRevF.Location = New System.Drawing.Point(9, 17)
        Me.CheckBoxRevF.Name = "CheckBoxRevF"
        Me.CheckBoxRevF.Size = New System.Drawing.Size(85, 19)
        Me.CheckBoxRevF.TabIndex = 18
        Me.CheckBoxRevF.Text = "Solenoid F"
        Me.CheckBoxRevF.UseVisualStyleBackColor = True
        '
        'CheckBoxRevE
        '
        Me.CheckBoxRevE.AutoSize = True
        Me.CheckBoxRevE.Location = New System.Drawing.Point(9, 0)
        Me.CheckBoxRevE.Name = "CheckBoxRevE"
        Me.CheckBoxRevE.Size = New System.Drawing.Size(86, 19)
        Me.CheckBoxRevE.TabIndex = 17
        Me.CheckBoxRevE.Text = "Solenoid E"
        Me.CheckBoxRevE.UseVisualStyleBackColor = True
        '
        'CheckBoxRevG
        '
        Me.CheckBoxRevG.AutoSize = True
        Me.CheckBoxRevG.Location = New System.Drawing.Point(9, 34)
        Me.CheckBoxRevG.Name = "CheckBoxRevG"
        Me.CheckBoxRevG.Size = New System.Drawing.Size(87, 19)
        Me.CheckBoxRevG.TabIndex = 16
        Me.CheckBoxRevG.Text = "Solenoid G"
        Me.CheckBoxRevG.UseVisualStyleBackColor = True
        '
        'CheckBoxRevD
        '
        Me.CheckBoxRevD.AutoSize = True
        Me.CheckBoxRevD.Location = New System.Drawing.Point(10, 66)
        Me.CheckBoxRevD.Name = "CheckBoxRevD"
        Me.CheckBoxRevD.Size = New System.Drawing.Size(87, 19)
        Me.CheckBoxRevD.TabIndex = 6
        Me.CheckBoxRevD.Text = "Solenoid D"
        Me.CheckBoxRevD.UseVisualStyleBackColor = True
        '
        'CheckBoxRevC
        '
        Me.CheckBoxRevC.AutoSize = True
        Me.CheckBoxRevC.Location = New System.Drawing.Point(10, 49)
        Me.CheckBoxRevC.Name = "CheckBoxRevC"
        Me.CheckBoxRevC.Size = New System.Drawing.Size(86, 19)
        Me.CheckBoxRevC.TabIndex = 5
        Me.CheckBoxRevC.Text = "Solenoid C"
        Me.CheckBoxRevC.UseVisualStyleBackColor = True
        '
        'CheckBox60
        '
        Me.CheckBox60.AutoSize = True
        Me.CheckBox60.Location = New System.Drawing.Point(10, 31)
        Me.CheckBox60.Name = "CheckBox60"
        Me.CheckBox60.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox60.TabIndex = 4
        Me.CheckBox60.Text = "Solenoid B"
        Me.CheckBox60.UseVisualStyleBackColor = True
        '
        'CheckBox61
        '
        Me.CheckBox61.AutoSize = True
        Me.CheckBox61.Location = New System.Drawing.Point(10, 14)
        Me.CheckBox61.Name = "CheckBox61"
        Me.CheckBox61.Size = New System.Drawing.Size(85, 19)
        Me.CheckBox61.TabIndex = 3
        Me.CheckBox61.Text = "Solenoid A"
        Me.CheckBox61.UseVisualStyleBackColor = True
        '
        'GroupBoxSol2nd
        '
        Me.GroupBoxSol2nd.Controls.Add(Me.PanelEFG2)
        Me.GroupBoxSol2nd.Controls.Add(Me.CheckBox2ndD)
        Me.GroupBoxSol2nd.Controls.Add(Me.CheckBox2ndC)
        Me.GroupBoxSol2nd.Controls.Add(Me.CheckBox14)
        Me.GroupBoxSol2nd.Controls.Add(Me.CheckBox16)
        Me.GroupBoxSol2nd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxSol2nd.Location = New System.Drawing.Point(6, 166)
        Me.GroupBoxSol2nd.Name = "GroupBoxSol2nd"
        Me.GroupBoxSol2nd.Size = New System.Drawing.Size(100, 155)
        Me.GroupBoxSol2nd.TabIndex = 8
        Me.GroupBoxSol2nd.TabStop = False
        Me.GroupBoxSol2nd.Text = "Second Gear"
        '
        'PanelEFG2
        '
        Me.PanelEFG2.Controls.Add(Me.CheckBox2ndH)
        Me.PanelEFG2.Controls.Add(Me.CheckBox2ndF)
        Me.PanelEFG2.Controls.Add(Me.CheckBox2ndE)
        Me.PanelEFG2.Controls.Add(Me.CheckBox2ndG)
        Me.PanelEFG2.Location = New System.Drawing.Point(1, 83)
        Me.PanelEFG2.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelEFG2.Name = "PanelEFG2"
        Me.PanelEFG2.Size = New System.Drawing.Size(97, 70)
        Me.PanelEFG2.TabIndex = 13
        '
        'CheckBox2ndH
        '
        Me.CheckBox2ndH.AutoSize = True
        Me.CheckBox2ndH.Location = New System.Drawing.Point(9, 51)
        Me.CheckBox2ndH.Name = "CheckBox2ndH"
        Me.CheckBox2ndH.Size = New System.Drawing.Size(87, 19)
        Me.CheckBox2ndH.TabIndex = 13
        Me.CheckBox2ndH.Text = "Solenoid H"
        Me.CheckBox2ndH.UseVisualStyleBackColor = True
        '
        'CheckBox2ndF
        '
        Me.CheckBox2ndF.AutoSize = True
        Me.CheckBox2ndF.Location = New System.Drawing.Point(9, 17)
        Me.CheckBox2ndF.Name = "CheckBox2ndF"
        Me.CheckBox2ndF.Size = New System.Drawing.Size(85, 19)
        Me.CheckBox2ndF.TabIndex = 12
        Me.CheckBox2ndF.Text = "Solenoid F"
        Me.CheckBox2ndF.UseVisualStyleBackColor = True
        '
        'CheckBox2ndE
        '
        Me.CheckBox2ndE.AutoSize = True
        Me.CheckBox2ndE.Location = New System.Drawing.Point(9, 0)
        Me.CheckBox2ndE.Name = "CheckBox2ndE"
        Me.CheckBox2ndE.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox2ndE.TabIndex = 11
        Me.CheckBox2ndE.Text = "Solenoid E"
        Me.CheckBox2ndE.UseVisualStyleBackColor = True
        '
        'CheckBox2ndG
        '
        Me.CheckBox2ndG.AutoSize = True
        Me.CheckBox2ndG.Location = New System.Drawing.Point(9, 34)
        Me.CheckBox2ndG.Name = "CheckBox2ndG"
        Me.CheckBox2ndG.Size = New System.Drawing.Size(87, 19)
        Me.CheckBox2ndG.TabIndex = 10
        Me.CheckBox2ndG.Text = "Solenoid G"
        Me.CheckBox2ndG.UseVisualStyleBackColor = True
        '
        'CheckBox2ndD
        '
        Me.CheckBox2ndD.AutoSize = True
        Me.CheckBox2ndD.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox2ndD.Name = "CheckBox2ndD"
        Me.CheckBox2ndD.Size = New System.Drawing.Size(87, 19)
        Me.CheckBox2ndD.TabIndex = 6
        Me.CheckBox2ndD.Text = "Solenoid D"
        Me.CheckBox2ndD.UseVisualStyleBackColor = True
        '
        'CheckBox2ndC
        '
        Me.CheckBox2ndC.AutoSize = True
        Me.CheckBox2ndC.Location = New System.Drawing.Point(10, 49)
        Me.CheckBox2ndC.Name = "CheckBox2ndC"
        Me.CheckBox2ndC.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox2ndC.TabIndex = 5
        Me.CheckBox2ndC.Text = "Solenoid C"
        Me.CheckBox2ndC.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Location = New System.Drawing.Point(10, 31)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox14.TabIndex = 4
        Me.CheckBox14.Text = "Solenoid B"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Location = New System.Drawing.Point(10, 14)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(85, 19)
        Me.CheckBox16.TabIndex = 3
        Me.CheckBox16.Text = "Solenoid A"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'GroupBoxSol6th
        '
        Me.GroupBoxSol6th.Controls.Add(Me.PanelEFG6)
        Me.GroupBoxSol6th.Controls.Add(Me.CheckBox6thD)
        Me.GroupBoxSol6th.Controls.Add(Me.CheckBox6thC)
        Me.GroupBoxSol6th.Controls.Add(Me.CheckBox42)
        Me.GroupBoxSol6th.Controls.Add(Me.CheckBox43)
        Me.GroupBoxSol6th.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxSol6th.Location = New System.Drawing.Point(115, 326)
        Me.GroupBoxSol6th.Name = "GroupBoxSol6th"
        Me.GroupBoxSol6th.Size = New System.Drawing.Size(100, 155)
        Me.GroupBoxSol6th.TabIndex = 12
        Me.GroupBoxSol6th.TabStop = False
        Me.GroupBoxSol6th.Text = "Sixth Gear"
        '
        'PanelEFG6
        '
        Me.PanelEFG6.Controls.Add(Me.CheckBox6thH)
        Me.PanelEFG6.Controls.Add(Me.CheckBox6thF)
        Me.PanelEFG6.Controls.Add(Me.CheckBox6thE)
        Me.PanelEFG6.Controls.Add(Me.CheckBox6thG)
        Me.PanelEFG6.Location = New System.Drawing.Point(1, 83)
        Me.PanelEFG6.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelEFG6.Name = "PanelEFG6"
        Me.PanelEFG6.Size = New System.Drawing.Size(97, 70)
        Me.PanelEFG6.TabIndex = 19
        '
        'CheckBox6thH
        '
        Me.CheckBox6thH.AutoSize = True
        Me.CheckBox6thH.Location = New System.Drawing.Point(9, 51)
        Me.CheckBox6thH.Name = "CheckBox6thH"
        Me.CheckBox6thH.Size = New System.Drawing.Size(87, 19)
        Me.CheckBox6thH.TabIndex = 19
        Me.CheckBox6thH.Text = "Solenoid H"
        Me.CheckBox6thH.UseVisualStyleBackColor = True
        '
        'CheckBox6thF
        '
        Me.CheckBox6thF.AutoSize = True
        Me.CheckBox6thF.Location = New System.Drawing.Point(9, 17)
        Me.CheckBox6thF.Name = "CheckBox6thF"
        Me.CheckBox6thF.Size = New System.Drawing.Size(85, 19)
        Me.CheckBox6thF.TabIndex = 18
        Me.CheckBox6thF.Text = "Solenoid F"
        Me.CheckBox6thF.UseVisualStyleBackColor = True
        '
        'CheckBox6thE
        '
        Me.CheckBox6thE.AutoSize = True
        Me.CheckBox6thE.Location = New System.Drawing.Point(9, 0)
        Me.CheckBox6thE.Name = "CheckBox6thE"
        Me.CheckBox6thE.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox6thE.TabIndex = 17
        Me.CheckBox6thE.Text = "Solenoid E"
        Me.CheckBox6thE.UseVisualStyleBackColor = True
        '
        'CheckBox6thG
        '
        Me.CheckBox6thG.AutoSize = True
        Me.CheckBox6thG.Location = New System.Drawing.Point(9, 34)
        Me.CheckBox6thG.Name = "CheckBox6thG"
        Me.CheckBox6thG.Size = New System.Drawing.Size(87, 19)
        Me.CheckBox6thG.TabIndex = 16
        Me.CheckBox6thG.Text = "Solenoid G"
        Me.CheckBox6thG.UseVisualStyleBackColor = True
        '
        'CheckBox6thD
        '
        Me.CheckBox6thD.AutoSize = True
        Me.CheckBox6thD.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox6thD.Name = "CheckBox6thD"
        Me.CheckBox6thD.Size = New System.Drawing.Size(87, 19)
        Me.CheckBox6thD.TabIndex = 6
        Me.CheckBox6thD.Text = "Solenoid D"
        Me.CheckBox6thD.UseVisualStyleBackColor = True
        '
        'CheckBox6thC
        '
        Me.CheckBox6thC.AutoSize = True
        Me.CheckBox6thC.Location = New System.Drawing.Point(10, 49)
        Me.CheckBox6thC.Name = "CheckBox6thC"
        Me.CheckBox6thC.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox6thC.TabIndex = 5
        Me.CheckBox6thC.Text = "Solenoid C"
        Me.CheckBox6thC.UseVisualStyleBackColor = True
        '
        'CheckBox42
        '
        Me.CheckBox42.AutoSize = True
        Me.CheckBox42.Location = New System.Drawing.Point(10, 31)
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox42.TabIndex = 4
        Me.CheckBox42.Text = "Solenoid B"
        Me.CheckBox42.UseVisualStyleBackColor = True
        '
        'CheckBox43
        '
        Me.CheckBox43.AutoSize = True
        Me.CheckBox43.Location = New System.Drawing.Point(10, 14)
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.Size = New System.Drawing.Size(85, 19)
        Me.CheckBox43.TabIndex = 3
        Me.CheckBox43.Text = "Solenoid A"
        Me.CheckBox43.UseVisualStyleBackColor = True
        '
        'GroupBoxSol3rd
        '
        Me.GroupBoxSol3rd.Controls.Add(Me.PanelEFG3)
        Me.GroupBoxSol3rd.Controls.Add(Me.CheckBox3rdD)
        Me.GroupBoxSol3rd.Controls.Add(Me.CheckBox3rdC)
        Me.GroupBoxSol3rd.Controls.Add(Me.CheckBox22)
        Me.GroupBoxSol3rd.Controls.Add(Me.CheckBox23)
        Me.GroupBoxSol3rd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxSol3rd.Location = New System.Drawing.Point(6, 326)
        Me.GroupBoxSol3rd.Name = "GroupBoxSol3rd"
        Me.GroupBoxSol3rd.Size = New System.Drawing.Size(100, 155)
        Me.GroupBoxSol3rd.TabIndex = 9
        Me.GroupBoxSol3rd.TabStop = False
        Me.GroupBoxSol3rd.Text = "Third Gear"
        '
        'PanelEFG3
        '
        Me.PanelEFG3.Controls.Add(Me.CheckBox3rdH)
        Me.PanelEFG3.Controls.Add(Me.CheckBox3rdF)
        Me.PanelEFG3.Controls.Add(Me.CheckBox3rdE)
        Me.PanelEFG3.Controls.Add(Me.CheckBox3rdG)
        Me.PanelEFG3.Location = New System.Drawing.Point(1, 83)
        Me.PanelEFG3.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelEFG3.Name = "PanelEFG3"
        Me.PanelEFG3.Size = New System.Drawing.Size(97, 70)
        Me.PanelEFG3.TabIndex = 16
        '
        'CheckBox3rdH
        '
        Me.CheckBox3rdH.AutoSize = True
        Me.CheckBox3rdH.Location = New System.Drawing.Point(9, 51)
        Me.CheckBox3rdH.Name = "CheckBox3rdH"
        Me.CheckBox3rdH.Size = New System.Drawing.Size(87, 19)
        Me.CheckBox3rdH.TabIndex = 16
        Me.CheckBox3rdH.Text = "Solenoid H"
        Me.CheckBox3rdH.UseVisualStyleBackColor = True
        '
        'CheckBox3rdF
        '
        Me.CheckBox3rdF.AutoSize = True
        Me.CheckBox3rdF.Location = New System.Drawing.Point(9, 17)
        Me.CheckBox3rdF.Name = "CheckBox3rdF"
        Me.CheckBox3rdF.Size = New System.Drawing.Size(85, 19)
        Me.CheckBox3rdF.TabIndex = 15
        Me.CheckBox3rdF.Text = "Solenoid F"
        Me.CheckBox3rdF.UseVisualStyleBackColor = True
        '
        'CheckBox3rdE
        '
        Me.CheckBox3rdE.AutoSize = True
        Me.CheckBox3rdE.Location = New System.Drawing.Point(9, 0)
        Me.CheckBox3rdE.Name = "CheckBox3rdE"
        Me.CheckBox3rdE.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox3rdE.TabIndex = 14
        Me.CheckBox3rdE.Text = "Solenoid E"
        Me.CheckBox3rdE.UseVisualStyleBackColor = True
        '
        'CheckBox3rdG
        '
        Me.CheckBox3rdG.AutoSize = True
        Me.CheckBox3rdG.Location = New System.Drawing.Point(9, 34)
        Me.CheckBox3rdG.Name = "CheckBox3rdG"
        Me.CheckBox3rdG.Size = New System.Drawing.Size(87, 19)
        Me.CheckBox3rdG.TabIndex = 13
        Me.CheckBox3rdG.Text = "Solenoid G"
        Me.CheckBox3rdG.UseVisualStyleBackColor = True
        '
        'CheckBox3rdD
        '
        Me.CheckBox3rdD.AutoSize = True
        Me.CheckBox3rdD.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox3rdD.Name = "CheckBox3rdD"
        Me.CheckBox3rdD.Size = New System.Drawing.Size(87, 19)
        Me.CheckBox3rdD.TabIndex = 6
        Me.CheckBox3rdD.Text = "Solenoid D"
        Me.CheckBox3rdD.UseVisualStyleBackColor = True
        '
        'CheckBox3rdC
        '
        Me.CheckBox3rdC.AutoSize = True
        Me.CheckBox3rdC.Location = New System.Drawing.Point(10, 49)
        Me.CheckBox3rdC.Name = "CheckBox3rdC"
        Me.CheckBox3rdC.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox3rdC.TabIndex = 5
        Me.CheckBox3rdC.Text = "Solenoid C"
        Me.CheckBox3rdC.UseVisualStyleBackColor = True
        '
        'CheckBox22
        '
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.Location = New System.Drawing.Point(10, 31)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox22.TabIndex = 4
        Me.CheckBox22.Text = "Solenoid B"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'CheckBox23
        '
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.Location = New System.Drawing.Point(10, 14)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(85, 19)
        Me.CheckBox23.TabIndex = 3
        Me.CheckBox23.Text = "Solenoid A"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'GroupBoxSol5th
        '
        Me.GroupBoxSol5th.Controls.Add(Me.PanelEFG5)
        Me.GroupBoxSol5th.Controls.Add(Me.CheckBox5thD)
        Me.GroupBoxSol5th.Controls.Add(Me.CheckBox5thC)
        Me.GroupBoxSol5th.Controls.Add(Me.CheckBox30)
        Me.GroupBoxSol5th.Controls.Add(Me.CheckBox31)
        Me.GroupBoxSol5th.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxSol5th.Location = New System.Drawing.Point(115, 166)
        Me.GroupBoxSol5th.Name = "GroupBoxSol5th"
        Me.GroupBoxSol5th.Size = New System.Drawing.Size(100, 155)
        Me.GroupBoxSol5th.TabIndex = 11
        Me.GroupBoxSol5th.TabStop = False
        Me.GroupBoxSol5th.Text = "Fifth Gear"
        '
        'PanelEFG5
        '
        Me.PanelEFG5.Controls.Add(Me.CheckBox5thH)
        Me.PanelEFG5.Controls.Add(Me.CheckBox5thF)
        Me.PanelEFG5.Controls.Add(Me.CheckBox5thE)
        Me.PanelEFG5.Controls.Add(Me.CheckBox5thG)
        Me.PanelEFG5.Location = New System.Drawing.Point(1, 83)
        Me.PanelEFG5.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelEFG5.Name = "PanelEFG5"
        Me.PanelEFG5.Size = New System.Drawing.Size(97, 70)
        Me.PanelEFG5.TabIndex = 19
        '
        'CheckBox5thH
        '
        Me.CheckBox5thH.AutoSize = True
        Me.CheckBox5thH.Location = New System.Drawing.Point(9, 51)
        Me.CheckBox5thH.Name = "CheckBox5thH"
        Me.CheckBox5thH.Size = New System.Drawing.Size(87, 19)
        Me.CheckBox5thH.TabIndex = 19
        Me.CheckBox5thH.Text = "Solenoid H"
        Me.CheckBox5thH.UseVisualStyleBackColor = True
        '
        'CheckBox5thF
        '
        Me.CheckBox5thF.AutoSize = True
        Me.CheckBox5thF.Location = New System.Drawing.Point(9, 17)
        Me.CheckBox5thF.Name = "CheckBox5thF"
        Me.CheckBox5thF.Size = New System.Drawing.Size(85, 19)
        Me.CheckBox5thF.TabIndex = 18
        Me.CheckBox5thF.Text = "Solenoid F"
        Me.CheckBox5thF.UseVisualStyleBackColor = True
        '
        'CheckBox5thE
        '
        Me.CheckBox5thE.AutoSize = True
        Me.CheckBox5thE.Location = New System.Drawing.Point(9, 0)
        Me.CheckBox5thE.Name = "CheckBox5thE"
        Me.CheckBox5thE.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox5thE.TabIndex = 17
        Me.CheckBox5thE.Text = "Solenoid E"
        Me.CheckBox5thE.UseVisualStyleBackColor = True
        '
        'CheckBox5thG
        '
        Me.CheckBox5thG.AutoSize = True
        Me.CheckBox5thG.Location = New System.Drawing.Point(9, 34)
        Me.CheckBox5thG.Name = "CheckBox5thG"
        Me.CheckBox5thG.Size = New System.Drawing.Size(87, 19)
        Me.CheckBox5thG.TabIndex = 16
        Me.CheckBox5thG.Text = "Solenoid G"
        Me.CheckBox5thG.UseVisualStyleBackColor = True
        '
        'CheckBox5thD
        '
        Me.CheckBox5thD.AutoSize = True
        Me.CheckBox5thD.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox5thD.Name = "CheckBox5thD"
        Me.CheckBox5thD.Size = New System.Drawing.Size(87, 19)
        Me.CheckBox5thD.TabIndex = 6
        Me.CheckBox5thD.Text = "Solenoid D"
        Me.CheckBox5thD.UseVisualStyleBackColor = True
        '
        'CheckBox5thC
        '
        Me.CheckBox5thC.AutoSize = True
        Me.CheckBox5thC.Location = New System.Drawing.Point(10, 49)
        Me.CheckBox5thC.Name = "CheckBox5thC"
        Me.CheckBox5thC.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox5thC.TabIndex = 5
        Me.CheckBox5thC.Text = "Solenoid C"
        Me.CheckBox5thC.UseVisualStyleBackColor = True
        '
        'CheckBox30
        '
        Me.CheckBox30.AutoSize = True
        Me.CheckBox30.Location = New System.Drawing.Point(10, 31)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox30.TabIndex = 4
        Me.CheckBox30.Text = "Solenoid B"
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'CheckBox31
        '
        Me.CheckBox31.AutoSize = True
        Me.CheckBox31.Location = New System.Drawing.Point(10, 14)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(85, 19)
        Me.CheckBox31.TabIndex = 3
        Me.CheckBox31.Text = "Solenoid A"
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'GroupBoxSol4th
        '
        Me.GroupBoxSol4th.Controls.Add(Me.PanelEFG4)
        Me.GroupBoxSol4th.Controls.Add(Me.CheckBox4thD)
    End Sub

End Class
