Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.GroupBoxAI.Controls.Add(Me.TBAI1)
        Me.GroupBoxAI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxAI.Location = New System.Drawing.Point(810, 10)
        Me.GroupBoxAI.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxAI.Name = "GroupBoxAI"
        Me.GroupBoxAI.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxAI.Size = New System.Drawing.Size(190, 336)
        Me.GroupBoxAI.TabIndex = 112
        Me.GroupBoxAI.TabStop = False
        Me.GroupBoxAI.Text = "AIx Input [VDC]"
        '
        'TBAI4
        '
        Me.TBAI4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBAI4.Location = New System.Drawing.Point(100, 90)
        Me.TBAI4.Name = "TBAI4"
        Me.TBAI4.ReadOnly = True
        Me.TBAI4.Size = New System.Drawing.Size(77, 23)
        Me.TBAI4.TabIndex = 71
        Me.TBAI4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TBAI4.WordWrap = False
        '
        'LabelAI4
        '
        Me.LabelAI4.AutoSize = True
        Me.LabelAI4.Location = New System.Drawing.Point(52, 93)
        Me.LabelAI4.Name = "LabelAI4"
        Me.LabelAI4.Size = New System.Drawing.Size(38, 15)
        Me.LabelAI4.TabIndex = 69
        Me.LabelAI4.Text = "AI-4 ="
        '
        'LabelAI3
        '
        Me.LabelAI3.AutoSize = True
        Me.LabelAI3.Location = New System.Drawing.Point(52, 70)
        Me.LabelAI3.Name = "LabelAI3"
        Me.LabelAI3.Size = New System.Drawing.Size(41, 15)
        Me.LabelAI3.TabIndex = 68
        Me.LabelAI3.Text = "AI-3 = "
        '
        'TBAI3
        '
        Me.TBAI3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBAI3.Location = New System.Drawing.Point(100, 66)
        Me.TBAI3.Name = "TBAI3"
        Me.TBAI3.ReadOnly = True
        Me.TBAI3.Size = New System.Drawing.Size(77, 23)
        Me.TBAI3.TabIndex = 70
        Me.TBAI3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TBAI3.WordWrap = False
        '
        'TBBatt
        '
        Me.TBBatt.BackColor = System.Drawing.SystemColors.Control
        Me.TBBatt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBBatt.Location = New System.Drawing.Point(100, 134)
        Me.TBBatt.Name = "TBBatt"
        Me.TBBatt.ReadOnly = True
        Me.TBBatt.Size = New System.Drawing.Size(77, 23)
        Me.TBBatt.TabIndex = 67
        Me.TBBatt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TBBatt.WordWrap = False
        '
        'TBAI2
        '
        Me.TBAI2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBAI2.Location = New System.Drawing.Point(100, 42)
        Me.TBAI2.Name = "TBAI2"
        Me.TBAI2.ReadOnly = True
        Me.TBAI2.Size = New System.Drawing.Size(77, 23)
        Me.TBAI2.TabIndex = 66
        Me.TBAI2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TBAI2.WordWrap = False
        '
        'LabelBatt
        '
        Me.LabelBatt.AutoSize = True
        Me.LabelBatt.Location = New System.Drawing.Point(38, 137)
        Me.LabelBatt.Name = "LabelBatt"
        Me.LabelBatt.Size = New System.Drawing.Size(57, 15)
        Me.LabelBatt.TabIndex = 65
        Me.LabelBatt.Text = "Battery = "
        '
        'LabelAI2Value
        '
        Me.LabelAI2Value.AutoSize = True
        Me.LabelAI2Value.Location = New System.Drawing.Point(52, 45)
        Me.LabelAI2Value.Name = "LabelAI2Value"
        Me.LabelAI2Value.Size = New System.Drawing.Size(38, 15)
        Me.LabelAI2Value.TabIndex = 65
        Me.LabelAI2Value.Text = "AI-2 ="
        '
        'LabelAI1Value
        '
        Me.LabelAI1Value.AutoSize = True
        Me.LabelAI1Value.Location = New System.Drawing.Point(52, 22)
        Me.LabelAI1Value.Name = "LabelAI1Value"
        Me.LabelAI1Value.Size = New System.Drawing.Size(41, 15)
        Me.LabelAI1Value.TabIndex = 64
        Me.LabelAI1Value.Text = "AI-1 = "
        Me.LabelAI1Value.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TBAI1
        '
        Me.TBAI1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBAI1.Location = New System.Drawing.Point(100, 18)
        Me.TBAI1.Name = "TBAI1"
        Me.TBAI1.ReadOnly = True
        Me.TBAI1.Size = New System.Drawing.Size(77, 23)
        Me.TBAI1.TabIndex = 65
        Me.TBAI1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TBAI1.WordWrap = False
        '
        'GroupBoxRatchet
        '
        Me.GroupBoxRatchet.Controls.Add(Me.Label289)
        Me.GroupBoxRatchet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxRatchet.Location = New System.Drawing.Point(413, 549)
        Me.GroupBoxRatchet.Name = "GroupBoxRatchet"
        Me.GroupBoxRatchet.Size = New System.Drawing.Size(187, 39)
        Me.GroupBoxRatchet.TabIndex = 114
        Me.GroupBoxRatchet.TabStop = False
        Me.GroupBoxRatchet.Text = "Ratchet Position"
        '
        'Label289
        '
        Me.Label289.AutoSize = True
        Me.Label289.Location = New System.Drawing.Point(7, 20)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(81, 15)
        Me.Label289.TabIndex = 2
        Me.Label289.Text = "Ratchet = N/A"
        '
        'OdBtnTest
        '
        Me.OdBtnTest.BackColor = System.Drawing.SystemColors.ControlLight
        Me.OdBtnTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OdBtnTest.Location = New System.Drawing.Point(107, 561)
        Me.OdBtnTest.Name = "OdBtnTest"
        Me.OdBtnTest.Size = New System.Drawing.Size(85, 23)
        Me.OdBtnTest.TabIndex = 24
        Me.OdBtnTest.Text = "Overdrive"
        Me.OdBtnTest.UseVisualStyleBackColor = False
        '
        'GroupBox62
        '
        Me.GroupBox62.Controls.Add(Me.Label182)
        Me.GroupBox62.Controls.Add(Me.LabelFreq4)
        Me.GroupBox62.Controls.Add(Me.TBFreq4)
        Me.GroupBox62.Controls.Add(Me.LabelFreq3)
        Me.GroupBox62.Controls.Add(Me.TBFreq3)
        Me.GroupBox62.Controls.Add(Me.LabelFreq2)
        Me.GroupBox62.Controls.Add(Me.TBFreq2)
        Me.GroupBox62.Controls.Add(Me.LabelFreq1)
        Me.GroupBox62.Controls.Add(Me.TBFreq1)
        Me.GroupBox62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox62.Location = New System.Drawing.Point(810, 356)
        Me.GroupBox62.Name = "GroupBox62"
        Me.GroupBox62.Size = New System.Drawing.Size(190, 188)
        Me.GroupBox62.TabIndex = 120
        Me.GroupBox62.TabStop = False
        Me.GroupBox62.Text = "Frequency Input [Hz]"
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Location = New System.Drawing.Point(63, 129)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(59, 15)
        Me.Label182.TabIndex = 9
        Me.Label182.Text = "Label182"
        '
        'LabelFreq4
        '
        Me.LabelFreq4.AutoSize = True
        Me.LabelFreq4.Location = New System.Drawing.Point(6, 93)
        Me.LabelFreq4.Name = "LabelFreq4"
        Me.LabelFreq4.Size = New System.Drawing.Size(91, 15)
        Me.LabelFreq4.TabIndex = 8
        Me.LabelFreq4.Text = "Frequency #4 ="
        '
        'TBFreq4
        '
        Me.TBFreq4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBFreq4.Location = New System.Drawing.Point(100, 90)
        Me.TBFreq4.Name = "TBFreq4"
        Me.TBFreq4.ReadOnly = True
        Me.TBFreq4.Size = New System.Drawing.Size(77, 23)
        Me.TBFreq4.TabIndex = 7
        Me.TBFreq4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TBFreq4.WordWrap = False
        '
        'LabelFreq3
        '
        Me.LabelFreq3.AutoSize = True
        Me.LabelFreq3.Location = New System.Drawing.Point(6, 69)
        Me.LabelFreq3.Name = "LabelFreq3"
        Me.LabelFreq3.Size = New System.Drawing.Size(91, 15)
        Me.LabelFreq3.TabIndex = 6
        Me.LabelFreq3.Text = "Frequency #3 ="
        '
        'TBFreq3
        '
        Me.TBFreq3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBFreq3.Location = New System.Drawing.Point(100, 66)
        Me.TBFreq3.Name = "TBFreq3"
        Me.TBFreq3.ReadOnly = True
        Me.TBFreq3.Size = New System.Drawing.Size(77, 23)
        Me.TBFreq3.TabIndex = 5
        Me.TBFreq3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TBFreq3.WordWrap = False
        '
        'LabelFreq2
        '
        Me.LabelFreq2.AutoSize = True
        Me.LabelFreq2.Location = New System.Drawing.Point(6, 45)
        Me.LabelFreq2.Name = "LabelFreq2"
        Me.LabelFreq2.Size = New System.Drawing.Size(91, 15)
        Me.LabelFreq2.TabIndex = 4
        Me.LabelFreq2.Text = "Frequency #2 ="
        '
        'TBFreq2
        '
        Me.TBFreq2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBFreq2.Location = New System.Drawing.Point(100, 42)
        Me.TBFreq2.Name = "TBFreq2"
        Me.TBFreq2.ReadOnly = True
        Me.TBFreq2.Size = New System.Drawing.Size(77, 23)
        Me.TBFreq2.TabIndex = 3
        Me.TBFreq2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TBFreq2.WordWrap = False
        '
        'LabelFreq1
        '
        Me.LabelFreq1.AutoSize = True
        Me.LabelFreq1.Location = New System.Drawing.Point(6, 21)
        Me.LabelFreq1.Name = "LabelFreq1"
        Me.LabelFreq1.Size = New System.Drawing.Size(91, 15)
        Me.LabelFreq1.TabIndex = 2
        Me.LabelFreq1.Text = "Frequency #1 ="
        '
        'TBFreq1
        '
        Me.TBFreq1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBFreq1.Location = New System.Drawing.Point(100, 18)
        Me.TBFreq1.Name = "TBFreq1"
        Me.TBFreq1.ReadOnly = True
        Me.TBFreq1.Size = New System.Drawing.Size(77, 23)
        Me.TBFreq1.TabIndex = 1
        Me.TBFreq1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TBFreq1.WordWrap = False
        '
        'GroupBoxShiftSelect
        '
        Me.GroupBoxShiftSelect.Controls.Add(Me.LabelShifter)
        Me.GroupBoxShiftSelect.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxShiftSelect.Location = New System.Drawing.Point(210, 549)
        Me.GroupBoxShiftSelect.Name = "GroupBoxShiftSelect"
        Me.GroupBoxShiftSelect.Size = New System.Drawing.Size(190, 39)
        Me.GroupBoxShiftSelect.TabIndex = 113
        Me.GroupBoxShiftSelect.TabStop = False
        Me.GroupBoxShiftSelect.Text = "Shift Selector Position"
        '
        'LabelShifter
        '
        Me.LabelShifter.AutoSize = True
        Me.LabelShifter.Location = New System.Drawing.Point(7, 20)
        Me.LabelShifter.Name = "LabelShifter"
        Me.LabelShifter.Size = New System.Drawing.Size(158, 15)
        Me.LabelShifter.TabIndex = 2
        Me.LabelShifter.Text = "Shift Selector Position = N/A"
        '
        'GroupBoxDI
        '
        Me.GroupBoxDI.Controls.Add(Me.Label20)
        Me.GroupBoxDI.Controls.Add(Me.PanelDI1)
        Me.GroupBoxDI.Controls.Add(Me.PanelDI2)
        Me.GroupBoxDI.Controls.Add(Me.PanelDI5)
        Me.GroupBoxDI.Controls.Add(Me.PanelDI6)
        Me.GroupBoxDI.Controls.Add(Me.PanelDI7)
        Me.GroupBoxDI.Controls.Add(Me.PanelDI8)
        Me.GroupBoxDI.Controls.Add(Me.PanelDI4)
        Me.GroupBoxDI.Controls.Add(Me.PanelDI3)
        Me.GroupBoxDI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxDI.Location = New System.Drawing.Point(610, 10)
        Me.GroupBoxDI.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxDI.Name = "GroupBoxDI"
        Me.GroupBoxDI.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxDI.Size = New System.Drawing.Size(190, 336)
        Me.GroupBoxDI.TabIndex = 108
        Me.GroupBoxDI.TabStop = False
        Me.GroupBoxDI.Text = "DIx Input Switched State"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(14, 304)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(136, 26)
        Me.Label20.TabIndex = 97
        Me.Label20.Text = "On = connected to ground" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Off = connected to 5V/12V"
        '
        'PanelDI1
        '
        Me.PanelDI1.Controls.Add(Me.Label47)
        Me.PanelDI1.Controls.Add(Me.DI1LED2)
        Me.PanelDI1.Controls.Add(Me.DI1LED)
        Me.PanelDI1.Location = New System.Drawing.Point(10, 17)
        Me.PanelDI1.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelDI1.Name = "PanelDI1"
        Me.PanelDI1.Size = New System.Drawing.Size(171, 36)
        Me.PanelDI1.TabIndex = 87
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(40, 10)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(114, 15)
        Me.Label47.TabIndex = 61
        Me.Label47.Text = "DI-1 Switched State"
        '
        'DI1LED2
        '
        Me.DI1LED2.Image = CType(resources.GetObject("DI1LED2.Image"), System.Drawing.Image)
        Me.DI1LED2.Location = New System.Drawing.Point(3, 3)
        Me.DI1LED2.Name = "DI1LED2"
        Me.DI1LED2.Size = New System.Drawing.Size(31, 29)
        Me.DI1LED2.TabIndex = 52
        Me.DI1LED2.TabStop = False
        '
        'DI1LED
        '
        Me.DI1LED.Image = CType(resources.GetObject("DI1LED.Image"), System.Drawing.Image)
        Me.DI1LED.Location = New System.Drawing.Point(3, 3)
        Me.DI1LED.Name = "DI1LED"
        Me.DI1LED.Size = New System.Drawing.Size(31, 29)
        Me.DI1LED.TabIndex = 51
        Me.DI1LED.TabStop = False
        '
        'PanelDI2
        '
        Me.PanelDI2.Controls.Add(Me.Label80)
        Me.PanelDI2.Controls.Add(Me.DI2LED2)
        Me.PanelDI2.Controls.Add(Me.DI2LED)
        Me.PanelDI2.Location = New System.Drawing.Point(10, 53)
        Me.PanelDI2.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelDI2.Name = "PanelDI2"
        Me.PanelDI2.Size = New System.Drawing.Size(171, 36)
        Me.PanelDI2.TabIndex = 88
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(40, 11)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(114, 15)
        Me.Label80.TabIndex = 62
        Me.Label80.Text = "DI-2 Switched State"
        '
        'DI2LED2
        '
        Me.DI2LED2.Image = CType(resources.GetObject("DI2LED2.Image"), System.Drawing.Image)
        Me.DI2LED2.Location = New System.Drawing.Point(3, 3)
        Me.DI2LED2.Name = "DI2LED2"
        Me.DI2LED2.Size = New System.Drawing.Size(31, 29)
        Me.DI2LED2.TabIndex = 53
        Me.DI2LED2.TabStop = False
        '
        'DI2LED
        '
        Me.DI2LED.Image = CType(resources.GetObject("DI2LED.Image"), System.Drawing.Image)
        Me.DI2LED.Location = New System.Drawing.Point(3, 3)
        Me.DI2LED.Name = "DI2LED"
        Me.DI2LED.Size = New System.Drawing.Size(31, 29)
        Me.DI2LED.TabIndex = 57
        Me.DI2LED.TabStop = False
        '
        'PanelDI5
        '
        Me.PanelDI5.Controls.Add(Me.Label84)
        Me.PanelDI5.Controls.Add(Me.DI5LED2)
        Me.PanelDI5.Controls.Add(Me.DI5LED)
        Me.PanelDI5.Location = New System.Drawing.Point(10, 160)
        Me.PanelDI5.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelDI5.Name = "PanelDI5"
        Me.PanelDI5.Size = New System.Drawing.Size(171, 36)
        Me.PanelDI5.TabIndex = 89
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(43, 10)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(114, 15)
        Me.Label84.TabIndex = 65
        Me.Label84.Text = "DI-5 Switched State"
        '
        'DI5LED2
        '
        Me.DI5LED2.Image = CType(resources.GetObject("DI5LED2.Image"), System.Drawing.Image)
        Me.DI5LED2.Location = New System.Drawing.Point(5, 2)
        Me.DI5LED2.Name = "DI5LED2"
        Me.DI5LED2.Size = New System.Drawing.Size(31, 29)
        Me.DI5LED2.TabIndex = 56
        Me.DI5LED2.TabStop = False
        '
        'DI5LED
        '
        Me.DI5LED.Image = CType(resources.GetObject("DI5LED.Image"), System.Drawing.Image)
        Me.DI5LED.Location = New System.Drawing.Point(5, 2)
        Me.DI5LED.Name = "DI5LED"
        Me.DI5LED.Size = New System.Drawing.Size(31, 29)
        Me.DI5LED.TabIndex = 60
        Me.DI5LED.TabStop = False
        '
        'PanelDI6
        '
        Me.PanelDI6.Controls.Add(Me.Label107)
        Me.PanelDI6.Controls.Add(Me.DI6LED2)
        Me.PanelDI6.Controls.Add(Me.DI6LED)
        Me.PanelDI6.Location = New System.Drawing.Point(10, 196)
        Me.PanelDI6.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelDI6.Name = "PanelDI6"
        Me.PanelDI6.Size = New System.Drawing.Size(171, 36)
        Me.PanelDI6.TabIndex = 90
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(42, 12)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(114, 15)
        Me.Label107.TabIndex = 71
        Me.Label107.Text = "DI-6 Switched State"
        '
        'DI6LED2
        '
        Me.DI6LED2.Image = CType(resources.GetObject("DI6LED2.Image"), System.Drawing.Image)
        Me.DI6LED2.Location = New System.Drawing.Point(4, 5)
        Me.DI6LED2.Name = "DI6LED2"
        Me.DI6LED2.Size = New System.Drawing.Size(31, 29)
        Me.DI6LED2.TabIndex = 69
        Me.DI6LED2.TabStop = False
        '
        'DI6LED
        '
        Me.DI6LED.Image = CType(resources.GetObject("DI6LED.Image"), System.Drawing.Image)
        Me.DI6LED.Location = New System.Drawing.Point(4, 5)
        Me.DI6LED.Name = "DI6LED"
        Me.DI6LED.Size = New System.Drawing.Size(31, 29)
        Me.DI6LED.TabIndex = 70
        Me.DI6LED.TabStop = False
        '
        'PanelDI7
        '
        Me.PanelDI7.Controls.Add(Me.Label251)
        Me.PanelDI7.Controls.Add(Me.DI7LED2)
        Me.PanelDI7.Controls.Add(Me.DI7LED)
        Me.PanelDI7.Location = New System.Drawing.Point(10, 232)
        Me.PanelDI7.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelDI7.Name = "PanelDI7"
        Me.PanelDI7.Size = New System.Drawing.Size(171, 36)
        Me.PanelDI7.TabIndex = 91
        '
        'Label251
        '
        Me.Label251.AutoSize = True
        Me.Label251.Location = New System.Drawing.Point(42, 13)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(114, 15)
        Me.Label251.TabIndex = 78
        Me.Label251.Text = "DI-7 Switched State"
        '
        'DI7LED2
        '
        Me.DI7LED2.Image = CType(resources.GetObject("DI7LED2.Image"), System.Drawing.Image)
        Me.DI7LED2.Location = New System.Drawing.Point(4, 5)
        Me.DI7LED2.Name = "DI7LED2"
        Me.DI7LED2.Size = New System.Drawing.Size(31, 29)
        Me.DI7LED2.TabIndex = 72
        Me.DI7LED2.TabStop = False
        '
        'DI7LED
        '
        Me.DI7LED.Image = CType(resources.GetObject("DI7LED.Image"), System.Drawing.Image)
        Me.DI7LED.Location = New System.Drawing.Point(4, 5)
        Me.DI7LED.Name = "DI7LED"
        Me.DI7LED.Size = New System.Drawing.Size(31, 29)
        Me.DI7LED.TabIndex = 75
        Me.DI7LED.TabStop = False
        '
        'PanelDI8
        '
        Me.PanelDI8.Controls.Add(Me.Label250)
        Me.PanelDI8.Controls.Add(Me.DI8LED2)
        Me.PanelDI8.Controls.Add(Me.DI8LED)
        Me.PanelDI8.Location = New System.Drawing.Point(10, 267)
        Me.PanelDI8.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelDI8.Name = "PanelDI8"
        Me.PanelDI8.Size = New System.Drawing.Size(171, 36)
        Me.PanelDI8.TabIndex = 92
        '
        'Label250
        '
        Me.Label250.AutoSize = True
        Me.Label250.Location = New System.Drawing.Point(42, 9)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(114, 15)
        Me.Label250.TabIndex = 79
        Me.Label250.Text = "DI-8 Switched State"
        '
        'DI8LED2
        '
        Me.DI8LED2.Image = CType(resources.GetObject("DI8LED2.Image"), System.Drawing.Image)
        Me.DI8LED2.Location = New System.Drawing.Point(4, 3)
        Me.DI8LED2.Name = "DI8LED2"
        Me.DI8LED2.Size = New System.Drawing.Size(31, 29)
        Me.DI8LED2.TabIndex = 73
        Me.DI8LED2.TabStop = False
        '
        'DI8LED
        '
        Me.DI8LED.Image = CType(resources.GetObject("DI8LED.Image"), System.Drawing.Image)
        Me.DI8LED.Location = New System.Drawing.Point(4, 3)
        Me.DI8LED.Name = "DI8LED"
        Me.DI8LED.Size = New System.Drawing.Size(31, 29)
        Me.DI8LED.TabIndex = 76
        Me.DI8LED.TabStop = False
        '
        'PanelDI4
        '
        Me.PanelDI4.Controls.Add(Me.Label82)
        Me.PanelDI4.Controls.Add(Me.DI4LED2)
        Me.PanelDI4.Controls.Add(Me.DI4LED)
        Me.PanelDI4.Location = New System.Drawing.Point(10, 124)
        Me.PanelDI4.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelDI4.Name = "PanelDI4"
        Me.PanelDI4.Size = New System.Drawing.Size(171, 36)
        Me.PanelDI4.TabIndex = 95
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(40, 9)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(114, 15)
        Me.Label82.TabIndex = 64
        Me.Label82.Text = "DI-4 Switched State"
        '
        'DI4LED2
        '
        Me.DI4LED2.Image = CType(resources.GetObject("DI4LED2.Image"), System.Drawing.Image)
        Me.DI4LED2.Location = New System.Drawing.Point(3, 3)
        Me.DI4LED2.Name = "DI4LED2"
        Me.DI4LED2.Size = New System.Drawing.Size(31, 29)
        Me.DI4LED2.TabIndex = 55
        Me.DI4LED2.TabStop = False
        '
        'DI4LED
        '
        Me.DI4LED.Image = CType(resources.GetObject("DI4LED.Image"), System.Drawing.Image)
        Me.DI4LED.Location = New System.Drawing.Point(3, 3)
        Me.DI4LED.Name = "DI4LED"
        Me.DI4LED.Size = New System.Drawing.Size(31, 29)
        Me.DI4LED.TabIndex = 59
        Me.DI4LED.TabStop = False
        '
        'PanelDI3
        '
        Me.PanelDI3.Controls.Add(Me.Label81)
        Me.PanelDI3.Controls.Add(Me.DI3LED2)
        Me.PanelDI3.Controls.Add(Me.DI3LED)
        Me.PanelDI3.Location = New System.Drawing.Point(10, 88)
        Me.PanelDI3.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelDI3.Name = "PanelDI3"
        Me.PanelDI3.Size = New System.Drawing.Size(171, 36)
        Me.PanelDI3.TabIndex = 96
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(42, 11)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(114, 15)
        Me.Label81.TabIndex = 63
        Me.Label81.Text = "DI-3 Switched State"
        '
        'DI3LED2
        '
        Me.DI3LED2.Image = CType(resources.GetObject("DI3LED2.Image"), System.Drawing.Image)
        Me.DI3LED2.Location = New System.Drawing.Point(4, 3)
        Me.DI3LED2.Name = "DI3LED2"
        Me.DI3LED2.Size = New System.Drawing.Size(31, 29)
        Me.DI3LED2.TabIndex = 54
        Me.DI3LED2.TabStop = False
        '
        'DI3LED
        '
        Me.DI3LED.Image = CType(resources.GetObject("DI3LED.Image"), System.Drawing.Image)
        Me.DI3LED.Location = New System.Drawing.Point(4, 3)
        Me.DI3LED.Name = "DI3LED"
        Me.DI3LED.Size = New System.Drawing.Size(31, 29)
        Me.DI3LED.TabIndex = 58
        Me.DI3LED.TabStop = False
        '
        'GroupBoxDF
        '
        Me.GroupBoxDF.Controls.Add(Me.PanelAuto)
        Me.GroupBoxDF.Controls.Add(Me.PanelMap)
        Me.GroupBoxDF.Controls.Add(Me.PanelEco)
        Me.GroupBoxDF.Controls.Add(Me.PanelOd)
        Me.GroupBoxDF.Controls.Add(Me.PanelStall)
        Me.GroupBoxDF.Controls.Add(Me.PanelBrake)
        Me.GroupBoxDF.Controls.Add(Me.PanelTCU)
        Me.GroupBoxDF.Controls.Add(Me.PanelLimp)
        Me.GroupBoxDF.Controls.Add(Me.Panel39)
        Me.GroupBoxDF.Controls.Add(Me.Panel40)
        Me.GroupBoxDF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxDF.Location = New System.Drawing.Point(410, 10)
        Me.GroupBoxDF.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxDF.Name = "GroupBoxDF"
        Me.GroupBoxDF.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxDF.Size = New System.Drawing.Size(190, 534)
        Me.GroupBoxDF.TabIndex = 109
        Me.GroupBoxDF.TabStop = False
        Me.GroupBoxDF.Text = "Digital Function State"
        '
        'PanelAuto
        '
        Me.PanelAuto.Controls.Add(Me.AutoInputLed)
        Me.PanelAuto.Controls.Add(Me.AutoInputLED2)
        Me.PanelAuto.Controls.Add(Me.Label105)
        Me.PanelAuto.Location = New System.Drawing.Point(10, 88)
        Me.PanelAuto.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelAuto.Name = "PanelAuto"
        Me.PanelAuto.Size = New System.Drawing.Size(171, 36)
        Me.PanelAuto.TabIndex = 106
        '
        'AutoInputLed
        '
        Me.AutoInputLed.Image = CType(resources.GetObject("AutoInputLed.Image"), System.Drawing.Image)
        Me.AutoInputLed.Location = New System.Drawing.Point(4, 5)
        Me.AutoInputLed.Name = "AutoInputLed"
        Me.AutoInputLed.Size = New System.Drawing.Size(31, 29)
        Me.AutoInputLed.TabIndex = 51
        Me.AutoInputLed.TabStop = False
        '
        'AutoInputLED2
        '
        Me.AutoInputLED2.Image = CType(resources.GetObject("AutoInputLED2.Image"), System.Drawing.Image)
        Me.AutoInputLED2.Location = New System.Drawing.Point(4, 5)
        Me.AutoInputLED2.Name = "AutoInputLED2"
        Me.AutoInputLED2.Size = New System.Drawing.Size(31, 29)
        Me.AutoInputLED2.TabIndex = 52
        Me.AutoInputLED2.TabStop = False
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(42, 11)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(112, 15)
        Me.Label105.TabIndex = 61
        Me.Label105.Text = "Auto / Manual Input"
        '
        'PanelMap
        '
        Me.PanelMap.Controls.Add(Me.MapInputLed)
        Me.PanelMap.Controls.Add(Me.Label104)
        Me.PanelMap.Controls.Add(Me.MapInputLed2)
        Me.PanelMap.Location = New System.Drawing.Point(10, 124)
        Me.PanelMap.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelMap.Name = "PanelMap"
        Me.PanelMap.Size = New System.Drawing.Size(171, 36)
        Me.PanelMap.TabIndex = 105
        '
        'MapInputLed
        '
        Me.MapInputLed.Image = CType(resources.GetObject("MapInputLed.Image"), System.Drawing.Image)
        Me.MapInputLed.Location = New System.Drawing.Point(4, 5)
        Me.MapInputLed.Name = "MapInputLed"
        Me.MapInputLed.Size = New System.Drawing.Size(31, 29)
        Me.MapInputLed.TabIndex = 57
        Me.MapInputLed.TabStop = False
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(42, 11)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(96, 15)
        Me.Label104.TabIndex = 62
        Me.Label104.Text = "Sport / Eco Input"
        '
        'MapInputLed2
        '
        Me.MapInputLed2.Image = CType(resources.GetObject("MapInputLed2.Image"), System.Drawing.Image)
        Me.MapInputLed2.Location = New System.Drawing.Point(4, 5)
        Me.MapInputLed2.Name = "MapInputLed2"
        Me.MapInputLed2.Size = New System.Drawing.Size(31, 29)
        Me.MapInputLed2.TabIndex = 53
        Me.MapInputLed2.TabStop = False
        '
        'PanelEco
        '
        Me.PanelEco.Controls.Add(Me.EcoLED)
        Me.PanelEco.Controls.Add(Me.PictureBox2)
        Me.PanelEco.Controls.Add(Me.Label60)
        Me.PanelEco.Location = New System.Drawing.Point(10, 338)
        Me.PanelEco.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelEco.Name = "PanelEco"
        Me.PanelEco.Size = New System.Drawing.Size(171, 36)
        Me.PanelEco.TabIndex = 104
        '
        'EcoLED
        '
        Me.EcoLED.Image = CType(resources.GetObject("EcoLED.Image"), System.Drawing.Image)
        Me.EcoLED.Location = New System.Drawing.Point(4, 3)
        Me.EcoLED.Name = "EcoLED"
        Me.EcoLED.Size = New System.Drawing.Size(31, 29)
        Me.EcoLED.TabIndex = 55
        Me.EcoLED.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(4, 3)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(31, 29)
        Me.PictureBox2.TabIndex = 56
        Me.PictureBox2.TabStop = False
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(38, 12)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(77, 15)
        Me.Label60.TabIndex = 53
        Me.Label60.Text = "Economy On"
        '
        'PanelOd
        '
        Me.PanelOd.Controls.Add(Me.OdLed)
        Me.PanelOd.Controls.Add(Me.Label31)
        Me.PanelOd.Controls.Add(Me.OdLedOff)
        Me.PanelOd.Location = New System.Drawing.Point(10, 302)
        Me.PanelOd.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelOd.Name = "PanelOd"
        Me.PanelOd.Size = New System.Drawing.Size(171, 36)
        Me.PanelOd.TabIndex = 103
        '
        'OdLed
        '
        Me.OdLed.Image = CType(resources.GetObject("OdLed.Image"), System.Drawing.Image)
        Me.OdLed.Location = New System.Drawing.Point(4, 3)
        Me.OdLed.Name = "OdLed"
        Me.OdLed.Size = New System.Drawing.Size(31, 29)
        Me.OdLed.TabIndex = 30
        Me.OdLed.TabStop = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(38, 11)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(76, 15)
        Me.Label31.TabIndex = 17
        Me.Label31.Text = "Overdrive Off"
        '
        'OdLedOff
        '
        Me.OdLedOff.Image = CType(resources.GetObject("OdLedOff.Image"), System.Drawing.Image)
        Me.OdLedOff.Location = New System.Drawing.Point(4, 3)
        Me.OdLedOff.Name = "OdLedOff"
        Me.OdLedOff.Size = New System.Drawing.Size(31, 29)
        Me.OdLedOff.TabIndex = 18
        Me.OdLedOff.TabStop = False
        '
        'PanelStall
        '
        Me.PanelStall.Controls.Add(Me.Label108)
        Me.PanelStall.Controls.Add(Me.StallupInputLedOn)
        Me.PanelStall.Controls.Add(Me.StallupDiagLEDOff)
        Me.PanelStall.Location = New System.Drawing.Point(10, 267)
        Me.PanelStall.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelStall.Name = "PanelStall"
        Me.PanelStall.Size = New System.Drawing.Size(171, 36)
        Me.PanelStall.TabIndex = 102
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(41, 11)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(114, 15)
        Me.Label108.TabIndex = 68
        Me.Label108.Text = "Stallup Mode Active"
        '
        'StallupInputLedOn
        '
        Me.StallupInputLedOn.Image = CType(resources.GetObject("StallupInputLedOn.Image"), System.Drawing.Image)
        Me.StallupInputLedOn.Location = New System.Drawing.Point(4, 3)
        Me.StallupInputLedOn.Name = "StallupInputLedOn"
        Me.StallupInputLedOn.Size = New System.Drawing.Size(31, 29)
        Me.StallupInputLedOn.TabIndex = 67
        Me.StallupInputLedOn.TabStop = False
        '
        'StallupDiagLEDOff
        '
        Me.StallupDiagLEDOff.Image = CType(resources.GetObject("StallupDiagLEDOff.Image"), System.Drawing.Image)
        Me.StallupDiagLEDOff.Location = New System.Drawing.Point(4, 3)
        Me.StallupDiagLEDOff.Name = "StallupDiagLEDOff"
        Me.StallupDiagLEDOff.Size = New System.Drawing.Size(31, 29)
        Me.StallupDiagLEDOff.TabIndex = 66
        Me.StallupDiagLEDOff.TabStop = False
        '
        'PanelBrake
        '
        Me.PanelBrake.Controls.Add(Me.BrakeLED)
        Me.PanelBrake.Controls.Add(Me.PcsLed)
        Me.PanelBrake.Controls.Add(Me.Label86)
        Me.PanelBrake.Location = New System.Drawing.Point(10, 231)
        Me.PanelBrake.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelBrake.Name = "PanelBrake"
        Me.PanelBrake.Size = New System.Drawing.Size(171, 36)
        Me.PanelBrake.TabIndex = 101
        '
        'BrakeLED
        '
        Me.BrakeLED.Image = CType(resources.GetObject("BrakeLED.Image"), System.Drawing.Image)
        Me.BrakeLED.Location = New System.Drawing.Point(4, 5)
        Me.BrakeLED.Name = "BrakeLED"
        Me.BrakeLED.Size = New System.Drawing.Size(31, 29)
        Me.BrakeLED.TabIndex = 60
        Me.BrakeLED.TabStop = False
        '
        'PcsLed
        '
        Me.PcsLed.Image = CType(resources.GetObject("PcsLed.Image"), System.Drawing.Image)
        Me.PcsLed.Location = New System.Drawing.Point(4, 5)
        Me.PcsLed.Name = "PcsLed"
        Me.PcsLed.Size = New System.Drawing.Size(31, 29)
        Me.PcsLed.TabIndex = 56
        Me.PcsLed.TabStop = False
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(42, 11)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(112, 15)
        Me.Label86.TabIndex = 65
        Me.Label86.Text = "Brake Switch Active"
        '
        'PanelTCU
        '
        Me.PanelTCU.Controls.Add(Me.TcuActiveLed)
        Me.PanelTCU.Controls.Add(Me.PictureBox5)
        Me.PanelTCU.Controls.Add(Me.Label102)
        Me.PanelTCU.Location = New System.Drawing.Point(10, 195)
        Me.PanelTCU.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelTCU.Name = "PanelTCU"
        Me.PanelTCU.Size = New System.Drawing.Size(171, 36)
        Me.PanelTCU.TabIndex = 100
        '
        'TcuActiveLed
        '
        Me.TcuActiveLed.Image = CType(resources.GetObject("TcuActiveLed.Image"), System.Drawing.Image)
        Me.TcuActiveLed.Location = New System.Drawing.Point(4, 3)
        Me.TcuActiveLed.Name = "TcuActiveLed"
        Me.TcuActiveLed.Size = New System.Drawing.Size(31, 29)
        Me.TcuActiveLed.TabIndex = 59
        Me.TcuActiveLed.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(4, 3)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(31, 29)
        Me.PictureBox5.TabIndex = 55
        Me.PictureBox5.TabStop = False
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(42, 9)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(100, 15)
        Me.Label102.TabIndex = 64
        Me.Label102.Text = "TCU Mode Active"
        '
        'PanelLimp
        '
        Me.PanelLimp.Controls.Add(Me.LimpModeLed)
        Me.PanelLimp.Controls.Add(Me.LimpModeLed2)
        Me.PanelLimp.Controls.Add(Me.Label103)
        Me.PanelLimp.Location = New System.Drawing.Point(10, 159)
        Me.PanelLimp.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelLimp.Name = "PanelLimp"
        Me.PanelLimp.Size = New System.Drawing.Size(171, 36)
        Me.PanelLimp.TabIndex = 99
        '
        'LimpModeLed
        '
        Me.LimpModeLed.Image = CType(resources.GetObject("LimpModeLed.Image"), System.Drawing.Image)
        Me.LimpModeLed.Location = New System.Drawing.Point(4, 3)
        Me.LimpModeLed.Name = "LimpModeLed"
        Me.LimpModeLed.Size = New System.Drawing.Size(31, 29)
        Me.LimpModeLed.TabIndex = 58
        Me.LimpModeLed.TabStop = False
        '
        'LimpModeLed2
        '
        Me.LimpModeLed2.Image = CType(resources.GetObject("LimpModeLed2.Image"), System.Drawing.Image)
        Me.LimpModeLed2.Location = New System.Drawing.Point(4, 3)
        Me.LimpModeLed2.Name = "LimpModeLed2"
        Me.LimpModeLed2.Size = New System.Drawing.Size(31, 29)
        Me.LimpModeLed2.TabIndex = 54
        Me.LimpModeLed2.TabStop = False
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(42, 11)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(104, 15)
        Me.Label103.TabIndex = 63
        Me.Label103.Text = "Limp Mode Active"
        '
        'Panel39
        '
        Me.Panel39.Controls.Add(Me.DnBtnLed)
        Me.Panel39.Controls.Add(Me.Label30)
        Me.Panel39.Controls.Add(Me.DnBtnLedOff)
        Me.Panel39.Location = New System.Drawing.Point(10, 52)
        Me.Panel39.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(171, 36)
        Me.Panel39.TabIndex = 98
        '
        'DnBtnLed
        '
        Me.DnBtnLed.Image = CType(resources.GetObject("DnBtnLed.Image"), System.Drawing.Image)
        Me.DnBtnLed.Location = New System.Drawing.Point(4, 3)
        Me.DnBtnLed.Name = "DnBtnLed"
        Me.DnBtnLed.Size = New System.Drawing.Size(31, 29)
        Me.DnBtnLed.TabIndex = 29
        Me.DnBtnLed.TabStop = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(40, 11)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(77, 15)
        Me.Label30.TabIndex = 16
        Me.Label30.Text = "Down Button"
        '
        'DnBtnLedOff
        '
        Me.DnBtnLedOff.Image = CType(resources.GetObject("DnBtnLedOff.Image"), System.Drawing.Image)
        Me.DnBtnLedOff.Location = New System.Drawing.Point(4, 3)
        Me.DnBtnLedOff.Name = "DnBtnLedOff"
        Me.DnBtnLedOff.Size = New System.Drawing.Size(31, 29)
        Me.DnBtnLedOff.TabIndex = 11
        Me.DnBtnLedOff.TabStop = False
        '
        'Panel40
        '
        Me.Panel40.Controls.Add(Me.UpBtnLed)
        Me.Panel40.Controls.Add(Me.Label29)
        Me.Panel40.Controls.Add(Me.UpBtnLedOff)
        Me.Panel40.Location = New System.Drawing.Point(10, 16)
        Me.Panel40.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(171, 36)
        Me.Panel40.TabIndex = 97
        '
        'UpBtnLed
        '
        Me.UpBtnLed.Image = CType(resources.GetObject("UpBtnLed.Image"), System.Drawing.Image)
        Me.UpBtnLed.Location = New System.Drawing.Point(4, 3)
        Me.UpBtnLed.Name = "UpBtnLed"
        Me.UpBtnLed.Size = New System.Drawing.Size(31, 29)
        Me.UpBtnLed.TabIndex = 28
        Me.UpBtnLed.TabStop = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(40, 7)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(61, 15)
        Me.Label29.TabIndex = 15
        Me.Label29.Text = "Up Button"
        '
        'UpBtnLedOff
        '
        Me.UpBtnLedOff.Image = CType(resources.GetObject("UpBtnLedOff.Image"), System.Drawing.Image)
        Me.UpBtnLedOff.Location = New System.Drawing.Point(4, 3)
        Me.UpBtnLedOff.Name = "UpBtnLedOff"
        Me.UpBtnLedOff.Size = New System.Drawing.Size(31, 29)
        Me.UpBtnLedOff.TabIndex = 10
        Me.UpBtnLedOff.TabStop = False
        '
        'GroupBoxOutCurrent
        '
        Me.GroupBoxOutCurrent.Controls.Add(Me.PanelCurrentDO34)
        Me.GroupBoxOutCurrent.Controls.Add(Me.PanelCurrentEFG)
        Me.GroupBoxOutCurrent.Controls.Add(Me.Label217)
        Me.GroupBoxOutCurrent.Controls.Add(Me.DO2Current)
        Me.GroupBoxOutCurrent.Controls.Add(Me.Label218)
        Me.GroupBoxOutCurrent.Controls.Add(Me.DO1Current)
        Me.GroupBoxOutCurrent.Controls.Add(Me.Label221)
        Me.GroupBoxOutCurrent.Controls.Add(Me.SolDCurrent)
        Me.GroupBoxOutCurrent.Controls.Add(Me.Label222)
        Me.GroupBoxOutCurrent.Controls.Add(Me.SolCCurrent)
        Me.GroupBoxOutCurrent.Controls.Add(Me.Label223)
        Me.GroupBoxOutCurrent.Controls.Add(Me.SolBCurrent)
        Me.GroupBoxOutCurrent.Controls.Add(Me.Label224)
        Me.GroupBoxOutCurrent.Controls.Add(Me.SolACurrent)
        Me.GroupBoxOutCurrent.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxOutCurrent.Location = New System.Drawing.Point(1010, 10)
        Me.GroupBoxOutCurrent.Name = "GroupBoxOutCurrent"
        Me.GroupBoxOutCurrent.Size = New System.Drawing.Size(190, 336)
        Me.GroupBoxOutCurrent.TabIndex = 79
        Me.GroupBoxOutCurrent.TabStop = False
        Me.GroupBoxOutCurrent.Text = "Output Current [mA]"
        '
        'PanelCurrentDO34
        '
        Me.PanelCurrentDO34.Controls.Add(Me.Label247)
        Me.PanelCurrentDO34.Controls.Add(Me.DO4Current)
        Me.PanelCurrentDO34.Controls.Add(Me.Label248)
        Me.PanelCurrentDO34.Controls.Add(Me.DO3Current)
        Me.PanelCurrentDO34.Location = New System.Drawing.Point(0, 245)
        Me.PanelCurrentDO34.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelCurrentDO34.Name = "PanelCurrentDO34"
        Me.PanelCurrentDO34.Size = New System.Drawing.Size(185, 53)
        Me.PanelCurrentDO34.TabIndex = 24
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.Location = New System.Drawing.Point(6, 32)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(46, 15)
        Me.Label247.TabIndex = 22
        Me.Label247.Text = "DO-4 ="
        '
        'DO4Current
        '
        Me.DO4Current.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DO4Current.Location = New System.Drawing.Point(60, 29)
        Me.DO4Current.Name = "DO4Current"
        Me.DO4Current.ReadOnly = True
        Me.DO4Current.Size = New System.Drawing.Size(84, 23)
        Me.DO4Current.TabIndex = 21
        Me.DO4Current.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DO4Current.WordWrap = False
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.Location = New System.Drawing.Point(6, 6)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(46, 15)
        Me.Label248.TabIndex = 20
        Me.Label248.Text = "DO-3 ="
        '
        'DO3Current
        '
        Me.DO3Current.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DO3Current.Location = New System.Drawing.Point(60, 3)
        Me.DO3Current.Name = "DO3Current"
        Me.DO3Current.ReadOnly = True
        Me.DO3Current.Size = New System.Drawing.Size(84, 23)
        Me.DO3Current.TabIndex = 19
        Me.DO3Current.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DO3Current.WordWrap = False
        '
        'PanelCurrentEFG
        '
        Me.PanelCurrentEFG.Controls.Add(Me.Label246)
        Me.PanelCurrentEFG.Controls.Add(Me.SolGCurrent)
        Me.PanelCurrentEFG.Controls.Add(Me.Label219)
        Me.PanelCurrentEFG.Controls.Add(Me.SolFCurrent)
        Me.PanelCurrentEFG.Controls.Add(Me.Label220)
        Me.PanelCurrentEFG.Controls.Add(Me.SolECurrent)
        Me.PanelCurrentEFG.Location = New System.Drawing.Point(1, 119)
        Me.PanelCurrentEFG.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelCurrentEFG.Name = "PanelCurrentEFG"
        Me.PanelCurrentEFG.Size = New System.Drawing.Size(184, 75)
        Me.PanelCurrentEFG.TabIndex = 23
        '
        'Label246
        '
        Me.Label246.AutoSize = True
        Me.Label246.Location = New System.Drawing.Point(5, 55)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(54, 15)
        Me.Label246.TabIndex = 18
        Me.Label246.Text = "SOL-G ="
        '
        'SolGCurrent
        '
        Me.SolGCurrent.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SolGCurrent.Location = New System.Drawing.Point(60, 53)
        Me.SolGCurrent.Name = "SolGCurrent"
        Me.SolGCurrent.ReadOnly = True
        Me.SolGCurrent.Size = New System.Drawing.Size(84, 23)
        Me.SolGCurrent.TabIndex = 17
        Me.SolGCurrent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SolGCurrent.WordWrap = False
        '
        'Label219
        '
        Me.Label219.AutoSize = True
        Me.Label219.Location = New System.Drawing.Point(5, 32)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(52, 15)
        Me.Label219.TabIndex = 12
        Me.Label219.Text = "SOL-F ="
        '
        'SolFCurrent
        '
        Me.SolFCurrent.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SolFCurrent.Location = New System.Drawing.Point(60, 29)
        Me.SolFCurrent.Name = "SolFCurrent"
        Me.SolFCurrent.ReadOnly = True
        Me.SolFCurrent.Size = New System.Drawing.Size(84, 23)
        Me.SolFCurrent.TabIndex = 11
        Me.SolFCurrent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SolFCurrent.WordWrap = False
        '
        'Label220
        '
        Me.Label220.AutoSize = True
        Me.Label220.Location = New System.Drawing.Point(5, 6)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(53, 15)
        Me.Label220.TabIndex = 10
        Me.Label220.Text = "SOL-E ="
        '
        'SolECurrent
        '
        Me.SolECurrent.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SolECurrent.Location = New System.Drawing.Point(60, 3)
        Me.SolECurrent.Name = "SolECurrent"
        Me.SolECurrent.ReadOnly = True
        Me.SolECurrent.Size = New System.Drawing.Size(84, 23)
        Me.SolECurrent.TabIndex = 9
        Me.SolECurrent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SolECurrent.WordWrap = False
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.Location = New System.Drawing.Point(6, 226)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(46, 15)
        Me.Label217.TabIndex = 16
        Me.Label217.Text = "DO-2 ="
        '
        'DO2Current
        '
        Me.DO2Current.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DO2Current.Location = New System.Drawing.Point(60, 223)
        Me.DO2Current.Name = "DO2Current"
        Me.DO2Current.ReadOnly = True
        Me.DO2Current.Size = New System.Drawing.Size(84, 23)
        Me.DO2Current.TabIndex = 15
        Me.DO2Current.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DO2Current.WordWrap = False
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.Location = New System.Drawing.Point(6, 200)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(46, 15)
        Me.Label218.TabIndex = 14
        Me.Label218.Text = "DO-1 ="
        '
        'DO1Current
        '
        Me.DO1Current.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DO1Current.Location = New System.Drawing.Point(60, 197)
        Me.DO1Current.Name = "DO1Current"
        Me.DO1Current.ReadOnly = True
        Me.DO1Current.Size = New System.Drawing.Size(84, 23)
        Me.DO1Current.TabIndex = 13
        Me.DO1Current.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DO1Current.WordWrap = False
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.Location = New System.Drawing.Point(6, 99)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(54, 15)
        Me.Label221.TabIndex = 8
        Me.Label221.Text = "SOL-D ="
        '
        'SolDCurrent
        '
        Me.SolDCurrent.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SolDCurrent.Location = New System.Drawing.Point(60, 96)
        Me.SolDCurrent.Name = "SolDCurrent"
        Me.SolDCurrent.ReadOnly = True
        Me.SolDCurrent.Size = New System.Drawing.Size(84, 23)
        Me.SolDCurrent.TabIndex = 7
        Me.SolDCurrent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SolDCurrent.WordWrap = False
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.Location = New System.Drawing.Point(6, 73)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(53, 15)
        Me.Label222.TabIndex = 6
        Me.Label222.Text = "SOL-C ="
        '
        'SolCCurrent
        '
        Me.SolCCurrent.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SolCCurrent.Location = New System.Drawing.Point(60, 70)
        Me.SolCCurrent.Name = "SolCCurrent"
        Me.SolCCurrent.ReadOnly = True
        Me.SolCCurrent.Size = New System.Drawing.Size(84, 23)
        Me.SolCCurrent.TabIndex = 5
        Me.SolCCurrent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SolCCurrent.WordWrap = False
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.Location = New System.Drawing.Point(6, 47)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(53, 15)
        Me.Label223.TabIndex = 4
        Me.Label223.Text = "SOL-B ="
        '
        'SolBCurrent
        '
        Me.SolBCurrent.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SolBCurrent.Location = New System.Drawing.Point(60, 44)
        Me.SolBCurrent.Name = "SolBCurrent"
        Me.SolBCurrent.ReadOnly = True
        Me.SolBCurrent.Size = New System.Drawing.Size(84, 23)
        Me.SolBCurrent.TabIndex = 3
        Me.SolBCurrent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SolBCurrent.WordWrap = False
        '
        'Label224
        '
        Me.Label224.AutoSize = True
        Me.Label224.Location = New System.Drawing.Point(6, 21)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(52, 15)
        Me.Label224.TabIndex = 2
        Me.Label224.Text = "SOL-A ="
        '
        'SolACurrent
        '
        Me.SolACurrent.BackColor = System.Drawing.SystemColors.Control
        Me.SolACurrent.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SolACurrent.Location = New System.Drawing.Point(60, 18)
        Me.SolACurrent.Name = "SolACurrent"
        Me.SolACurrent.ReadOnly = True
        Me.SolACurrent.Size = New System.Drawing.Size(84, 23)
        Me.SolACurrent.TabIndex = 1
        Me.SolACurrent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SolACurrent.WordWrap = False
        '
        'TabPageDnShift
        '
        Me.TabPageDnShift.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPageDnShift.Controls.Add(Me.GroupBoxODdnshift)
        Me.TabPageDnShift.Controls.Add(Me.GroupBoxDNSHFTPROTO)
        Me.TabPageDnShift.Location = New System.Drawing.Point(4, 34)
        Me.TabPageDnShift.Name = "TabPageDnShift"
        Me.TabPageDnShift.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageDnShift.Size = New System.Drawing.Size(1236, 623)
        Me.TabPageDnShift.TabIndex = 2
        Me.TabPageDnShift.Text = "DN Shift"
        '
        'GroupBoxODdnshift
        '
        Me.GroupBoxODdnshift.Controls.Add(Me.TextBoxOdTpsDur)
        Me.GroupBoxODdnshift.Controls.Add(Me.Label13)
        Me.GroupBoxODdnshift.Controls.Add(Me.CheckBoxOdShifter)
        Me.GroupBoxODdnshift.Controls.Add(Me.Label16)
        Me.GroupBoxODdnshift.Controls.Add(Me.TextBoxOdTps)
        Me.GroupBoxODdnshift.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxODdnshift.Location = New System.Drawing.Point(27, 132)
        Me.GroupBoxODdnshift.Name = "GroupBoxODdnshift"
        Me.GroupBoxODdnshift.Size = New System.Drawing.Size(266, 106)
        Me.GroupBoxODdnshift.TabIndex = 5
        Me.GroupBoxODdnshift.TabStop = False
        Me.GroupBoxODdnshift.Text = "O/D Down Shift Config"
        '
        'TextBoxOdTpsDur
        '
        Me.TextBoxOdTpsDur.Location = New System.Drawing.Point(160, 76)
        Me.TextBoxOdTpsDur.Name = "TextBoxOdTpsDur"
        Me.TextBoxOdTpsDur.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxOdTpsDur.TabIndex = 5
        Me.TextBoxOdTpsDur.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBoxOdTpsDur, "Time to allow overdrive before downshifting when throttle is higher than max TPS." &
        " Default is 50")
        Me.TextBoxOdTpsDur.WordWrap = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 80)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(97, 15)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "Debounce TPS="
        '
        'CheckBoxOdShifter
        '
        Me.CheckBoxOdShifter.AutoSize = True
        Me.CheckBoxOdShifter.Location = New System.Drawing.Point(6, 19)
        Me.CheckBoxOdShifter.Name = "CheckBoxOdShifter"
        Me.CheckBoxOdShifter.Size = New System.Drawing.Size(199, 19)
        Me.CheckBoxOdShifter.TabIndex = 3
        Me.CheckBoxOdShifter.Text = "Enable auto downshift from O/D"
        Me.ToolTip1.SetToolTip(Me.CheckBoxOdShifter, "Prevent overdrive when throttle position is above the user defined position. Usef" &
        "ul on transmissions with a weak overdrive where not desirable to use overdrive u" &
        "nder full power. ")
        Me.CheckBoxOdShifter.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 47)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(129, 15)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "Max Throttle Position="
        '
        'TextBoxOdTps
        '
        Me.TextBoxOdTps.Location = New System.Drawing.Point(160, 44)
        Me.TextBoxOdTps.Name = "TextBoxOdTps"
        Me.TextBoxOdTps.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxOdTps.TabIndex = 1
        Me.TextBoxOdTps.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBoxOdTps, "Max throttle position to allow overdrive. Default value is 95%.")
        Me.TextBoxOdTps.WordWrap = False
        '
        'GroupBoxDNSHFTPROTO
        '
        Me.GroupBoxDNSHFTPROTO.Controls.Add(Me.CheckBoxEnableDnShiftPro)
        Me.GroupBoxDNSHFTPROTO.Controls.Add(Me.Label17)
        Me.GroupBoxDNSHFTPROTO.Controls.Add(Me.TextBoxDnShiftRPM)
        Me.GroupBoxDNSHFTPROTO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxDNSHFTPROTO.Location = New System.Drawing.Point(27, 32)
        Me.GroupBoxDNSHFTPROTO.Name = "GroupBoxDNSHFTPROTO"
        Me.GroupBoxDNSHFTPROTO.Size = New System.Drawing.Size(266, 72)
        Me.GroupBoxDNSHFTPROTO.TabIndex = 4
        Me.GroupBoxDNSHFTPROTO.TabStop = False
        Me.GroupBoxDNSHFTPROTO.Text = "Down Shift Protection"
        '
        'CheckBoxEnableDnShiftPro
        '
        Me.CheckBoxEnableDnShiftPro.AutoSize = True
        Me.CheckBoxEnableDnShiftPro.Location = New System.Drawing.Point(6, 19)
        Me.CheckBoxEnableDnShiftPro.Name = "CheckBoxEnableDnShiftPro"
        Me.CheckBoxEnableDnShiftPro.Size = New System.Drawing.Size(185, 19)
        Me.CheckBoxEnableDnShiftPro.TabIndex = 3
        Me.CheckBoxEnableDnShiftPro.Text = "Enable Down Shift Protection"
        Me.ToolTip1.SetToolTip(Me.CheckBoxEnableDnShiftPro, "Enable RPM down shift protection feature, prevents accidential down shifts when o" &
        "ver the user specified engine RPM.")
        Me.CheckBoxEnableDnShiftPro.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 47)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(166, 15)
        Me.Label17.TabIndex = 2
        Me.Label17.Text = "Block downshift above RPM="
        '
        'TextBoxDnShiftRPM
        '
        Me.TextBoxDnShiftRPM.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TextBoxDnShiftRPM.Location = New System.Drawing.Point(178, 44)
        Me.TextBoxDnShiftRPM.Name = "TextBoxDnShiftRPM"
        Me.TextBoxDnShiftRPM.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxDnShiftRPM.TabIndex = 1
        Me.TextBoxDnShiftRPM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBoxDnShiftRPM, "Engine RPM value to prevent accidential downshifts. Default value = 4500RPM")
        Me.TextBoxDnShiftRPM.WordWrap = False
        '
        'TabPageUpShift
        '
        Me.TabPageUpShift.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPageUpShift.Controls.Add(Me.GroupBox2)
        Me.TabPageUpShift.Location = New System.Drawing.Point(4, 34)
        Me.TabPageUpShift.Name = "TabPageUpShift"
        Me.TabPageUpShift.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageUpShift.Size = New System.Drawing.Size(1236, 623)
        Me.TabPageUpShift.TabIndex = 3
        Me.TabPageUpShift.Text = "Up Shifter"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GroupBoxUpShiftEnable)
        Me.GroupBox2.Controls.Add(Me.GroupBoxRpmTps)
        Me.GroupBox2.Controls.Add(Me.GroupBoxUpShiftDebounce)
        Me.GroupBox2.Controls.Add(Me.GroupBoxRPM5to6)
        Me.GroupBox2.Controls.Add(Me.GroupBoxRPM4to5)
        Me.GroupBox2.Controls.Add(Me.GroupBoxRPM3to4)
        Me.GroupBox2.Controls.Add(Me.GroupBoxRPM2to3)
        Me.GroupBox2.Controls.Add(Me.GroupBoxRPM1to2)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(24, 15)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(444, 381)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "RPM Up-Shifter Configuration"
        '
        'GroupBoxUpShiftEnable
        '
        Me.GroupBoxUpShiftEnable.Controls.Add(Me.Label282)
        Me.GroupBoxUpShiftEnable.Controls.Add(Me.PictureBox27)
    End Sub
End Class
