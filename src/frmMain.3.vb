Imports System.ComponentModel
Imports System.IO.Ports
Imports System.Text
Imports System.Runtime.InteropServices
Imports System.Threading
Imports System.Windows.Forms
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.ProgressBarRPM.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ProgressBarRPM.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.ProgressBarRPM.Location = New System.Drawing.Point(10, 20)
        Me.ProgressBarRPM.Maximum = 12000
        Me.ProgressBarRPM.Name = "ProgressBarRPM"
        Me.ProgressBarRPM.Size = New System.Drawing.Size(180, 10)
        Me.ProgressBarRPM.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBarRPM.TabIndex = 14
        '
        'TextBoxPPR
        '
        Me.TextBoxPPR.Location = New System.Drawing.Point(169, 70)
        Me.TextBoxPPR.Name = "TextBoxPPR"
        Me.TextBoxPPR.Size = New System.Drawing.Size(21, 21)
        Me.TextBoxPPR.TabIndex = 1
        Me.TextBoxPPR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBoxPPR, "Engine tach signal Pulse Per Revolution is used to calculate engine RPM. Default " &
        "setting is 2 for 4 cylinder, 3 for 6 cylinder, 4 for 8 cylinder.")
        Me.TextBoxPPR.WordWrap = False
        '
        'GroupBoxGear
        '
        Me.GroupBoxGear.Controls.Add(Me.LabelShifter2)
        Me.GroupBoxGear.Controls.Add(Me.DnBtnTest2)
        Me.GroupBoxGear.Controls.Add(Me.UpBtnTest2)
        Me.GroupBoxGear.Controls.Add(Me.TextBoxGear)
        Me.GroupBoxGear.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxGear.Location = New System.Drawing.Point(220, 10)
        Me.GroupBoxGear.Name = "GroupBoxGear"
        Me.GroupBoxGear.Size = New System.Drawing.Size(200, 100)
        Me.GroupBoxGear.TabIndex = 15
        Me.GroupBoxGear.TabStop = False
        Me.GroupBoxGear.Text = "Current Gear"
        '
        'LabelShifter2
        '
        Me.LabelShifter2.AutoSize = True
        Me.LabelShifter2.Location = New System.Drawing.Point(7, 76)
        Me.LabelShifter2.Name = "LabelShifter2"
        Me.LabelShifter2.Size = New System.Drawing.Size(158, 15)
        Me.LabelShifter2.TabIndex = 22
        Me.LabelShifter2.Text = "Shift Selector Position = N/A"
        '
        'DnBtnTest2
        '
        Me.DnBtnTest2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.DnBtnTest2.Location = New System.Drawing.Point(115, 42)
        Me.DnBtnTest2.Name = "DnBtnTest2"
        Me.DnBtnTest2.Size = New System.Drawing.Size(69, 23)
        Me.DnBtnTest2.TabIndex = 21
        Me.DnBtnTest2.Text = "DOWN"
        Me.DnBtnTest2.UseVisualStyleBackColor = False
        '
        'UpBtnTest2
        '
        Me.UpBtnTest2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UpBtnTest2.Location = New System.Drawing.Point(115, 16)
        Me.UpBtnTest2.Name = "UpBtnTest2"
        Me.UpBtnTest2.Size = New System.Drawing.Size(69, 23)
        Me.UpBtnTest2.TabIndex = 20
        Me.UpBtnTest2.Text = "UP"
        Me.UpBtnTest2.UseVisualStyleBackColor = False
        '
        'TextBoxGear
        '
        Me.TextBoxGear.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGear.Location = New System.Drawing.Point(10, 22)
        Me.TextBoxGear.Name = "TextBoxGear"
        Me.TextBoxGear.ReadOnly = True
        Me.TextBoxGear.Size = New System.Drawing.Size(80, 44)
        Me.TextBoxGear.TabIndex = 1
        Me.TextBoxGear.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxGear.WordWrap = False
        '
        'GroupBoxNumGears
        '
        Me.GroupBoxNumGears.Controls.Add(Me.CBTransType)
        Me.GroupBoxNumGears.Controls.Add(Me.Label283)
        Me.GroupBoxNumGears.Controls.Add(Me.Label21)
        Me.GroupBoxNumGears.Controls.Add(Me.TextBoxEntryGear)
        Me.GroupBoxNumGears.Controls.Add(Me.Label22)
        Me.GroupBoxNumGears.Controls.Add(Me.TextBoxForwardGears)
        Me.GroupBoxNumGears.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxNumGears.Location = New System.Drawing.Point(430, 230)
        Me.GroupBoxNumGears.Name = "GroupBoxNumGears"
        Me.GroupBoxNumGears.Size = New System.Drawing.Size(200, 100)
        Me.GroupBoxNumGears.TabIndex = 5
        Me.GroupBoxNumGears.TabStop = False
        Me.GroupBoxNumGears.Text = "Transmission Config"
        '
        'CBTransType
        '
        Me.CBTransType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBTransType.FormattingEnabled = True
        Me.CBTransType.Location = New System.Drawing.Point(59, 70)
        Me.CBTransType.Margin = New System.Windows.Forms.Padding(2)
        Me.CBTransType.Name = "CBTransType"
        Me.CBTransType.Size = New System.Drawing.Size(136, 23)
        Me.CBTransType.TabIndex = 5
        '
        'Label283
        '
        Me.Label283.AutoSize = True
        Me.Label283.Location = New System.Drawing.Point(11, 72)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(43, 15)
        Me.Label283.TabIndex = 4
        Me.Label283.Text = "Type ="
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(27, 46)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(74, 15)
        Me.Label21.TabIndex = 2
        Me.Label21.Text = "Entry Gear ="
        '
        'TextBoxEntryGear
        '
        Me.TextBoxEntryGear.Location = New System.Drawing.Point(120, 44)
        Me.TextBoxEntryGear.Name = "TextBoxEntryGear"
        Me.TextBoxEntryGear.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxEntryGear.TabIndex = 1
        Me.TextBoxEntryGear.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBoxEntryGear, resources.GetString("TextBoxEntryGear.ToolTip"))
        Me.TextBoxEntryGear.WordWrap = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(5, 21)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(98, 15)
        Me.Label22.TabIndex = 2
        Me.Label22.Text = "Forward Gears ="
        '
        'TextBoxForwardGears
        '
        Me.TextBoxForwardGears.Location = New System.Drawing.Point(119, 18)
        Me.TextBoxForwardGears.Name = "TextBoxForwardGears"
        Me.TextBoxForwardGears.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxForwardGears.TabIndex = 1
        Me.TextBoxForwardGears.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBoxForwardGears, "Sets the number of forward gears your transmission has. If you don't use overdrive" &
        " you can set this value to 1 less than actual. ")
        Me.TextBoxForwardGears.WordWrap = False
        '
        'GroupBoxSlip
        '
        Me.GroupBoxSlip.Controls.Add(Me.Label237)
        Me.GroupBoxSlip.Controls.Add(Me.ProgressBarSlip)
        Me.GroupBoxSlip.Controls.Add(Me.TBConverterSlip)
        Me.GroupBoxSlip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxSlip.Location = New System.Drawing.Point(220, 340)
        Me.GroupBoxSlip.Name = "GroupBoxSlip"
        Me.GroupBoxSlip.Size = New System.Drawing.Size(200, 100)
        Me.GroupBoxSlip.TabIndex = 124
        Me.GroupBoxSlip.TabStop = False
        Me.GroupBoxSlip.Text = "Converter slip"
        '
        'Label237
        '
        Me.Label237.AutoSize = True
        Me.Label237.Location = New System.Drawing.Point(15, 43)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(107, 15)
        Me.Label237.TabIndex = 109
        Me.Label237.Text = "Converter Slip % ="
        Me.Label237.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ProgressBarSlip
        '
        Me.ProgressBarSlip.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ProgressBarSlip.ForeColor = System.Drawing.Color.DarkRed
        Me.ProgressBarSlip.Location = New System.Drawing.Point(10, 20)
        Me.ProgressBarSlip.Name = "ProgressBarSlip"
        Me.ProgressBarSlip.Size = New System.Drawing.Size(180, 10)
        Me.ProgressBarSlip.Step = 1
        Me.ProgressBarSlip.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBarSlip.TabIndex = 14
        '
        'TBConverterSlip
        '
        Me.TBConverterSlip.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBConverterSlip.Location = New System.Drawing.Point(130, 37)
        Me.TBConverterSlip.Name = "TBConverterSlip"
        Me.TBConverterSlip.ReadOnly = True
        Me.TBConverterSlip.Size = New System.Drawing.Size(60, 23)
        Me.TBConverterSlip.TabIndex = 114
        Me.TBConverterSlip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TBConverterSlip.WordWrap = False
        '
        'GroupBoxAdaptive
        '
        Me.GroupBoxAdaptive.Controls.Add(Me.LabelAdaptive)
        Me.GroupBoxAdaptive.Controls.Add(Me.Label188)
        Me.GroupBoxAdaptive.Controls.Add(Me.AdaptiveMin)
        Me.GroupBoxAdaptive.Controls.Add(Me.Label187)
        Me.GroupBoxAdaptive.Controls.Add(Me.AdaptiveMax)
        Me.GroupBoxAdaptive.Controls.Add(Me.CheckBoxAdaptive)
        Me.GroupBoxAdaptive.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxAdaptive.Location = New System.Drawing.Point(430, 10)
        Me.GroupBoxAdaptive.Name = "GroupBoxAdaptive"
        Me.GroupBoxAdaptive.Size = New System.Drawing.Size(200, 100)
        Me.GroupBoxAdaptive.TabIndex = 76
        Me.GroupBoxAdaptive.TabStop = False
        Me.GroupBoxAdaptive.Text = "Adaptive"
        '
        'LabelAdaptive
        '
        Me.LabelAdaptive.AutoSize = True
        Me.LabelAdaptive.Location = New System.Drawing.Point(6, 36)
        Me.LabelAdaptive.Name = "LabelAdaptive"
        Me.LabelAdaptive.Size = New System.Drawing.Size(112, 15)
        Me.LabelAdaptive.TabIndex = 109
        Me.LabelAdaptive.Text = "Adaptive Mode % ="
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Location = New System.Drawing.Point(6, 81)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(109, 15)
        Me.Label188.TabIndex = 108
        Me.Label188.Text = "Eco Map when < ="
        '
        'AdaptiveMin
        '
        Me.AdaptiveMin.Location = New System.Drawing.Point(128, 78)
        Me.AdaptiveMin.Name = "AdaptiveMin"
        Me.AdaptiveMin.Size = New System.Drawing.Size(60, 21)
        Me.AdaptiveMin.TabIndex = 107
        Me.AdaptiveMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.AdaptiveMin, "Use economy shift map when adaptive value is below this value. Default is 30.")
        Me.AdaptiveMin.WordWrap = False
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Location = New System.Drawing.Point(6, 58)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(117, 15)
        Me.Label187.TabIndex = 106
        Me.Label187.Text = "Sport Map when > ="
        '
        'AdaptiveMax
        '
        Me.AdaptiveMax.Location = New System.Drawing.Point(128, 55)
        Me.AdaptiveMax.Name = "AdaptiveMax"
        Me.AdaptiveMax.Size = New System.Drawing.Size(60, 21)
        Me.AdaptiveMax.TabIndex = 105
        Me.AdaptiveMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.AdaptiveMax, "Use sport shift map when adaptive mode value is greater than this value. Default " &
        "is 70.")
        Me.AdaptiveMax.WordWrap = False
        '
        'CheckBoxAdaptive
        '
        Me.CheckBoxAdaptive.AutoSize = True
        Me.CheckBoxAdaptive.Location = New System.Drawing.Point(7, 17)
        Me.CheckBoxAdaptive.Name = "CheckBoxAdaptive"
        Me.CheckBoxAdaptive.Size = New System.Drawing.Size(183, 19)
        Me.CheckBoxAdaptive.TabIndex = 103
        Me.CheckBoxAdaptive.Text = "Enable Adaptive Shift Control"
        Me.ToolTip1.SetToolTip(Me.CheckBoxAdaptive, "Enable adaptive mode, will automatically switch between sport and economy shift m" &
        "aps based on throttle usage.")
        Me.CheckBoxAdaptive.UseVisualStyleBackColor = True
        '
        'GroupBoxPG
        '
        Me.GroupBoxPG.Controls.Add(Me.CheckBox63)
        Me.GroupBoxPG.Controls.Add(Me.CheckBox54)
        Me.GroupBoxPG.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxPG.Location = New System.Drawing.Point(846, 172)
        Me.GroupBoxPG.Name = "GroupBoxPG"
        Me.GroupBoxPG.Size = New System.Drawing.Size(200, 100)
        Me.GroupBoxPG.TabIndex = 80
        Me.GroupBoxPG.TabStop = False
        Me.GroupBoxPG.Text = "Trans shaft speed sensors"
        '
        'CheckBox63
        '
        Me.CheckBox63.AutoSize = True
        Me.CheckBox63.Enabled = False
        Me.CheckBox63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox63.ForeColor = System.Drawing.Color.Black
        Me.CheckBox63.Location = New System.Drawing.Point(7, 18)
        Me.CheckBox63.Name = "CheckBox63"
        Me.CheckBox63.Size = New System.Drawing.Size(78, 30)
        Me.CheckBox63.TabIndex = 3
        Me.CheckBox63.Text = "Pulse Gen " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A present"
        Me.CheckBox63.UseVisualStyleBackColor = True
        '
        'CheckBox54
        '
        Me.CheckBox54.AutoSize = True
        Me.CheckBox54.Enabled = False
        Me.CheckBox54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox54.Location = New System.Drawing.Point(103, 18)
        Me.CheckBox54.Name = "CheckBox54"
        Me.CheckBox54.Size = New System.Drawing.Size(78, 30)
        Me.CheckBox54.TabIndex = 4
        Me.CheckBox54.Text = "Pulse Gen " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "B present"
        Me.CheckBox54.UseVisualStyleBackColor = True
        '
        'GroupBoxDefaults
        '
        Me.GroupBoxDefaults.Controls.Add(Me.ButtonRestore)
        Me.GroupBoxDefaults.Controls.Add(Me.CheckBoxConfirm)
        Me.GroupBoxDefaults.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxDefaults.Location = New System.Drawing.Point(430, 340)
        Me.GroupBoxDefaults.Name = "GroupBoxDefaults"
        Me.GroupBoxDefaults.Size = New System.Drawing.Size(200, 100)
        Me.GroupBoxDefaults.TabIndex = 11
        Me.GroupBoxDefaults.TabStop = False
        Me.GroupBoxDefaults.Text = "Restore Factory Defaults"
        '
        'ButtonRestore
        '
        Me.ButtonRestore.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ButtonRestore.Location = New System.Drawing.Point(8, 43)
        Me.ButtonRestore.Name = "ButtonRestore"
        Me.ButtonRestore.Size = New System.Drawing.Size(178, 23)
        Me.ButtonRestore.TabIndex = 4
        Me.ButtonRestore.Text = "Restore Defaults"
        Me.ToolTip1.SetToolTip(Me.ButtonRestore, "This will restore all factory set settings, 'Confirm Restore Defaults' must be ch" &
        "ecked first.")
        Me.ButtonRestore.UseVisualStyleBackColor = False
        '
        'CheckBoxConfirm
        '
        Me.CheckBoxConfirm.AutoSize = True
        Me.CheckBoxConfirm.Location = New System.Drawing.Point(7, 20)
        Me.CheckBoxConfirm.Name = "CheckBoxConfirm"
        Me.CheckBoxConfirm.Size = New System.Drawing.Size(163, 19)
        Me.CheckBoxConfirm.TabIndex = 3
        Me.CheckBoxConfirm.Text = "Confirm Restore Defaults"
        Me.ToolTip1.SetToolTip(Me.CheckBoxConfirm, "This must be checked to confirm you want to restore factory default settings.")
        Me.CheckBoxConfirm.UseVisualStyleBackColor = True
        '
        'GroupBoxRatio
        '
        Me.GroupBoxRatio.Controls.Add(Me.Label24)
        Me.GroupBoxRatio.Controls.Add(Me.TBTransRatio)
        Me.GroupBoxRatio.Controls.Add(Me.ProgressBarRatio)
        Me.GroupBoxRatio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxRatio.Location = New System.Drawing.Point(220, 230)
        Me.GroupBoxRatio.Name = "GroupBoxRatio"
        Me.GroupBoxRatio.Size = New System.Drawing.Size(200, 100)
        Me.GroupBoxRatio.TabIndex = 123
        Me.GroupBoxRatio.TabStop = False
        Me.GroupBoxRatio.Text = "Transmission ratio"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(15, 42)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(110, 15)
        Me.Label24.TabIndex = 110
        Me.Label24.Text = "Trans Gear Ratio ="
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TBTransRatio
        '
        Me.TBTransRatio.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBTransRatio.Location = New System.Drawing.Point(130, 37)
        Me.TBTransRatio.Name = "TBTransRatio"
        Me.TBTransRatio.ReadOnly = True
        Me.TBTransRatio.Size = New System.Drawing.Size(60, 23)
        Me.TBTransRatio.TabIndex = 116
        Me.TBTransRatio.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TBTransRatio.WordWrap = False
        '
        'ProgressBarRatio
        '
        Me.ProgressBarRatio.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ProgressBarRatio.ForeColor = System.Drawing.Color.DarkViolet
        Me.ProgressBarRatio.Location = New System.Drawing.Point(10, 20)
        Me.ProgressBarRatio.Maximum = 500
        Me.ProgressBarRatio.Name = "ProgressBarRatio"
        Me.ProgressBarRatio.Size = New System.Drawing.Size(180, 10)
        Me.ProgressBarRatio.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBarRatio.TabIndex = 14
        '
        'GroupBoxOutputRPM
        '
        Me.GroupBoxOutputRPM.Controls.Add(Me.Label43)
        Me.GroupBoxOutputRPM.Controls.Add(Me.TBSmoothing4)
        Me.GroupBoxOutputRPM.Controls.Add(Me.ProgressBarOutput)
        Me.GroupBoxOutputRPM.Controls.Add(Me.TBOutputShaftRPM)
        Me.GroupBoxOutputRPM.Controls.Add(Me.Label259)
        Me.GroupBoxOutputRPM.Controls.Add(Me.TBOutputShaftPPR)
        Me.GroupBoxOutputRPM.Controls.Add(Me.Label244)
        Me.GroupBoxOutputRPM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxOutputRPM.Location = New System.Drawing.Point(10, 340)
        Me.GroupBoxOutputRPM.Name = "GroupBoxOutputRPM"
        Me.GroupBoxOutputRPM.Size = New System.Drawing.Size(200, 100)
        Me.GroupBoxOutputRPM.TabIndex = 122
        Me.GroupBoxOutputRPM.TabStop = False
        Me.GroupBoxOutputRPM.Text = "Output shaft Speed"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(3, 73)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(77, 15)
        Me.Label43.TabIndex = 121
        Me.Label43.Text = "Smoothing ="
        '
        'TBSmoothing4
        '
        Me.TBSmoothing4.Location = New System.Drawing.Point(80, 70)
        Me.TBSmoothing4.Name = "TBSmoothing4"
        Me.TBSmoothing4.Size = New System.Drawing.Size(21, 21)
        Me.TBSmoothing4.TabIndex = 120
        Me.TBSmoothing4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TBSmoothing4, "Signal smoothing value range from 0-5 with 0 being no smoothing and 5 being the mo" &
        "st. Higher smoothing will lower update speed. Recommended value is 2.")
        Me.TBSmoothing4.WordWrap = False
        '
        'ProgressBarOutput
        '
        Me.ProgressBarOutput.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ProgressBarOutput.ForeColor = System.Drawing.Color.OrangeRed
        Me.ProgressBarOutput.Location = New System.Drawing.Point(10, 20)
        Me.ProgressBarOutput.Maximum = 12000
        Me.ProgressBarOutput.Name = "ProgressBarOutput"
        Me.ProgressBarOutput.Size = New System.Drawing.Size(180, 10)
        Me.ProgressBarOutput.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBarOutput.TabIndex = 14
        '
        'TBOutputShaftRPM
        '
        Me.TBOutputShaftRPM.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBOutputShaftRPM.Location = New System.Drawing.Point(130, 40)
        Me.TBOutputShaftRPM.Name = "TBOutputShaftRPM"
        Me.TBOutputShaftRPM.ReadOnly = True
        Me.TBOutputShaftRPM.Size = New System.Drawing.Size(60, 23)
        Me.TBOutputShaftRPM.TabIndex = 113
        Me.TBOutputShaftRPM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TBOutputShaftRPM.WordWrap = False
        '
        'Label259
        '
        Me.Label259.AutoSize = True
        Me.Label259.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label259.Location = New System.Drawing.Point(12, 43)
        Me.Label259.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(113, 15)
        Me.Label259.TabIndex = 112
        Me.Label259.Text = "Output shaft RPM ="
        '
        'TBOutputShaftPPR
        '
        Me.TBOutputShaftPPR.Location = New System.Drawing.Point(169, 70)
        Me.TBOutputShaftPPR.Name = "TBOutputShaftPPR"
        Me.TBOutputShaftPPR.Size = New System.Drawing.Size(21, 21)
        Me.TBOutputShaftPPR.TabIndex = 107
        Me.TBOutputShaftPPR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TBOutputShaftPPR, "Output shaft Pulse Per Revolution is used to calculate Output shaft RPM. ")
        Me.TBOutputShaftPPR.WordWrap = False
        '
        'Label244
        '
        Me.Label244.AutoSize = True
        Me.Label244.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label244.Location = New System.Drawing.Point(127, 73)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(42, 15)
        Me.Label244.TabIndex = 108
        Me.Label244.Text = "PPR ="
        '
        'GroupBoxInputRPM
        '
        Me.GroupBoxInputRPM.Controls.Add(Me.Label42)
        Me.GroupBoxInputRPM.Controls.Add(Me.TBSmoothing3)
        Me.GroupBoxInputRPM.Controls.Add(Me.TBInputShaftRPM)
        Me.GroupBoxInputRPM.Controls.Add(Me.ProgressBarInput)
        Me.GroupBoxInputRPM.Controls.Add(Me.Label25)
        Me.GroupBoxInputRPM.Controls.Add(Me.TBInputShaftPPR)
        Me.GroupBoxInputRPM.Controls.Add(Me.Label245)
        Me.GroupBoxInputRPM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxInputRPM.Location = New System.Drawing.Point(10, 230)
        Me.GroupBoxInputRPM.Name = "GroupBoxInputRPM"
        Me.GroupBoxInputRPM.Size = New System.Drawing.Size(200, 100)
        Me.GroupBoxInputRPM.TabIndex = 121
        Me.GroupBoxInputRPM.TabStop = False
        Me.GroupBoxInputRPM.Text = "Input shaft Speed"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(3, 73)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(77, 15)
        Me.Label42.TabIndex = 121
        Me.Label42.Text = "Smoothing ="
        '
        'TBSmoothing3
        '
        Me.TBSmoothing3.Location = New System.Drawing.Point(80, 70)
        Me.TBSmoothing3.Name = "TBSmoothing3"
        Me.TBSmoothing3.Size = New System.Drawing.Size(21, 21)
        Me.TBSmoothing3.TabIndex = 120
        Me.TBSmoothing3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TBSmoothing3, "Signal smoothing value range from 0-5 with 0 being no smoothing and 5 being the mo" &
        "st. Higher smoothing will lower update speed. Recommended value is 2.")
        Me.TBSmoothing3.WordWrap = False
        '
        'TBInputShaftRPM
        '
        Me.TBInputShaftRPM.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBInputShaftRPM.Location = New System.Drawing.Point(130, 40)
        Me.TBInputShaftRPM.Name = "TBInputShaftRPM"
        Me.TBInputShaftRPM.ReadOnly = True
        Me.TBInputShaftRPM.Size = New System.Drawing.Size(60, 23)
        Me.TBInputShaftRPM.TabIndex = 115
        Me.TBInputShaftRPM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TBInputShaftRPM.WordWrap = False
        '
        'ProgressBarInput
        '
        Me.ProgressBarInput.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ProgressBarInput.ForeColor = System.Drawing.Color.Blue
        Me.ProgressBarInput.Location = New System.Drawing.Point(10, 20)
        Me.ProgressBarInput.Maximum = 12000
        Me.ProgressBarInput.Name = "ProgressBarInput"
        Me.ProgressBarInput.Size = New System.Drawing.Size(180, 10)
        Me.ProgressBarInput.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBarInput.TabIndex = 14
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label25.Location = New System.Drawing.Point(21, 43)
        Me.Label25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(104, 15)
        Me.Label25.TabIndex = 111
        Me.Label25.Text = "Input shaft RPM ="
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TBInputShaftPPR
        '
        Me.TBInputShaftPPR.Location = New System.Drawing.Point(169, 70)
        Me.TBInputShaftPPR.Name = "TBInputShaftPPR"
        Me.TBInputShaftPPR.Size = New System.Drawing.Size(21, 21)
        Me.TBInputShaftPPR.TabIndex = 105
        Me.TBInputShaftPPR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TBInputShaftPPR, "Input shaft Pulse Per Revolution is used to calculate Input shaft RPM. ")
        Me.TBInputShaftPPR.WordWrap = False
        '
        'Label245
        '
        Me.Label245.AutoSize = True
        Me.Label245.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label245.Location = New System.Drawing.Point(124, 73)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(45, 15)
        Me.Label245.TabIndex = 106
        Me.Label245.Text = "PPR = "
        Me.Label245.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CheckBoxTestOutData1
        '
        Me.CheckBoxTestOutData1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxTestOutData1.AutoSize = True
        Me.CheckBoxTestOutData1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxTestOutData1.Location = New System.Drawing.Point(282, 464)
        Me.CheckBoxTestOutData1.Name = "CheckBoxTestOutData1"
        Me.CheckBoxTestOutData1.Size = New System.Drawing.Size(168, 19)
        Me.CheckBoxTestOutData1.TabIndex = 120
        Me.CheckBoxTestOutData1.Text = "Manual Test Output Mode"
        Me.ToolTip1.SetToolTip(Me.CheckBoxTestOutData1, "Allows for manual solenoid control on the Diag tab without the test timer turning" &
        " outputs off. Useful to test or when on the dyno.")
        Me.CheckBoxTestOutData1.UseVisualStyleBackColor = True
        '
        'GroupBoxDTCs
        '
        Me.GroupBoxDTCs.AutoSize = True
        Me.GroupBoxDTCs.Controls.Add(Me.ButtonClearCodes)
        Me.GroupBoxDTCs.Controls.Add(Me.RTBCodes)
        Me.GroupBoxDTCs.Controls.Add(Me.LabelCodes)
        Me.GroupBoxDTCs.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBoxDTCs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxDTCs.Location = New System.Drawing.Point(3, 507)
        Me.GroupBoxDTCs.Name = "GroupBoxDTCs"
        Me.GroupBoxDTCs.Size = New System.Drawing.Size(1230, 113)
        Me.GroupBoxDTCs.TabIndex = 118
        Me.GroupBoxDTCs.TabStop = False
        Me.GroupBoxDTCs.Text = "Diagnostic Trouble Codes"
        '
        'ButtonClearCodes
        '
        Me.ButtonClearCodes.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ButtonClearCodes.Location = New System.Drawing.Point(6, 35)
        Me.ButtonClearCodes.Name = "ButtonClearCodes"
        Me.ButtonClearCodes.Size = New System.Drawing.Size(98, 29)
        Me.ButtonClearCodes.TabIndex = 72
        Me.ButtonClearCodes.Text = "Clear Codes"
        Me.ButtonClearCodes.UseVisualStyleBackColor = False
        '
        'RTBCodes
        '
        Me.RTBCodes.Location = New System.Drawing.Point(112, 20)
        Me.RTBCodes.Name = "RTBCodes"
        Me.RTBCodes.ReadOnly = True
        Me.RTBCodes.Size = New System.Drawing.Size(766, 73)
        Me.RTBCodes.TabIndex = 15
        Me.RTBCodes.Text = ""
        '
        'LabelCodes
        '
        Me.LabelCodes.AutoSize = True
        Me.LabelCodes.Location = New System.Drawing.Point(6, 17)
        Me.LabelCodes.Name = "LabelCodes"
        Me.LabelCodes.Size = New System.Drawing.Size(100, 15)
        Me.LabelCodes.TabIndex = 2
        Me.LabelCodes.Text = "Codes Found = 0"
        '
        'CheckBoxRESET
        '
        Me.CheckBoxRESET.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxRESET.AutoSize = True
        Me.CheckBoxRESET.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxRESET.Location = New System.Drawing.Point(167, 464)
        Me.CheckBoxRESET.Name = "CheckBoxRESET"
        Me.CheckBoxRESET.Size = New System.Drawing.Size(101, 19)
        Me.CheckBoxRESET.TabIndex = 119
        Me.CheckBoxRESET.Text = "Update Mode"
        Me.ToolTip1.SetToolTip(Me.CheckBoxRESET, "This must be checked to perform a firmware update. Do not leave checked for norma" &
        "l operation as resets may occour. and outputs may be disabled.")
        Me.CheckBoxRESET.UseVisualStyleBackColor = True
        '
        'CheckBoxLimp
        '
        Me.CheckBoxLimp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxLimp.AutoSize = True
        Me.CheckBoxLimp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxLimp.Location = New System.Drawing.Point(21, 464)
        Me.CheckBoxLimp.Name = "CheckBoxLimp"
        Me.CheckBoxLimp.Size = New System.Drawing.Size(127, 19)
        Me.CheckBoxLimp.TabIndex = 74
        Me.CheckBoxLimp.Text = "Ignore Limp Mode"
        Me.ToolTip1.SetToolTip(Me.CheckBoxLimp, "This will prevent fault codes from setting the transmission in limp home (3rd gear" &
        ") mode. ")
        Me.CheckBoxLimp.UseVisualStyleBackColor = True
        '
        'TabPageLock
        '
        Me.TabPageLock.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPageLock.Controls.Add(Me.GroupBox23)
        Me.TabPageLock.Location = New System.Drawing.Point(4, 34)
        Me.TabPageLock.Name = "TabPageLock"
        Me.TabPageLock.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageLock.Size = New System.Drawing.Size(1236, 623)
        Me.TabPageLock.TabIndex = 5
        Me.TabPageLock.Text = "Lockup"
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.GroupBoxLockEnable)
        Me.GroupBox23.Controls.Add(Me.LockupBoxRPM)
        Me.GroupBox23.Controls.Add(Me.LockupBoxMPH)
        Me.GroupBox23.Controls.Add(Me.LockupBoxTPS)
        Me.GroupBox23.Controls.Add(Me.LockupBoxConfig)
        Me.GroupBox23.Controls.Add(Me.LockupBox6)
        Me.GroupBox23.Controls.Add(Me.LockupBox5)
        Me.GroupBox23.Controls.Add(Me.LockupBox4)
        Me.GroupBox23.Controls.Add(Me.LockupBox3)
        Me.GroupBox23.Controls.Add(Me.LockupBox2)
        Me.GroupBox23.Controls.Add(Me.LockupBox1)
        Me.GroupBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox23.Location = New System.Drawing.Point(24, 15)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(850, 420)
        Me.GroupBox23.TabIndex = 1
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Lockup Configuration"
        '
        'GroupBoxLockEnable
        '
        Me.GroupBoxLockEnable.Controls.Add(Me.PanelLockPWM)
        Me.GroupBoxLockEnable.Controls.Add(Me.TbLockSol)
        Me.GroupBoxLockEnable.Controls.Add(Me.Label275)
        Me.GroupBoxLockEnable.Controls.Add(Me.CheckLockup)
        Me.GroupBoxLockEnable.Controls.Add(Me.LockLED)
        Me.GroupBoxLockEnable.Controls.Add(Me.PictureBox29)
        Me.GroupBoxLockEnable.Location = New System.Drawing.Point(10, 15)
        Me.GroupBoxLockEnable.Name = "GroupBoxLockEnable"
        Me.GroupBoxLockEnable.Size = New System.Drawing.Size(200, 199)
        Me.GroupBoxLockEnable.TabIndex = 23
        Me.GroupBoxLockEnable.TabStop = False
        Me.GroupBoxLockEnable.Text = "Lockup Control"
        '
        'PanelLockPWM
        '
        Me.PanelLockPWM.Controls.Add(Me.TextBox79)
        Me.PanelLockPWM.Controls.Add(Me.Label285)
        Me.PanelLockPWM.Controls.Add(Me.Label274)
        Me.PanelLockPWM.Controls.Add(Me.TextBox72)
        Me.PanelLockPWM.Controls.Add(Me.Label271)
        Me.PanelLockPWM.Controls.Add(Me.TbLockDuty)
        Me.PanelLockPWM.Controls.Add(Me.Label272)
        Me.PanelLockPWM.Controls.Add(Me.TbLockFreq)
        Me.PanelLockPWM.Controls.Add(Me.Label273)
        Me.PanelLockPWM.Location = New System.Drawing.Point(3, 60)
        Me.PanelLockPWM.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelLockPWM.Name = "PanelLockPWM"
        Me.PanelLockPWM.Size = New System.Drawing.Size(200, 134)
        Me.PanelLockPWM.TabIndex = 11
        '
        'TextBox79
        '
        Me.TextBox79.Location = New System.Drawing.Point(132, 78)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(60, 21)
        Me.TextBox79.TabIndex = 10
        Me.TextBox79.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox79.WordWrap = False
        '
        'Label285
        '
        Me.Label285.AutoSize = True
        Me.Label285.Location = New System.Drawing.Point(46, 80)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(74, 15)
        Me.Label285.TabIndex = 9
        Me.Label285.Text = "Dither rate ="
        '
        'Label274
        '
        Me.Label274.AutoSize = True
        Me.Label274.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label274.Location = New System.Drawing.Point(4, 114)
        Me.Label274.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(188, 13)
        Me.Label274.TabIndex = 8
        Me.Label274.Text = "Use 100% duty cycle for on/off control"
        '
        'TextBox72
        '
        Me.TextBox72.Location = New System.Drawing.Point(132, 54)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(60, 21)
        Me.TextBox72.TabIndex = 7
        Me.TextBox72.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox72.WordWrap = False
        '
        'Label271
        '
        Me.Label271.AutoSize = True
        Me.Label271.Location = New System.Drawing.Point(20, 56)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(98, 15)
        Me.Label271.TabIndex = 6
        Me.Label271.Text = "Dither duration ="
        '
        'TbLockDuty
        '
        Me.TbLockDuty.Location = New System.Drawing.Point(132, 28)
        Me.TbLockDuty.Name = "TbLockDuty"
        Me.TbLockDuty.Size = New System.Drawing.Size(60, 21)
        Me.TbLockDuty.TabIndex = 5
        Me.TbLockDuty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbLockDuty.WordWrap = False
        '
        'Label272
        '
        Me.Label272.AutoSize = True
        Me.Label272.Location = New System.Drawing.Point(41, 31)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(71, 15)
        Me.Label272.TabIndex = 4
        Me.Label272.Text = "Duty cycle ="
        '
        'TbLockFreq
        '
        Me.TbLockFreq.Location = New System.Drawing.Point(132, 2)
        Me.TbLockFreq.Name = "TbLockFreq"
        Me.TbLockFreq.Size = New System.Drawing.Size(60, 21)
        Me.TbLockFreq.TabIndex = 1
        Me.TbLockFreq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbLockFreq.WordWrap = False
        '
        'Label273
        '
        Me.Label273.AutoSize = True
        Me.Label273.Location = New System.Drawing.Point(39, 7)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(77, 15)
        Me.Label273.TabIndex = 2
        Me.Label273.Text = "Frequency = "
        '
        'TbLockSol
        '
        Me.TbLockSol.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbLockSol.Location = New System.Drawing.Point(135, 32)
        Me.TbLockSol.Name = "TbLockSol"
        Me.TbLockSol.ReadOnly = True
        Me.TbLockSol.Size = New System.Drawing.Size(60, 26)
        Me.TbLockSol.TabIndex = 2
        Me.TbLockSol.Text = "C"
        Me.TbLockSol.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TbLockSol.WordWrap = False
        '
        'Label275
        '
        Me.Label275.AutoSize = True
        Me.Label275.Location = New System.Drawing.Point(50, 39)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(66, 15)
        Me.Label275.TabIndex = 8
        Me.Label275.Text = "Solenoid ="
        '
        'CheckLockup
        '
        Me.CheckLockup.AutoSize = True
        Me.CheckLockup.Location = New System.Drawing.Point(7, 13)
        Me.CheckLockup.Name = "CheckLockup"
        Me.CheckLockup.Size = New System.Drawing.Size(117, 19)
        Me.CheckLockup.TabIndex = 0
        Me.CheckLockup.Text = "Enable LOCKUP"
        Me.ToolTip1.SetToolTip(Me.CheckLockup, "Enable lockup clutch operation, if solenoid is not assigned as shift solenoid.")
        Me.CheckLockup.UseVisualStyleBackColor = True
        '
        'LockLED
        '
        Me.LockLED.Image = CType(resources.GetObject("LockLED.Image"), System.Drawing.Image)
        Me.LockLED.Location = New System.Drawing.Point(13, 32)
        Me.LockLED.Name = "LockLED"
        Me.LockLED.Size = New System.Drawing.Size(31, 29)
        Me.LockLED.TabIndex = 58
        Me.LockLED.TabStop = False
        '
        'PictureBox29
        '
        Me.PictureBox29.Image = CType(resources.GetObject("PictureBox29.Image"), System.Drawing.Image)
        Me.PictureBox29.Location = New System.Drawing.Point(13, 32)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(31, 29)
        Me.PictureBox29.TabIndex = 59
        Me.PictureBox29.TabStop = False
        '
        'LockupBoxRPM
        '
        Me.LockupBoxRPM.Controls.Add(Me.LockRpmHysteresis)
        Me.LockupBoxRPM.Controls.Add(Me.Label185)
        Me.LockupBoxRPM.Controls.Add(Me.LockMaxRPM)
        Me.LockupBoxRPM.Controls.Add(Me.Label131)
        Me.LockupBoxRPM.Controls.Add(Me.Label132)
        Me.LockupBoxRPM.Controls.Add(Me.LockMinRPM)
        Me.LockupBoxRPM.Location = New System.Drawing.Point(430, 15)
        Me.LockupBoxRPM.Name = "LockupBoxRPM"
        Me.LockupBoxRPM.Size = New System.Drawing.Size(200, 132)
        Me.LockupBoxRPM.TabIndex = 20
        Me.LockupBoxRPM.TabStop = False
        Me.LockupBoxRPM.Text = "LOCKUP RPM"
        '
        'LockRpmHysteresis
        '
        Me.LockRpmHysteresis.Location = New System.Drawing.Point(126, 65)
        Me.LockRpmHysteresis.Name = "LockRpmHysteresis"
        Me.LockRpmHysteresis.Size = New System.Drawing.Size(60, 21)
        Me.LockRpmHysteresis.TabIndex = 6
        Me.LockRpmHysteresis.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LockRpmHysteresis.WordWrap = False
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Location = New System.Drawing.Point(6, 68)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(101, 15)
        Me.Label185.TabIndex = 5
        Me.Label185.Text = "RPM Hysteresis="
        '
        'LockMaxRPM
        '
        Me.LockMaxRPM.Location = New System.Drawing.Point(126, 38)
        Me.LockMaxRPM.Name = "LockMaxRPM"
        Me.LockMaxRPM.Size = New System.Drawing.Size(60, 21)
        Me.LockMaxRPM.TabIndex = 4
        Me.LockMaxRPM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.LockMaxRPM, "Release lockup when RPM is greater than this value. Default is 9000RPM.")
        Me.LockMaxRPM.WordWrap = False
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(6, 41)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(114, 15)
        Me.Label131.TabIndex = 3
        Me.Label131.Text = "Lockup MAX RPM="
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(6, 16)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(111, 15)
        Me.Label132.TabIndex = 2
        Me.Label132.Text = "Lockup MIN RPM="
        '
        'LockMinRPM
        '
        Me.LockMinRPM.Location = New System.Drawing.Point(126, 13)
        Me.LockMinRPM.Name = "LockMinRPM"
        Me.LockMinRPM.Size = New System.Drawing.Size(60, 21)
        Me.LockMinRPM.TabIndex = 1
        Me.LockMinRPM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.LockMinRPM, "Lockup when RPM is greater than this value. Default is 3000RPM.")
        Me.LockMinRPM.WordWrap = False
        '
        'LockupBoxMPH
        '
        Me.LockupBoxMPH.Controls.Add(Me.LockMphHysteresis)
        Me.LockupBoxMPH.Controls.Add(Me.Label186)
        Me.LockupBoxMPH.Controls.Add(Me.LockMaxMPH)
        Me.LockupBoxMPH.Controls.Add(Me.Label129)
        Me.LockupBoxMPH.Controls.Add(Me.Label130)
        Me.LockupBoxMPH.Controls.Add(Me.LockMinMPH)
        Me.LockupBoxMPH.Location = New System.Drawing.Point(430, 149)
        Me.LockupBoxMPH.Name = "LockupBoxMPH"
        Me.LockupBoxMPH.Size = New System.Drawing.Size(200, 132)
        Me.LockupBoxMPH.TabIndex = 19
        Me.LockupBoxMPH.TabStop = False
        Me.LockupBoxMPH.Text = "LOCKUP MPH"
        '
        'LockMphHysteresis
        '
        Me.LockMphHysteresis.Location = New System.Drawing.Point(126, 65)
        Me.LockMphHysteresis.Name = "LockMphHysteresis"
        Me.LockMphHysteresis.Size = New System.Drawing.Size(60, 21)
        Me.LockMphHysteresis.TabIndex = 6
        Me.LockMphHysteresis.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LockMphHysteresis.WordWrap = False
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Location = New System.Drawing.Point(6, 68)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(101, 15)
        Me.Label186.TabIndex = 5
        Me.Label186.Text = "MPH Hysteresis="
        '
        'LockMaxMPH
        '
        Me.LockMaxMPH.Location = New System.Drawing.Point(126, 38)
        Me.LockMaxMPH.Name = "LockMaxMPH"
        Me.LockMaxMPH.Size = New System.Drawing.Size(60, 21)
        Me.LockMaxMPH.TabIndex = 4
        Me.LockMaxMPH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.LockMaxMPH, "Release lockup when MPH is greater than this value. Default is 150MPH.")
        Me.LockMaxMPH.WordWrap = False
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(6, 41)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(114, 15)
        Me.Label129.TabIndex = 3
        Me.Label129.Text = "Lockup MAX MPH="
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(6, 16)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(111, 15)
        Me.Label130.TabIndex = 2
        Me.Label130.Text = "Lockup MIN MPH="
        '
        'LockMinMPH
        '
        Me.LockMinMPH.Location = New System.Drawing.Point(126, 13)
        Me.LockMinMPH.Name = "LockMinMPH"
        Me.LockMinMPH.Size = New System.Drawing.Size(60, 21)
        Me.LockMinMPH.TabIndex = 1
        Me.LockMinMPH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.LockMinMPH, "Lockup when MPH is greater than this value. Default is 30MPH.")
        Me.LockMinMPH.WordWrap = False
        '
        'LockupBoxTPS
        '
        Me.LockupBoxTPS.Controls.Add(Me.LockTpsHysteresis)
        Me.LockupBoxTPS.Controls.Add(Me.Label189)
        Me.LockupBoxTPS.Controls.Add(Me.LockMaxTPS)
        Me.LockupBoxTPS.Controls.Add(Me.Label72)
        Me.LockupBoxTPS.Controls.Add(Me.Label73)
        Me.LockupBoxTPS.Controls.Add(Me.LockMinTPS)
        Me.LockupBoxTPS.Location = New System.Drawing.Point(640, 149)
        Me.LockupBoxTPS.Name = "LockupBoxTPS"
        Me.LockupBoxTPS.Size = New System.Drawing.Size(200, 132)
        Me.LockupBoxTPS.TabIndex = 18
        Me.LockupBoxTPS.TabStop = False
        Me.LockupBoxTPS.Text = "LOCKUP TPS"
        '
        'LockTpsHysteresis
        '
        Me.LockTpsHysteresis.Location = New System.Drawing.Point(126, 63)
        Me.LockTpsHysteresis.Name = "LockTpsHysteresis"
        Me.LockTpsHysteresis.Size = New System.Drawing.Size(60, 21)
        Me.LockTpsHysteresis.TabIndex = 6
        Me.LockTpsHysteresis.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LockTpsHysteresis.WordWrap = False
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Location = New System.Drawing.Point(6, 67)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(96, 15)
        Me.Label189.TabIndex = 5
        Me.Label189.Text = "TPS Hysteresis="
        '
        'LockMaxTPS
        '
        Me.LockMaxTPS.Location = New System.Drawing.Point(126, 38)
        Me.LockMaxTPS.Name = "LockMaxTPS"
        Me.LockMaxTPS.Size = New System.Drawing.Size(60, 21)
        Me.LockMaxTPS.TabIndex = 4
        Me.LockMaxTPS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.LockMaxTPS, "Release lockup when TPS is greater than this value. Default is 70%.")
        Me.LockMaxTPS.WordWrap = False
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(6, 41)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(109, 15)
        Me.Label72.TabIndex = 3
        Me.Label72.Text = "Lockup MAX TPS="
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(6, 16)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(106, 15)
        Me.Label73.TabIndex = 2
        Me.Label73.Text = "Lockup MIN TPS="
        '
        'LockMinTPS
        '
        Me.LockMinTPS.Location = New System.Drawing.Point(126, 13)
        Me.LockMinTPS.Name = "LockMinTPS"
        Me.LockMinTPS.Size = New System.Drawing.Size(60, 21)
        Me.LockMinTPS.TabIndex = 1
        Me.LockMinTPS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.LockMinTPS, "Lockup when TPS is greater than this value. Default is 0%.")
        Me.LockMinTPS.WordWrap = False
        '
        'LockupBoxConfig
        '
        Me.LockupBoxConfig.Controls.Add(Me.LockupDebounce)
        Me.LockupBoxConfig.Controls.Add(Me.Label70)
        Me.LockupBoxConfig.Controls.Add(Me.CheckLockupBrake)
        Me.LockupBoxConfig.Location = New System.Drawing.Point(640, 15)
        Me.LockupBoxConfig.Name = "LockupBoxConfig"
        Me.LockupBoxConfig.Size = New System.Drawing.Size(200, 132)
        Me.LockupBoxConfig.TabIndex = 17
        Me.LockupBoxConfig.TabStop = False
        Me.LockupBoxConfig.Text = "LOCK CONFIG"
        '
        'LockupDebounce
        '
        Me.LockupDebounce.Location = New System.Drawing.Point(126, 44)
        Me.LockupDebounce.Name = "LockupDebounce"
        Me.LockupDebounce.Size = New System.Drawing.Size(60, 21)
        Me.LockupDebounce.TabIndex = 7
        Me.LockupDebounce.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LockupDebounce.WordWrap = False
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(6, 47)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(116, 15)
        Me.Label70.TabIndex = 6
        Me.Label70.Text = "Lock change delay="
        '
        'CheckLockupBrake
        '
        Me.CheckLockupBrake.AutoSize = True
        Me.CheckLockupBrake.Location = New System.Drawing.Point(9, 20)
        Me.CheckLockupBrake.Name = "CheckLockupBrake"
        Me.CheckLockupBrake.Size = New System.Drawing.Size(156, 19)
        Me.CheckLockupBrake.TabIndex = 5
        Me.CheckLockupBrake.Text = "Release on brake press"
        Me.CheckLockupBrake.UseVisualStyleBackColor = True
        '
        'LockupBox6
        '
        Me.LockupBox6.Controls.Add(Me.LabelLock6)
        Me.LockupBox6.Controls.Add(Me.Lockup6RPM)
        Me.LockupBox6.Controls.Add(Me.CheckLockup6)
        Me.LockupBox6.Location = New System.Drawing.Point(220, 349)
        Me.LockupBox6.Name = "LockupBox6"
        Me.LockupBox6.Size = New System.Drawing.Size(200, 65)
        Me.LockupBox6.TabIndex = 16
        Me.LockupBox6.TabStop = False
        Me.LockupBox6.Text = "SIXTH GEAR"
        '
        'LabelLock6
        '
        Me.LabelLock6.AutoSize = True
        Me.LabelLock6.Location = New System.Drawing.Point(9, 34)
        Me.LabelLock6.Name = "LabelLock6"
        Me.LabelLock6.Size = New System.Drawing.Size(105, 15)
        Me.LabelLock6.TabIndex = 13
        Me.LabelLock6.Text = "Lockup 6th RPM="
        '
        'Lockup6RPM
        '
        Me.Lockup6RPM.Location = New System.Drawing.Point(124, 32)
        Me.Lockup6RPM.Name = "Lockup6RPM"
        Me.Lockup6RPM.Size = New System.Drawing.Size(60, 21)
        Me.Lockup6RPM.TabIndex = 7
        Me.Lockup6RPM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Lockup6RPM, "Converter lockup above this RPM.")
        Me.Lockup6RPM.WordWrap = False
        '
        'CheckLockup6
        '
        Me.CheckLockup6.AutoSize = True
        Me.CheckLockup6.Location = New System.Drawing.Point(7, 13)
        Me.CheckLockup6.Name = "CheckLockup6"
        Me.CheckLockup6.Size = New System.Drawing.Size(169, 19)
        Me.CheckLockup6.TabIndex = 3
        Me.CheckLockup6.Text = "Enable Lockup in 6th gear"
        Me.ToolTip1.SetToolTip(Me.CheckLockup6, "Enable converter lockup in 6th gear.")
        Me.CheckLockup6.UseVisualStyleBackColor = True
        '
        'LockupBox5
        '
        Me.LockupBox5.Controls.Add(Me.LabelLock5)
        Me.LockupBox5.Controls.Add(Me.Lockup5RPM)
        Me.LockupBox5.Controls.Add(Me.CheckLockup5)
        Me.LockupBox5.Location = New System.Drawing.Point(220, 282)
        Me.LockupBox5.Name = "LockupBox5"
        Me.LockupBox5.Size = New System.Drawing.Size(200, 65)
        Me.LockupBox5.TabIndex = 15
        Me.LockupBox5.TabStop = False
        Me.LockupBox5.Text = "FIFTH GEAR"
        '
        'LabelLock5
        '
        Me.LabelLock5.AutoSize = True
        Me.LabelLock5.Location = New System.Drawing.Point(9, 34)
        Me.LabelLock5.Name = "LabelLock5"
        Me.LabelLock5.Size = New System.Drawing.Size(105, 15)
        Me.LabelLock5.TabIndex = 12
        Me.LabelLock5.Text = "Lockup 5th RPM="
        '
        'Lockup5RPM
        '
        Me.Lockup5RPM.Location = New System.Drawing.Point(124, 32)
        Me.Lockup5RPM.Name = "Lockup5RPM"
        Me.Lockup5RPM.Size = New System.Drawing.Size(60, 21)
        Me.Lockup5RPM.TabIndex = 6
        Me.Lockup5RPM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Lockup5RPM, "Converter lockup above this RPM.")
        Me.Lockup5RPM.WordWrap = False
        '
        'CheckLockup5
        '
        Me.CheckLockup5.AutoSize = True
        Me.CheckLockup5.Location = New System.Drawing.Point(7, 13)
        Me.CheckLockup5.Name = "CheckLockup5"
        Me.CheckLockup5.Size = New System.Drawing.Size(169, 19)
        Me.CheckLockup5.TabIndex = 3
        Me.CheckLockup5.Text = "Enable Lockup in 5th gear"
        Me.ToolTip1.SetToolTip(Me.CheckLockup5, "Enable converter lockup in 5th gear.")
        Me.CheckLockup5.UseVisualStyleBackColor = True
        '
        'LockupBox4
        '
        Me.LockupBox4.Controls.Add(Me.Lockup4RPM)
        Me.LockupBox4.Controls.Add(Me.LabelLock4)
        Me.LockupBox4.Controls.Add(Me.CheckLockup4)
        Me.LockupBox4.Location = New System.Drawing.Point(220, 215)
        Me.LockupBox4.Name = "LockupBox4"
        Me.LockupBox4.Size = New System.Drawing.Size(200, 65)
        Me.LockupBox4.TabIndex = 14
        Me.LockupBox4.TabStop = False
        Me.LockupBox4.Text = "FOURTH GEAR"
        '
        'Lockup4RPM
        '
        Me.Lockup4RPM.Location = New System.Drawing.Point(124, 32)
        Me.Lockup4RPM.Name = "Lockup4RPM"
        Me.Lockup4RPM.Size = New System.Drawing.Size(60, 21)
        Me.Lockup4RPM.TabIndex = 5
        Me.Lockup4RPM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Lockup4RPM, "Converter lockup above this RPM.")
        Me.Lockup4RPM.WordWrap = False
        '
        'LabelLock4
        '
        Me.LabelLock4.AutoSize = True
        Me.LabelLock4.Location = New System.Drawing.Point(7, 34)
        Me.LabelLock4.Name = "LabelLock4"
        Me.LabelLock4.Size = New System.Drawing.Size(105, 15)
        Me.LabelLock4.TabIndex = 11
        Me.LabelLock4.Text = "Lockup 4th RPM="
        '
        'CheckLockup4
        '
        Me.CheckLockup4.AutoSize = True
        Me.CheckLockup4.Location = New System.Drawing.Point(7, 13)
        Me.CheckLockup4.Name = "CheckLockup4"
        Me.CheckLockup4.Size = New System.Drawing.Size(169, 19)
        Me.CheckLockup4.TabIndex = 3
        Me.CheckLockup4.Text = "Enable Lockup in 4th gear"
        Me.ToolTip1.SetToolTip(Me.CheckLockup4, "Enable converter lockup in 4th gear.")
        Me.CheckLockup4.UseVisualStyleBackColor = True
        '
        'LockupBox3
        '
        Me.LockupBox3.Controls.Add(Me.Lockup3RPM)
        Me.LockupBox3.Controls.Add(Me.LabelLock3)
        Me.LockupBox3.Controls.Add(Me.CheckLockup3)
        Me.LockupBox3.Location = New System.Drawing.Point(220, 149)
        Me.LockupBox3.Name = "LockupBox3"
        Me.LockupBox3.Size = New System.Drawing.Size(200, 65)
        Me.LockupBox3.TabIndex = 13
        Me.LockupBox3.TabStop = False
        Me.LockupBox3.Text = "THIRD GEAR"
        '
        'Lockup3RPM
        '
        Me.Lockup3RPM.Location = New System.Drawing.Point(124, 32)
        Me.Lockup3RPM.Name = "Lockup3RPM"
        Me.Lockup3RPM.Size = New System.Drawing.Size(60, 21)
        Me.Lockup3RPM.TabIndex = 4
        Me.Lockup3RPM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Lockup3RPM, "Converter lockup above this RPM.")
        Me.Lockup3RPM.WordWrap = False
        '
        'LabelLock3
        '
        Me.LabelLock3.AutoSize = True
        Me.LabelLock3.Location = New System.Drawing.Point(4, 34)
        Me.LabelLock3.Name = "LabelLock3"
        Me.LabelLock3.Size = New System.Drawing.Size(106, 15)
        Me.LabelLock3.TabIndex = 10
        Me.LabelLock3.Text = "Lockup 3rd RPM="
        '
        'CheckLockup3
        '
        Me.CheckLockup3.AutoSize = True
        Me.CheckLockup3.Location = New System.Drawing.Point(7, 13)
        Me.CheckLockup3.Name = "CheckLockup3"
        Me.CheckLockup3.Size = New System.Drawing.Size(170, 19)
        Me.CheckLockup3.TabIndex = 3
        Me.CheckLockup3.Text = "Enable Lockup in 3rd gear"
        Me.ToolTip1.SetToolTip(Me.CheckLockup3, "Enable converter lockup in 3rd gear.")
        Me.CheckLockup3.UseVisualStyleBackColor = True
        '
        'LockupBox2
        '
        Me.LockupBox2.Controls.Add(Me.Lockup2RPM)
        Me.LockupBox2.Controls.Add(Me.LabelLock2)
        Me.LockupBox2.Controls.Add(Me.CheckLockup2)
        Me.LockupBox2.Location = New System.Drawing.Point(220, 82)
        Me.LockupBox2.Name = "LockupBox2"
        Me.LockupBox2.Size = New System.Drawing.Size(200, 65)
        Me.LockupBox2.TabIndex = 12
        Me.LockupBox2.TabStop = False
        Me.LockupBox2.Text = "SECOND GEAR"
        '
        'Lockup2RPM
        '
        Me.Lockup2RPM.Location = New System.Drawing.Point(124, 32)
        Me.Lockup2RPM.Name = "Lockup2RPM"
        Me.Lockup2RPM.Size = New System.Drawing.Size(60, 21)
        Me.Lockup2RPM.TabIndex = 3
        Me.Lockup2RPM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Lockup2RPM, "Converter lockup above this RPM.")
        Me.Lockup2RPM.WordWrap = False
        '
        'LabelLock2
        '
        Me.LabelLock2.AutoSize = True
        Me.LabelLock2.Location = New System.Drawing.Point(4, 34)
        Me.LabelLock2.Name = "LabelLock2"
        Me.LabelLock2.Size = New System.Drawing.Size(109, 15)
        Me.LabelLock2.TabIndex = 9
        Me.LabelLock2.Text = "Lockup 2nd RPM="
        '
        'CheckLockup2
        '
        Me.CheckLockup2.AutoSize = True
        Me.CheckLockup2.Location = New System.Drawing.Point(7, 13)
        Me.CheckLockup2.Name = "CheckLockup2"
        Me.CheckLockup2.Size = New System.Drawing.Size(173, 19)
        Me.CheckLockup2.TabIndex = 3
        Me.CheckLockup2.Text = "Enable Lockup in 2nd gear"
        Me.ToolTip1.SetToolTip(Me.CheckLockup2, "Enable converter lockup in 2nd gear.")
        Me.CheckLockup2.UseVisualStyleBackColor = True
        '
        'LockupBox1
        '
        Me.LockupBox1.Controls.Add(Me.Lockup1RPM)
        Me.LockupBox1.Controls.Add(Me.LabelLock1)
        Me.LockupBox1.Controls.Add(Me.CheckLockup1)
        Me.LockupBox1.Location = New System.Drawing.Point(220, 15)
        Me.LockupBox1.Name = "LockupBox1"
        Me.LockupBox1.Size = New System.Drawing.Size(200, 65)
        Me.LockupBox1.TabIndex = 11
        Me.LockupBox1.TabStop = False
        Me.LockupBox1.Text = "FIRST GEAR"
        '
        'Lockup1RPM
        '
        Me.Lockup1RPM.Location = New System.Drawing.Point(124, 32)
        Me.Lockup1RPM.Name = "Lockup1RPM"
        Me.Lockup1RPM.Size = New System.Drawing.Size(60, 21)
    End Sub
End Class
