Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.Lockup1RPM.TabIndex = 2
        Me.Lockup1RPM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Lockup1RPM, "Converter lockup above this RPM.")
        Me.Lockup1RPM.WordWrap = False
        '
        'LabelLock1
        '
        Me.LabelLock1.AutoSize = True
        Me.LabelLock1.Location = New System.Drawing.Point(4, 34)
        Me.LabelLock1.Name = "LabelLock1"
        Me.LabelLock1.Size = New System.Drawing.Size(104, 15)
        Me.LabelLock1.TabIndex = 8
        Me.LabelLock1.Text = "Lockup 1st RPM="
        '
        'CheckLockup1
        '
        Me.CheckLockup1.AutoSize = True
        Me.CheckLockup1.Location = New System.Drawing.Point(7, 13)
        Me.CheckLockup1.Name = "CheckLockup1"
        Me.CheckLockup1.Size = New System.Drawing.Size(168, 19)
        Me.CheckLockup1.TabIndex = 3
        Me.CheckLockup1.Text = "Enable Lockup in 1st gear"
        Me.ToolTip1.SetToolTip(Me.CheckLockup1, "Enable converter lockup in 1st gear.")
        Me.CheckLockup1.UseVisualStyleBackColor = True
        '
        'TabPageSoft
        '
        Me.TabPageSoft.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageSoft.Controls.Add(Me.TabControl3)
        Me.TabPageSoft.Location = New System.Drawing.Point(4, 34)
        Me.TabPageSoft.Name = "TabPageSoft"
        Me.TabPageSoft.Size = New System.Drawing.Size(1236, 623)
        Me.TabPageSoft.TabIndex = 9
        Me.TabPageSoft.Text = "Soft Shift"
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage8)
        Me.TabControl3.Controls.Add(Me.TabPage10)
        Me.TabControl3.Controls.Add(Me.TabPage11)
        Me.TabControl3.Controls.Add(Me.TabPage9)
        Me.TabControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl3.ItemSize = New System.Drawing.Size(175, 30)
        Me.TabControl3.Location = New System.Drawing.Point(0, 0)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(1236, 623)
        Me.TabControl3.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl3.TabIndex = 12
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPage8.Controls.Add(Me.GroupBoxSoftshiftEnable)
        Me.TabPage8.Location = New System.Drawing.Point(4, 34)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(1228, 585)
        Me.TabPage8.TabIndex = 0
        Me.TabPage8.Text = "Soft Shift Main"
        '
        'GroupBoxSoftshiftEnable
        '
        Me.GroupBoxSoftshiftEnable.Controls.Add(Me.TbPcsSol)
        Me.GroupBoxSoftshiftEnable.Controls.Add(Me.Label280)
        Me.GroupBoxSoftshiftEnable.Controls.Add(Me.LabelPCSprnd)
        Me.GroupBoxSoftshiftEnable.Controls.Add(Me.CheckBoxPCSprnd)
        Me.GroupBoxSoftshiftEnable.Controls.Add(Me.TextBoxPcsDuty)
        Me.GroupBoxSoftshiftEnable.Controls.Add(Me.Label58)
        Me.GroupBoxSoftshiftEnable.Controls.Add(Me.Label59)
        Me.GroupBoxSoftshiftEnable.Controls.Add(Me.CheckBoxSoft)
        Me.GroupBoxSoftshiftEnable.Controls.Add(Me.TextBoxPcsFreq)
        Me.GroupBoxSoftshiftEnable.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxSoftshiftEnable.Location = New System.Drawing.Point(16, 18)
        Me.GroupBoxSoftshiftEnable.Name = "GroupBoxSoftshiftEnable"
        Me.GroupBoxSoftshiftEnable.Size = New System.Drawing.Size(260, 156)
        Me.GroupBoxSoftshiftEnable.TabIndex = 11
        Me.GroupBoxSoftshiftEnable.TabStop = False
        Me.GroupBoxSoftshiftEnable.Text = "Soft Shift Control"
        '
        'TbPcsSol
        '
        Me.TbPcsSol.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbPcsSol.Location = New System.Drawing.Point(160, 34)
        Me.TbPcsSol.Name = "TbPcsSol"
        Me.TbPcsSol.ReadOnly = True
        Me.TbPcsSol.Size = New System.Drawing.Size(60, 26)
        Me.TbPcsSol.TabIndex = 14
        Me.TbPcsSol.Text = "D"
        Me.TbPcsSol.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TbPcsSol, "Currently used shift solenoid for Soft Shift output")
        Me.TbPcsSol.WordWrap = False
        '
        'Label280
        '
        Me.Label280.AutoSize = True
        Me.Label280.Location = New System.Drawing.Point(83, 41)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(66, 15)
        Me.Label280.TabIndex = 15
        Me.Label280.Text = "Solenoid ="
        '
        'LabelPCSprnd
        '
        Me.LabelPCSprnd.AutoSize = True
        Me.LabelPCSprnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPCSprnd.Location = New System.Drawing.Point(2, 128)
        Me.LabelPCSprnd.Name = "LabelPCSprnd"
        Me.LabelPCSprnd.Size = New System.Drawing.Size(258, 26)
        Me.LabelPCSprnd.TabIndex = 13
        Me.LabelPCSprnd.Text = "Active when these conditions are true:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1st gear ; 750-2000RPM ; 0MPH ; 0%TPS ; Brake SW"
        '
        'CheckBoxPCSprnd
        '
        Me.CheckBoxPCSprnd.AutoSize = True
        Me.CheckBoxPCSprnd.Location = New System.Drawing.Point(9, 112)
        Me.CheckBoxPCSprnd.Name = "CheckBoxPCSprnd"
        Me.CheckBoxPCSprnd.Size = New System.Drawing.Size(197, 19)
        Me.CheckBoxPCSprnd.TabIndex = 12
        Me.CheckBoxPCSprnd.Text = "Enable soft PRND gear change"
        Me.CheckBoxPCSprnd.UseVisualStyleBackColor = True
        '
        'TextBoxPcsDuty
        '
        Me.TextBoxPcsDuty.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxPcsDuty.Location = New System.Drawing.Point(160, 88)
        Me.TextBoxPcsDuty.Name = "TextBoxPcsDuty"
        Me.TextBoxPcsDuty.ReadOnly = True
        Me.TextBoxPcsDuty.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxPcsDuty.TabIndex = 5
        Me.TextBoxPcsDuty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBoxPcsDuty, "Currently used duty cycle for Soft Shoft output")
        Me.TextBoxPcsDuty.WordWrap = False
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(74, 90)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(73, 15)
        Me.Label58.TabIndex = 4
        Me.Label58.Text = "Duty Cycle ="
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(74, 67)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(77, 15)
        Me.Label59.TabIndex = 2
        Me.Label59.Text = "Frequency = "
        '
        'CheckBoxSoft
        '
        Me.CheckBoxSoft.AutoSize = True
        Me.CheckBoxSoft.Location = New System.Drawing.Point(7, 13)
        Me.CheckBoxSoft.Name = "CheckBoxSoft"
        Me.CheckBoxSoft.Size = New System.Drawing.Size(133, 19)
        Me.CheckBoxSoft.TabIndex = 0
        Me.CheckBoxSoft.Text = "Enable SOFTSHIFT"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSoft, "Enable line pressure control if solenoid is not configured as shift solenoid.")
        Me.CheckBoxSoft.UseVisualStyleBackColor = True
        '
        'TextBoxPcsFreq
        '
        Me.TextBoxPcsFreq.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxPcsFreq.Location = New System.Drawing.Point(160, 63)
        Me.TextBoxPcsFreq.Name = "TextBoxPcsFreq"
        Me.TextBoxPcsFreq.ReadOnly = True
        Me.TextBoxPcsFreq.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxPcsFreq.TabIndex = 1
        Me.TextBoxPcsFreq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBoxPcsFreq, "Currently used frequency for Soft Shift output")
        Me.TextBoxPcsFreq.WordWrap = False
        '
        'TabPage10
        '
        Me.TabPage10.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPage10.Controls.Add(Me.GroupBox6)
        Me.TabPage10.Controls.Add(Me.GroupBox5)
        Me.TabPage10.Controls.Add(Me.TextBox61)
        Me.TabPage10.Controls.Add(Me.TextBox62)
        Me.TabPage10.Controls.Add(Me.TextBox63)
        Me.TabPage10.Controls.Add(Me.TextBox64)
        Me.TabPage10.Controls.Add(Me.Label460)
        Me.TabPage10.Controls.Add(Me.Label461)
        Me.TabPage10.Controls.Add(Me.Label462)
        Me.TabPage10.Controls.Add(Me.Label463)
        Me.TabPage10.Controls.Add(Me.TextBox53)
        Me.TabPage10.Controls.Add(Me.TextBox54)
        Me.TabPage10.Controls.Add(Me.TextBox55)
        Me.TabPage10.Controls.Add(Me.TextBox56)
        Me.TabPage10.Controls.Add(Me.Label270)
        Me.TabPage10.Controls.Add(Me.Label365)
        Me.TabPage10.Controls.Add(Me.Label381)
        Me.TabPage10.Controls.Add(Me.Label443)
        Me.TabPage10.Controls.Add(Me.GroupBox8)
        Me.TabPage10.Controls.Add(Me.Label417)
        Me.TabPage10.Controls.Add(Me.TBDnShiftDuty30)
        Me.TabPage10.Controls.Add(Me.TBDnShiftDuty29)
        Me.TabPage10.Controls.Add(Me.TBDnShiftDuty24)
        Me.TabPage10.Controls.Add(Me.TBDnShiftDuty23)
        Me.TabPage10.Controls.Add(Me.TBDnShiftDuty18)
        Me.TabPage10.Controls.Add(Me.TBDnShiftDuty17)
        Me.TabPage10.Controls.Add(Me.Label418)
        Me.TabPage10.Controls.Add(Me.TBDnShiftDuty12)
        Me.TabPage10.Controls.Add(Me.TBDnShiftDuty6)
        Me.TabPage10.Controls.Add(Me.Label419)
        Me.TabPage10.Controls.Add(Me.TBDnShiftDuty11)
        Me.TabPage10.Controls.Add(Me.TBDnShiftDuty5)
        Me.TabPage10.Controls.Add(Me.TBDnShiftDuty27)
        Me.TabPage10.Controls.Add(Me.TBDnShiftDuty21)
        Me.TabPage10.Controls.Add(Me.TBDnShiftDuty26)
        Me.TabPage10.Controls.Add(Me.TBDnShiftDuty28)
        Me.TabPage10.Controls.Add(Me.TBDnShiftDuty22)
        Me.TabPage10.Controls.Add(Me.TBDnShiftDuty25)
        Me.TabPage10.Controls.Add(Me.Label420)
        Me.TabPage10.Controls.Add(Me.TBDnShiftDuty16)
        Me.TabPage10.Controls.Add(Me.TBDnShiftDuty20)
        Me.TabPage10.Controls.Add(Me.TBDnShiftDuty19)
        Me.TabPage10.Controls.Add(Me.Label421)
        Me.TabPage10.Controls.Add(Me.TBDnShiftDuty13)
        Me.TabPage10.Controls.Add(Me.TBDnShiftDuty15)
        Me.TabPage10.Controls.Add(Me.Label422)
        Me.TabPage10.Controls.Add(Me.TBDnShiftDuty14)
        Me.TabPage10.Controls.Add(Me.TBDnShiftDuty9)
        Me.TabPage10.Controls.Add(Me.Label423)
        Me.TabPage10.Controls.Add(Me.TBDnShiftDuty3)
        Me.TabPage10.Controls.Add(Me.Label424)
        Me.TabPage10.Controls.Add(Me.TBDnShiftDuty8)
        Me.TabPage10.Controls.Add(Me.TBDnShiftDuty2)
        Me.TabPage10.Controls.Add(Me.TBDnShiftDuty10)
        Me.TabPage10.Controls.Add(Me.TBDnShiftDuty4)
        Me.TabPage10.Controls.Add(Me.Label425)
        Me.TabPage10.Controls.Add(Me.TBDnShiftDuty7)
        Me.TabPage10.Controls.Add(Me.TBDnShiftDuty1)
        Me.TabPage10.Controls.Add(Me.Label426)
        Me.TabPage10.Controls.Add(Me.Label427)
        Me.TabPage10.Controls.Add(Me.Label428)
        Me.TabPage10.Controls.Add(Me.Label429)
        Me.TabPage10.Controls.Add(Me.TBUpShiftDuty30)
        Me.TabPage10.Controls.Add(Me.TBUpShiftDuty29)
        Me.TabPage10.Controls.Add(Me.TBUpShiftDuty24)
        Me.TabPage10.Controls.Add(Me.TBUpShiftDuty23)
        Me.TabPage10.Controls.Add(Me.TBUpShiftDuty18)
        Me.TabPage10.Controls.Add(Me.TBUpShiftDuty17)
        Me.TabPage10.Controls.Add(Me.Label430)
        Me.TabPage10.Controls.Add(Me.TBUpShiftDuty12)
        Me.TabPage10.Controls.Add(Me.TBUpShiftDuty6)
        Me.TabPage10.Controls.Add(Me.Label431)
        Me.TabPage10.Controls.Add(Me.TBUpShiftDuty11)
        Me.TabPage10.Controls.Add(Me.TBUpShiftDuty5)
        Me.TabPage10.Controls.Add(Me.TBUpShiftDuty27)
        Me.TabPage10.Controls.Add(Me.TBUpShiftDuty21)
        Me.TabPage10.Controls.Add(Me.TBUpShiftDuty26)
        Me.TabPage10.Controls.Add(Me.TBUpShiftDuty28)
        Me.TabPage10.Controls.Add(Me.TBUpShiftDuty22)
        Me.TabPage10.Controls.Add(Me.TBUpShiftDuty25)
        Me.TabPage10.Controls.Add(Me.Label432)
        Me.TabPage10.Controls.Add(Me.TBUpShiftDuty16)
        Me.TabPage10.Controls.Add(Me.TBUpShiftDuty20)
        Me.TabPage10.Controls.Add(Me.TBUpShiftDuty19)
        Me.TabPage10.Controls.Add(Me.Label433)
        Me.TabPage10.Controls.Add(Me.TBUpShiftDuty13)
        Me.TabPage10.Controls.Add(Me.TBUpShiftDuty15)
        Me.TabPage10.Controls.Add(Me.Label434)
        Me.TabPage10.Controls.Add(Me.TBUpShiftDuty14)
        Me.TabPage10.Controls.Add(Me.TBUpShiftDuty9)
        Me.TabPage10.Controls.Add(Me.Label435)
        Me.TabPage10.Controls.Add(Me.TBUpShiftDuty3)
        Me.TabPage10.Controls.Add(Me.Label436)
        Me.TabPage10.Controls.Add(Me.TBUpShiftDuty8)
        Me.TabPage10.Controls.Add(Me.TBUpShiftDuty2)
        Me.TabPage10.Controls.Add(Me.TBUpShiftDuty10)
        Me.TabPage10.Controls.Add(Me.TBUpShiftDuty4)
        Me.TabPage10.Controls.Add(Me.Label437)
        Me.TabPage10.Controls.Add(Me.TBUpShiftDuty7)
        Me.TabPage10.Controls.Add(Me.TBUpShiftDuty1)
        Me.TabPage10.Controls.Add(Me.Label438)
        Me.TabPage10.Controls.Add(Me.Label439)
        Me.TabPage10.Controls.Add(Me.Label440)
        Me.TabPage10.Controls.Add(Me.Label384)
        Me.TabPage10.Controls.Add(Me.Label373)
        Me.TabPage10.Controls.Add(Me.TBBaseDuty6)
        Me.TabPage10.Controls.Add(Me.Label374)
        Me.TabPage10.Controls.Add(Me.TBBaseDuty5)
        Me.TabPage10.Controls.Add(Me.Label378)
        Me.TabPage10.Controls.Add(Me.TBBaseDuty3)
        Me.TabPage10.Controls.Add(Me.Label379)
        Me.TabPage10.Controls.Add(Me.TBBaseDuty2)
        Me.TabPage10.Controls.Add(Me.TBBaseDuty4)
        Me.TabPage10.Controls.Add(Me.Label380)
        Me.TabPage10.Controls.Add(Me.TBBaseDuty1)
        Me.TabPage10.Controls.Add(Me.Label383)
        Me.TabPage10.Location = New System.Drawing.Point(4, 34)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(1228, 585)
        Me.TabPage10.TabIndex = 2
        Me.TabPage10.Text = "Duty Cycle"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label453)
        Me.GroupBox6.Controls.Add(Me.Label454)
        Me.GroupBox6.Controls.Add(Me.TBBaseDutyPRN3)
        Me.GroupBox6.Controls.Add(Me.Label455)
        Me.GroupBox6.Controls.Add(Me.TBBaseDutyPRN2)
        Me.GroupBox6.Controls.Add(Me.TBBaseDutyPRN1)
        Me.GroupBox6.Controls.Add(Me.Label456)
        Me.GroupBox6.Controls.Add(Me.Label446)
        Me.GroupBox6.Controls.Add(Me.Label447)
        Me.GroupBox6.Controls.Add(Me.TBBaseDutyPRND6)
        Me.GroupBox6.Controls.Add(Me.Label448)
        Me.GroupBox6.Controls.Add(Me.TBBaseDutyPRND5)
        Me.GroupBox6.Controls.Add(Me.Label449)
        Me.GroupBox6.Controls.Add(Me.TBBaseDutyPRND3)
        Me.GroupBox6.Controls.Add(Me.Label450)
        Me.GroupBox6.Controls.Add(Me.TBBaseDutyPRND2)
        Me.GroupBox6.Controls.Add(Me.TBBaseDutyPRND4)
        Me.GroupBox6.Controls.Add(Me.Label451)
        Me.GroupBox6.Controls.Add(Me.TBBaseDutyPRND1)
        Me.GroupBox6.Controls.Add(Me.Label452)
        Me.GroupBox6.Location = New System.Drawing.Point(21, 361)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(442, 210)
        Me.GroupBox6.TabIndex = 644
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "GroupBox6"
        '
        'Label453
        '
        Me.Label453.AutoSize = True
        Me.Label453.Location = New System.Drawing.Point(27, 119)
        Me.Label453.Name = "Label453"
        Me.Label453.Size = New System.Drawing.Size(166, 15)
        Me.Label453.TabIndex = 616
        Me.Label453.Text = "PRN Base Duty Cycle [%]"
        '
        'Label454
        '
        Me.Label454.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label454.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label454.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label454.Location = New System.Drawing.Point(205, 146)
        Me.Label454.Name = "Label454"
        Me.Label454.Size = New System.Drawing.Size(50, 22)
        Me.Label454.TabIndex = 612
        Me.Label454.Text = "N"
        Me.Label454.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBBaseDutyPRN3
        '
        Me.TBBaseDutyPRN3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBBaseDutyPRN3.Location = New System.Drawing.Point(205, 169)
        Me.TBBaseDutyPRN3.MaxLength = 3
        Me.TBBaseDutyPRN3.Name = "TBBaseDutyPRN3"
        Me.TBBaseDutyPRN3.Size = New System.Drawing.Size(50, 23)
        Me.TBBaseDutyPRN3.TabIndex = 615
        Me.TBBaseDutyPRN3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label455
        '
        Me.Label455.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label455.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label455.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label455.Location = New System.Drawing.Point(155, 146)
        Me.Label455.Name = "Label455"
        Me.Label455.Size = New System.Drawing.Size(50, 22)
        Me.Label455.TabIndex = 611
        Me.Label455.Text = "R"
        Me.Label455.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBBaseDutyPRN2
        '
        Me.TBBaseDutyPRN2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBBaseDutyPRN2.Location = New System.Drawing.Point(155, 169)
        Me.TBBaseDutyPRN2.MaxLength = 3
        Me.TBBaseDutyPRN2.Name = "TBBaseDutyPRN2"
        Me.TBBaseDutyPRN2.Size = New System.Drawing.Size(50, 23)
        Me.TBBaseDutyPRN2.TabIndex = 614
        Me.TBBaseDutyPRN2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBBaseDutyPRN1
        '
        Me.TBBaseDutyPRN1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBBaseDutyPRN1.Location = New System.Drawing.Point(105, 169)
        Me.TBBaseDutyPRN1.MaxLength = 3
        Me.TBBaseDutyPRN1.Name = "TBBaseDutyPRN1"
        Me.TBBaseDutyPRN1.Size = New System.Drawing.Size(50, 23)
        Me.TBBaseDutyPRN1.TabIndex = 613
        Me.TBBaseDutyPRN1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label456
        '
        Me.Label456.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label456.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label456.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label456.Location = New System.Drawing.Point(105, 146)
        Me.Label456.Name = "Label456"
        Me.Label456.Size = New System.Drawing.Size(50, 22)
        Me.Label456.TabIndex = 610
        Me.Label456.Text = "P"
        Me.Label456.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label446
        '
        Me.Label446.AutoSize = True
        Me.Label446.Location = New System.Drawing.Point(27, 18)
        Me.Label446.Name = "Label446"
        Me.Label446.Size = New System.Drawing.Size(189, 15)
        Me.Label446.TabIndex = 609
        Me.Label446.Text = "PRND2L Shift Duty Cycle [%]"
        '
        'Label447
        '
        Me.Label447.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label447.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label447.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label447.Location = New System.Drawing.Point(355, 45)
        Me.Label447.Name = "Label447"
        Me.Label447.Size = New System.Drawing.Size(55, 22)
        Me.Label447.TabIndex = 606
        Me.Label447.Text = "L"
        Me.Label447.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBBaseDutyPRND6
        '
        Me.TBBaseDutyPRND6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBBaseDutyPRND6.Location = New System.Drawing.Point(355, 68)
        Me.TBBaseDutyPRND6.MaxLength = 3
        Me.TBBaseDutyPRND6.Name = "TBBaseDutyPRND6"
        Me.TBBaseDutyPRND6.Size = New System.Drawing.Size(50, 23)
        Me.TBBaseDutyPRND6.TabIndex = 608
        Me.TBBaseDutyPRND6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label448
        '
        Me.Label448.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label448.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label448.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label448.Location = New System.Drawing.Point(305, 45)
        Me.Label448.Name = "Label448"
        Me.Label448.Size = New System.Drawing.Size(50, 22)
        Me.Label448.TabIndex = 605
        Me.Label448.Text = "2"
        Me.Label448.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBBaseDutyPRND5
        '
        Me.TBBaseDutyPRND5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBBaseDutyPRND5.Location = New System.Drawing.Point(305, 68)
        Me.TBBaseDutyPRND5.MaxLength = 3
        Me.TBBaseDutyPRND5.Name = "TBBaseDutyPRND5"
        Me.TBBaseDutyPRND5.Size = New System.Drawing.Size(50, 23)
        Me.TBBaseDutyPRND5.TabIndex = 607
        Me.TBBaseDutyPRND5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label449
        '
        Me.Label449.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label449.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label449.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label449.Location = New System.Drawing.Point(205, 45)
        Me.Label449.Name = "Label449"
        Me.Label449.Size = New System.Drawing.Size(50, 22)
        Me.Label449.TabIndex = 600
        Me.Label449.Text = "N"
        Me.Label449.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBBaseDutyPRND3
        '
        Me.TBBaseDutyPRND3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBBaseDutyPRND3.Location = New System.Drawing.Point(205, 68)
        Me.TBBaseDutyPRND3.MaxLength = 3
        Me.TBBaseDutyPRND3.Name = "TBBaseDutyPRND3"
        Me.TBBaseDutyPRND3.Size = New System.Drawing.Size(50, 23)
        Me.TBBaseDutyPRND3.TabIndex = 603
        Me.TBBaseDutyPRND3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label450
        '
        Me.Label450.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label450.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label450.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label450.Location = New System.Drawing.Point(155, 45)
        Me.Label450.Name = "Label450"
        Me.Label450.Size = New System.Drawing.Size(50, 22)
        Me.Label450.TabIndex = 599
        Me.Label450.Text = "R"
        Me.Label450.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBBaseDutyPRND2
        '
        Me.TBBaseDutyPRND2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBBaseDutyPRND2.Location = New System.Drawing.Point(155, 68)
        Me.TBBaseDutyPRND2.MaxLength = 3
        Me.TBBaseDutyPRND2.Name = "TBBaseDutyPRND2"
        Me.TBBaseDutyPRND2.Size = New System.Drawing.Size(50, 23)
        Me.TBBaseDutyPRND2.TabIndex = 602
        Me.TBBaseDutyPRND2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBBaseDutyPRND4
        '
        Me.TBBaseDutyPRND4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBBaseDutyPRND4.Location = New System.Drawing.Point(255, 68)
        Me.TBBaseDutyPRND4.MaxLength = 3
        Me.TBBaseDutyPRND4.Name = "TBBaseDutyPRND4"
        Me.TBBaseDutyPRND4.Size = New System.Drawing.Size(50, 23)
        Me.TBBaseDutyPRND4.TabIndex = 604
        Me.TBBaseDutyPRND4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label451
        '
        Me.Label451.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label451.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label451.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label451.Location = New System.Drawing.Point(255, 45)
        Me.Label451.Name = "Label451"
        Me.Label451.Size = New System.Drawing.Size(50, 22)
        Me.Label451.TabIndex = 598
        Me.Label451.Text = "D"
        Me.Label451.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBBaseDutyPRND1
        '
        Me.TBBaseDutyPRND1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBBaseDutyPRND1.Location = New System.Drawing.Point(105, 68)
        Me.TBBaseDutyPRND1.MaxLength = 3
        Me.TBBaseDutyPRND1.Name = "TBBaseDutyPRND1"
        Me.TBBaseDutyPRND1.Size = New System.Drawing.Size(50, 23)
        Me.TBBaseDutyPRND1.TabIndex = 601
        Me.TBBaseDutyPRND1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label452
        '
        Me.Label452.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label452.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label452.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label452.Location = New System.Drawing.Point(105, 45)
        Me.Label452.Name = "Label452"
        Me.Label452.Size = New System.Drawing.Size(50, 22)
        Me.Label452.TabIndex = 597
        Me.Label452.Text = "P"
        Me.Label452.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label366)
        Me.GroupBox5.Controls.Add(Me.TBBaseDutyVolt6)
        Me.GroupBox5.Controls.Add(Me.Label370)
        Me.GroupBox5.Controls.Add(Me.TBBaseDutyVolt5)
        Me.GroupBox5.Controls.Add(Me.Label372)
        Me.GroupBox5.Controls.Add(Me.TBBaseDutyVolt3)
        Me.GroupBox5.Controls.Add(Me.Label375)
        Me.GroupBox5.Controls.Add(Me.TBBaseDutyVolt2)
        Me.GroupBox5.Controls.Add(Me.TBBaseDutyVolt4)
        Me.GroupBox5.Controls.Add(Me.Label376)
        Me.GroupBox5.Controls.Add(Me.TBBaseDutyVolt1)
        Me.GroupBox5.Controls.Add(Me.Label377)
        Me.GroupBox5.Controls.Add(Me.Label399)
        Me.GroupBox5.Controls.Add(Me.Label402)
        Me.GroupBox5.Controls.Add(Me.TBBaseDutyTemp6)
        Me.GroupBox5.Controls.Add(Me.Label403)
        Me.GroupBox5.Controls.Add(Me.TBBaseDutyTemp5)
        Me.GroupBox5.Controls.Add(Me.Label407)
        Me.GroupBox5.Controls.Add(Me.TBBaseDutyTemp3)
        Me.GroupBox5.Controls.Add(Me.Label408)
        Me.GroupBox5.Controls.Add(Me.TBBaseDutyTemp2)
        Me.GroupBox5.Controls.Add(Me.TBBaseDutyTemp4)
        Me.GroupBox5.Controls.Add(Me.Label409)
        Me.GroupBox5.Controls.Add(Me.TBBaseDutyTemp1)
        Me.GroupBox5.Controls.Add(Me.Label412)
        Me.GroupBox5.Controls.Add(Me.Label413)
        Me.GroupBox5.Location = New System.Drawing.Point(481, 233)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(440, 268)
        Me.GroupBox5.TabIndex = 643
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "GroupBox5"
        '
        'Label366
        '
        Me.Label366.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label366.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label366.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label366.Location = New System.Drawing.Point(364, 173)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(55, 22)
        Me.Label366.TabIndex = 493
        Me.Label366.Text = "18V"
        Me.Label366.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBBaseDutyVolt6
        '
        Me.TBBaseDutyVolt6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBBaseDutyVolt6.Location = New System.Drawing.Point(364, 196)
        Me.TBBaseDutyVolt6.MaxLength = 3
        Me.TBBaseDutyVolt6.Name = "TBBaseDutyVolt6"
        Me.TBBaseDutyVolt6.Size = New System.Drawing.Size(50, 23)
        Me.TBBaseDutyVolt6.TabIndex = 495
        Me.TBBaseDutyVolt6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label370
        '
        Me.Label370.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label370.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label370.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label370.Location = New System.Drawing.Point(314, 173)
        Me.Label370.Name = "Label370"
        Me.Label370.Size = New System.Drawing.Size(50, 22)
        Me.Label370.TabIndex = 492
        Me.Label370.Text = "16V"
        Me.Label370.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBBaseDutyVolt5
        '
        Me.TBBaseDutyVolt5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBBaseDutyVolt5.Location = New System.Drawing.Point(314, 196)
        Me.TBBaseDutyVolt5.MaxLength = 3
        Me.TBBaseDutyVolt5.Name = "TBBaseDutyVolt5"
        Me.TBBaseDutyVolt5.Size = New System.Drawing.Size(50, 23)
        Me.TBBaseDutyVolt5.TabIndex = 494
        Me.TBBaseDutyVolt5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label372
        '
        Me.Label372.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label372.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label372.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label372.Location = New System.Drawing.Point(214, 173)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(50, 22)
        Me.Label372.TabIndex = 487
        Me.Label372.Text = "12V"
        Me.Label372.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBBaseDutyVolt3
        '
        Me.TBBaseDutyVolt3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBBaseDutyVolt3.Location = New System.Drawing.Point(214, 196)
        Me.TBBaseDutyVolt3.MaxLength = 3
        Me.TBBaseDutyVolt3.Name = "TBBaseDutyVolt3"
        Me.TBBaseDutyVolt3.Size = New System.Drawing.Size(50, 23)
        Me.TBBaseDutyVolt3.TabIndex = 490
        Me.TBBaseDutyVolt3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label375
        '
        Me.Label375.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label375.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label375.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label375.Location = New System.Drawing.Point(164, 173)
        Me.Label375.Name = "Label375"
        Me.Label375.Size = New System.Drawing.Size(50, 22)
        Me.Label375.TabIndex = 486
        Me.Label375.Text = "10V"
        Me.Label375.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBBaseDutyVolt2
        '
        Me.TBBaseDutyVolt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBBaseDutyVolt2.Location = New System.Drawing.Point(164, 196)
        Me.TBBaseDutyVolt2.MaxLength = 3
        Me.TBBaseDutyVolt2.Name = "TBBaseDutyVolt2"
        Me.TBBaseDutyVolt2.Size = New System.Drawing.Size(50, 23)
        Me.TBBaseDutyVolt2.TabIndex = 489
        Me.TBBaseDutyVolt2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBBaseDutyVolt4
        '
        Me.TBBaseDutyVolt4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBBaseDutyVolt4.Location = New System.Drawing.Point(264, 196)
        Me.TBBaseDutyVolt4.MaxLength = 3
        Me.TBBaseDutyVolt4.Name = "TBBaseDutyVolt4"
        Me.TBBaseDutyVolt4.Size = New System.Drawing.Size(50, 23)
        Me.TBBaseDutyVolt4.TabIndex = 491
        Me.TBBaseDutyVolt4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label376
        '
        Me.Label376.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label376.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label376.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label376.Location = New System.Drawing.Point(264, 173)
        Me.Label376.Name = "Label376"
        Me.Label376.Size = New System.Drawing.Size(50, 22)
        Me.Label376.TabIndex = 485
        Me.Label376.Text = "14V"
        Me.Label376.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBBaseDutyVolt1
        '
        Me.TBBaseDutyVolt1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBBaseDutyVolt1.Location = New System.Drawing.Point(114, 196)
        Me.TBBaseDutyVolt1.MaxLength = 3
        Me.TBBaseDutyVolt1.Name = "TBBaseDutyVolt1"
        Me.TBBaseDutyVolt1.Size = New System.Drawing.Size(50, 23)
        Me.TBBaseDutyVolt1.TabIndex = 488
        Me.TBBaseDutyVolt1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label377
        '
        Me.Label377.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label377.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label377.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label377.Location = New System.Drawing.Point(114, 173)
        Me.Label377.Name = "Label377"
        Me.Label377.Size = New System.Drawing.Size(50, 22)
        Me.Label377.TabIndex = 484
        Me.Label377.Text = "8V"
        Me.Label377.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label399
        '
        Me.Label399.AutoSize = True
        Me.Label399.Location = New System.Drawing.Point(36, 16)
        Me.Label399.Name = "Label399"
        Me.Label399.Size = New System.Drawing.Size(349, 15)
        Me.Label399.TabIndex = 483
        Me.Label399.Text = "Duty Cycle Temperature Correction [%] (Additive Only)"
        '
        'Label402
        '
        Me.Label402.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label402.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label402.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label402.Location = New System.Drawing.Point(364, 44)
        Me.Label402.Name = "Label402"
        Me.Label402.Size = New System.Drawing.Size(55, 22)
        Me.Label402.TabIndex = 458
        Me.Label402.Text = "250F"
        Me.Label402.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBBaseDutyTemp6
        '
        Me.TBBaseDutyTemp6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBBaseDutyTemp6.Location = New System.Drawing.Point(364, 67)
        Me.TBBaseDutyTemp6.MaxLength = 3
        Me.TBBaseDutyTemp6.Name = "TBBaseDutyTemp6"
        Me.TBBaseDutyTemp6.Size = New System.Drawing.Size(50, 23)
        Me.TBBaseDutyTemp6.TabIndex = 460
        Me.TBBaseDutyTemp6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label403
        '
        Me.Label403.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label403.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label403.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label403.Location = New System.Drawing.Point(314, 44)
        Me.Label403.Name = "Label403"
        Me.Label403.Size = New System.Drawing.Size(50, 22)
        Me.Label403.TabIndex = 457
        Me.Label403.Text = "200F"
        Me.Label403.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBBaseDutyTemp5
        '
        Me.TBBaseDutyTemp5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBBaseDutyTemp5.Location = New System.Drawing.Point(314, 67)
        Me.TBBaseDutyTemp5.MaxLength = 3
        Me.TBBaseDutyTemp5.Name = "TBBaseDutyTemp5"
        Me.TBBaseDutyTemp5.Size = New System.Drawing.Size(50, 23)
        Me.TBBaseDutyTemp5.TabIndex = 459
        Me.TBBaseDutyTemp5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label407
        '
        Me.Label407.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label407.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label407.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label407.Location = New System.Drawing.Point(214, 44)
        Me.Label407.Name = "Label407"
        Me.Label407.Size = New System.Drawing.Size(50, 22)
        Me.Label407.TabIndex = 436
        Me.Label407.Text = "100F"
        Me.Label407.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBBaseDutyTemp3
        '
        Me.TBBaseDutyTemp3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBBaseDutyTemp3.Location = New System.Drawing.Point(214, 67)
        Me.TBBaseDutyTemp3.MaxLength = 3
        Me.TBBaseDutyTemp3.Name = "TBBaseDutyTemp3"
        Me.TBBaseDutyTemp3.Size = New System.Drawing.Size(50, 23)
        Me.TBBaseDutyTemp3.TabIndex = 439
        Me.TBBaseDutyTemp3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label408
        '
        Me.Label408.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label408.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label408.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label408.Location = New System.Drawing.Point(164, 44)
        Me.Label408.Name = "Label408"
        Me.Label408.Size = New System.Drawing.Size(50, 22)
        Me.Label408.TabIndex = 435
        Me.Label408.Text = "50F"
        Me.Label408.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBBaseDutyTemp2
        '
        Me.TBBaseDutyTemp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBBaseDutyTemp2.Location = New System.Drawing.Point(164, 67)
        Me.TBBaseDutyTemp2.MaxLength = 3
        Me.TBBaseDutyTemp2.Name = "TBBaseDutyTemp2"
        Me.TBBaseDutyTemp2.Size = New System.Drawing.Size(50, 23)
        Me.TBBaseDutyTemp2.TabIndex = 438
        Me.TBBaseDutyTemp2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBBaseDutyTemp4
        '
        Me.TBBaseDutyTemp4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBBaseDutyTemp4.Location = New System.Drawing.Point(264, 67)
        Me.TBBaseDutyTemp4.MaxLength = 3
        Me.TBBaseDutyTemp4.Name = "TBBaseDutyTemp4"
        Me.TBBaseDutyTemp4.Size = New System.Drawing.Size(50, 23)
        Me.TBBaseDutyTemp4.TabIndex = 440
        Me.TBBaseDutyTemp4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label409
        '
        Me.Label409.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label409.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label409.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label409.Location = New System.Drawing.Point(264, 44)
        Me.Label409.Name = "Label409"
        Me.Label409.Size = New System.Drawing.Size(50, 22)
        Me.Label409.TabIndex = 432
        Me.Label409.Text = "150F"
        Me.Label409.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBBaseDutyTemp1
        '
        Me.TBBaseDutyTemp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBBaseDutyTemp1.Location = New System.Drawing.Point(114, 67)
        Me.TBBaseDutyTemp1.MaxLength = 3
        Me.TBBaseDutyTemp1.Name = "TBBaseDutyTemp1"
        Me.TBBaseDutyTemp1.Size = New System.Drawing.Size(50, 23)
        Me.TBBaseDutyTemp1.TabIndex = 437
        Me.TBBaseDutyTemp1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label412
        '
        Me.Label412.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label412.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label412.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label412.Location = New System.Drawing.Point(114, 44)
        Me.Label412.Name = "Label412"
        Me.Label412.Size = New System.Drawing.Size(50, 22)
        Me.Label412.TabIndex = 428
        Me.Label412.Text = "0F"
        Me.Label412.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label413
        '
        Me.Label413.AutoSize = True
        Me.Label413.Location = New System.Drawing.Point(36, 147)
        Me.Label413.Name = "Label413"
        Me.Label413.Size = New System.Drawing.Size(315, 15)
        Me.Label413.TabIndex = 427
        Me.Label413.Text = "Duty Cycle Voltage Correction [%] (Additive Only)"
        '
        'TextBox61
        '
        Me.TextBox61.BackColor = System.Drawing.Color.Black
        Me.TextBox61.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox61.ForeColor = System.Drawing.Color.Lime
        Me.TextBox61.Location = New System.Drawing.Point(1050, 227)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.ReadOnly = True
        Me.TextBox61.Size = New System.Drawing.Size(80, 29)
        Me.TextBox61.TabIndex = 641
        Me.TextBox61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox61.WordWrap = False
        '
        'TextBox62
        '
        Me.TextBox62.BackColor = System.Drawing.Color.Black
        Me.TextBox62.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox62.ForeColor = System.Drawing.Color.Lime
        Me.TextBox62.Location = New System.Drawing.Point(1050, 174)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.ReadOnly = True
        Me.TextBox62.Size = New System.Drawing.Size(80, 29)
        Me.TextBox62.TabIndex = 637
        Me.TextBox62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox62.WordWrap = False
        '
        'TextBox63
        '
        Me.TextBox63.BackColor = System.Drawing.Color.Black
        Me.TextBox63.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox63.ForeColor = System.Drawing.Color.Lime
        Me.TextBox63.Location = New System.Drawing.Point(1050, 118)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.ReadOnly = True
        Me.TextBox63.Size = New System.Drawing.Size(80, 29)
        Me.TextBox63.TabIndex = 636
        Me.TextBox63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox63.WordWrap = False
        '
        'TextBox64
        '
        Me.TextBox64.BackColor = System.Drawing.Color.Black
        Me.TextBox64.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox64.ForeColor = System.Drawing.Color.Lime
        Me.TextBox64.Location = New System.Drawing.Point(1050, 62)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.ReadOnly = True
        Me.TextBox64.Size = New System.Drawing.Size(80, 29)
        Me.TextBox64.TabIndex = 635
        Me.TextBox64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox64.WordWrap = False
        '
        'Label460
        '
        Me.Label460.AutoSize = True
        Me.Label460.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label460.Location = New System.Drawing.Point(1063, 45)
        Me.Label460.Name = "Label460"
        Me.Label460.Size = New System.Drawing.Size(54, 20)
        Me.Label460.TabIndex = 638
        Me.Label460.Text = "FREQ"
        '
        'Label461
        '
        Me.Label461.AutoSize = True
        Me.Label461.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label461.Location = New System.Drawing.Point(1066, 102)
        Me.Label461.Name = "Label461"
        Me.Label461.Size = New System.Drawing.Size(53, 20)
        Me.Label461.TabIndex = 639
        Me.Label461.Text = "DUTY"
        '
        'Label462
        '
        Me.Label462.AutoSize = True
        Me.Label462.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label462.Location = New System.Drawing.Point(1068, 158)
        Me.Label462.Name = "Label462"
        Me.Label462.Size = New System.Drawing.Size(45, 20)
        Me.Label462.TabIndex = 640
        Me.Label462.Text = "DUR"
        '
        'Label463
        '
        Me.Label463.AutoSize = True
        Me.Label463.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label463.Location = New System.Drawing.Point(1061, 211)
        Me.Label463.Name = "Label463"
        Me.Label463.Size = New System.Drawing.Size(61, 20)
        Me.Label463.TabIndex = 642
        Me.Label463.Text = "VOLTS"
        '
        'TextBox53
        '
        Me.TextBox53.BackColor = System.Drawing.Color.Black
        Me.TextBox53.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox53.ForeColor = System.Drawing.Color.Lime
        Me.TextBox53.Location = New System.Drawing.Point(950, 227)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.ReadOnly = True
        Me.TextBox53.Size = New System.Drawing.Size(80, 29)
        Me.TextBox53.TabIndex = 633
        Me.TextBox53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox53.WordWrap = False
        '
        'TextBox54
        '
        Me.TextBox54.BackColor = System.Drawing.Color.Black
        Me.TextBox54.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox54.ForeColor = System.Drawing.Color.Lime
        Me.TextBox54.Location = New System.Drawing.Point(950, 174)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.ReadOnly = True
        Me.TextBox54.Size = New System.Drawing.Size(80, 29)
        Me.TextBox54.TabIndex = 629
        Me.TextBox54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox54.WordWrap = False
        '
        'TextBox55
        '
        Me.TextBox55.BackColor = System.Drawing.Color.Black
        Me.TextBox55.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox55.ForeColor = System.Drawing.Color.Lime
        Me.TextBox55.Location = New System.Drawing.Point(950, 118)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.ReadOnly = True
        Me.TextBox55.Size = New System.Drawing.Size(80, 29)
        Me.TextBox55.TabIndex = 628
        Me.TextBox55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox55.WordWrap = False
        '
        'TextBox56
        '
        Me.TextBox56.BackColor = System.Drawing.Color.Black
        Me.TextBox56.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox56.ForeColor = System.Drawing.Color.Lime
        Me.TextBox56.Location = New System.Drawing.Point(950, 62)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.ReadOnly = True
        Me.TextBox56.Size = New System.Drawing.Size(80, 38)
        Me.TextBox56.TabIndex = 627
        Me.TextBox56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox56.WordWrap = False
        '
        'Label270
        '
        Me.Label270.AutoSize = True
        Me.Label270.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label270.Location = New System.Drawing.Point(963, 45)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(56, 20)
        Me.Label270.TabIndex = 630
        Me.Label270.Text = "GEAR"
        '
        'Label365
        '
        Me.Label365.AutoSize = True
        Me.Label365.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label365.Location = New System.Drawing.Point(968, 102)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(44, 20)
        Me.Label365.TabIndex = 631
        Me.Label365.Text = "MPH"
        '
        'Label381
        '
        Me.Label381.AutoSize = True
        Me.Label381.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label381.Location = New System.Drawing.Point(968, 158)
        Me.Label381.Name = "Label381"
        Me.Label381.Size = New System.Drawing.Size(44, 20)
        Me.Label381.TabIndex = 632
        Me.Label381.Text = "RPM"
        '
        'Label443
        '
        Me.Label443.AutoSize = True
        Me.Label443.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label443.Location = New System.Drawing.Point(969, 211)
        Me.Label443.Name = "Label443"
        Me.Label443.Size = New System.Drawing.Size(39, 20)
        Me.Label443.TabIndex = 634
        Me.Label443.Text = "TPS"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.LabelDurMax)
        Me.GroupBox8.Controls.Add(Me.LabelDur)
        Me.GroupBox8.Controls.Add(Me.LabelTPS)
        Me.GroupBox8.Controls.Add(Me.LabelY2)
        Me.GroupBox8.Controls.Add(Me.LabelY1)
        Me.GroupBox8.Controls.Add(Me.LabelX2)
        Me.GroupBox8.Controls.Add(Me.LabelX1)
        Me.GroupBox8.Controls.Add(Me.LabelMins)
        Me.GroupBox8.Controls.Add(Me.LabelSecs)
        Me.GroupBox8.Controls.Add(Me.LabelTicks)
        Me.GroupBox8.Location = New System.Drawing.Point(939, 348)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(272, 214)
        Me.GroupBox8.TabIndex = 626
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "GroupBox8"
        '
        'LabelDurMax
        '
        Me.LabelDurMax.AutoSize = True
        Me.LabelDurMax.Location = New System.Drawing.Point(123, 46)
        Me.LabelDurMax.Name = "LabelDurMax"
        Me.LabelDurMax.Size = New System.Drawing.Size(93, 15)
        Me.LabelDurMax.TabIndex = 626
        Me.LabelDurMax.Text = "LabelDurMax"
        '
        'LabelDur
        '
        Me.LabelDur.AutoSize = True
        Me.LabelDur.Location = New System.Drawing.Point(7, 46)
        Me.LabelDur.Name = "LabelDur"
        Me.LabelDur.Size = New System.Drawing.Size(66, 15)
        Me.LabelDur.TabIndex = 625
        Me.LabelDur.Text = "LabelDur"
        '
        'LabelTPS
        '
        Me.LabelTPS.AutoSize = True
        Me.LabelTPS.Location = New System.Drawing.Point(121, 78)
        Me.LabelTPS.Name = "LabelTPS"
        Me.LabelTPS.Size = New System.Drawing.Size(69, 15)
        Me.LabelTPS.TabIndex = 624
        Me.LabelTPS.Text = "LabelTPS"
        '
        'LabelY2
        '
        Me.LabelY2.AutoSize = True
        Me.LabelY2.Location = New System.Drawing.Point(158, 183)
        Me.LabelY2.Name = "LabelY2"
        Me.LabelY2.Size = New System.Drawing.Size(59, 15)
        Me.LabelY2.TabIndex = 623
        Me.LabelY2.Text = "LabelY2"
        '
        'LabelY1
        '
        Me.LabelY1.AutoSize = True
        Me.LabelY1.Location = New System.Drawing.Point(47, 183)
        Me.LabelY1.Name = "LabelY1"
        Me.LabelY1.Size = New System.Drawing.Size(59, 15)
        Me.LabelY1.TabIndex = 622
        Me.LabelY1.Text = "LabelY1"
        '
        'LabelX2
        '
        Me.LabelX2.AutoSize = True
        Me.LabelX2.Location = New System.Drawing.Point(158, 110)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(60, 15)
        Me.LabelX2.TabIndex = 621
        Me.LabelX2.Text = "LabelX2"
        '
        'LabelX1
        '
        Me.LabelX1.AutoSize = True
        Me.LabelX1.Location = New System.Drawing.Point(47, 110)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(60, 15)
        Me.LabelX1.TabIndex = 620
        Me.LabelX1.Text = "LabelX1"
        '
        'LabelMins
        '
        Me.LabelMins.AutoSize = True
        Me.LabelMins.Location = New System.Drawing.Point(173, 24)
        Me.LabelMins.Name = "LabelMins"
        Me.LabelMins.Size = New System.Drawing.Size(74, 15)
        Me.LabelMins.TabIndex = 619
        Me.LabelMins.Text = "LabelMins"
        '
        'LabelSecs
        '
        Me.LabelSecs.AutoSize = True
        Me.LabelSecs.Location = New System.Drawing.Point(87, 24)
        Me.LabelSecs.Name = "LabelSecs"
        Me.LabelSecs.Size = New System.Drawing.Size(74, 15)
        Me.LabelSecs.TabIndex = 618
        Me.LabelSecs.Text = "LabelSecs"
        '
        'LabelTicks
        '
        Me.LabelTicks.AutoSize = True
        Me.LabelTicks.Location = New System.Drawing.Point(7, 24)
        Me.LabelTicks.Name = "LabelTicks"
        Me.LabelTicks.Size = New System.Drawing.Size(76, 15)
        Me.LabelTicks.TabIndex = 617
        Me.LabelTicks.Text = "LabelTicks"
        '
        'Label417
        '
        Me.Label417.AutoSize = True
        Me.Label417.Location = New System.Drawing.Point(517, 31)
        Me.Label417.Name = "Label417"
        Me.Label417.Size = New System.Drawing.Size(255, 15)
        Me.Label417.TabIndex = 592
        Me.Label417.Text = "Down-Shift Duty Cycle [%] (GEARxTPS)"
        Me.ToolTip1.SetToolTip(Me.Label417, "This is the duty cycle used while actively down-shifting, based on throttle posit" & _
                "ion")
        '
        'TBDnShiftDuty30
        '
        Me.TBDnShiftDuty30.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDuty30.Location = New System.Drawing.Point(845, 177)
    End Sub

End Class
